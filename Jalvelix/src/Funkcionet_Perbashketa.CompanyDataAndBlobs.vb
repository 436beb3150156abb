' Adds missing chart-of-accounts and document-type rows to the MySQL database, copies the single
' company record (Firma_ID = 1) into application settings, and writes the stored company logo to
' disk. Both insert routines follow the same pattern: a parameterized lookup, closing the
' connection, then reopening it to run an insert chosen by a fixed Select Case on the code. lexodb
' calls Ndro_Databazat, loads the company row, maps its columns by position into My.Settings, and
' then exports three image files named after the company name it has just loaded. SqlBlob2File
' reads the blob length first, sizes a buffer to fit, and then copies the bytes into a file.
' Option Compare Text makes the Select Case string matches case-insensitive.
Option Compare Text
Imports System.IO
Imports System.Data
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Math
Imports System.Security.Cryptography
Imports System.Text
Imports System.Management
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports BarcodeLib
Partial Module Funkcionet_Perbashketa


    ''' <summary>
    ''' Looks up konto in konplan_anal and inserts a row with a fixed name only when no match
    ''' exists, so repeated calls with "120000" add that account once. Only codes listed in the
    ''' Select Case have an INSERT. For any other code, sSQL still holds the lookup SELECT, so the
    ''' later ExecuteNonQuery runs that query again and adds no row.
    ''' </summary>
    Public Sub Shto_Konto_Nese_Nuk_Egziston(ByVal konto As String)
        'Shton Konte nese nuk egziston
        Dim sSQL As String
        Dim dobiKonto As MySqlDataAdapter
        Dim sqlCon As MySqlConnection
        Dim Ds As DataSet
        'Merr tabelen konplankont

        sSQL = " SELECT konplan_anal.Anal_konto FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto "

        ' Each call opens its own connection from My.Settings.DBConnStr and does not share one
        ' with other routines.
        sqlCon = New MySqlConnection(My.Settings.DBConnStr)
        Ds = New DataSet
        sqlCon.Open()
        Dim cm1 As New MySqlCommand
        Ds.Clear()
        dobiKonto = New MySqlDataAdapter(sSQL, sqlCon)
        ' The code is bound as a parameter, so its value never becomes part of the SQL text.
        dobiKonto.SelectCommand.Parameters.AddWithValue("@konto", konto)


        ' Ds is new and filled once, so Tables(0) below is this "konplan_anal" table.
        dobiKonto.Fill(Ds, "konplan_anal")
        ' The connection is closed between the lookup and the insert and is reopened before
        ' ExecuteNonQuery.
        sqlCon.Close()
        ' Zero rows means the code is absent. A matching row leaves the table unchanged, which
        ' keeps the routine from creating duplicates.
        If Ds.Tables(0).Rows.Count = 0 Then
            Dim cmd As MySqlCommand
            ' The names in these INSERTs are fixed text. The code in VALUES always equals the Case
            ' label, so the inserted Anal_konto matches the looked-up konto.
            Select Case konto
                Case "120000"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('120000','Побарувања од купувачи во земјата')"
                Case "121000"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('121000','Побарувања од купувачи во странство')"
                Case "230005"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('230005','Обврски за данокот на додадена вредност 5 % од Стоки')"
                Case "230018"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('230018','Обврски за данокот на додадена вредност 18 % од Стоки')"
                Case "230105"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('230105','Обврски за данокот на додадена вредност 5 % од Услуга')"
                Case "230118"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('230118','Обврски за данокот на додадена вредност 18 % од Услуга')"
                Case "230205"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('230205','Обврски за данокот на додадена вредност 5 % од Производи')"
                Case "230218"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('230218','Обврски за данокот на додадена вредност 18 % од Производи')"
                Case "741005"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('741005','Приходи од продажба на добра (стоки) во земјата  5 %')"
                Case "741018"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('741018','Приходи од продажба на добра (стоки) во земјата 18 %')"
                Case "741105"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('741105','Приходи од продажба на добра (стоки) во земјата  5 % со чен 32')"
                Case "741118"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('741118','Приходи од продажба на добра (стоки) во земјата 18 % со член 32')"
                Case "740005"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('740005','Приходи од продажба на добра (производи) и услуги во земјата  5 %')"
                Case "740018"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('740018','Приходи од продажба на добра (производи) и услуги во земјата 18 %')"
                Case "740105"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('740105','Приходи од продажба на добра (производи) и услуги во земјата  5 % со чен 32')"
                Case "740118"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('740118','Приходи од продажба на добра (производи) и услуги во земјата 18 % со член 32')"
                Case "700000"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('700000','Расходи врз основа на продадени добра (производи) и услуги')"
                Case "701000"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('701000','Набавна вредност на продадени добра (стоки)')"
                Case "702000"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('702000','Набавна вредност на продадени нетековни средства кои се чуваат за продажба и прекинато работење')"
                Case "703000"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('703000','Набавна вредност на продадени материјали, резервни делови и отпадоци')"
                Case "319000"

                    sSQL = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('319000','Отстапување од стандардните (плански) цени на суровини и материјали')"

                ' From here on the INSERTs name no columns and pass four values. They therefore
                ' depend on konplan_anal having exactly four columns in this order, with the last
                ' two set to 0. The cases above set only Anal_konto and Anal_Emri.
                Case "230010"
                    sSQL = "INSERT INTO `konplan_anal` VALUES ('230010', 'Obvrski za DDV 10%', 0, 0);"

                Case "230210"
                    sSQL = "INSERT INTO `konplan_anal` VALUES ('230210', 'Obvrski za DDV 10%', 0, 0);"
                Case "999010"
                    sSQL = "INSERT INTO `konplan_anal` VALUES ('999010', 'Osnoviza za DDV 10%', 0, 0);"
                Case "994010"
                    sSQL = "INSERT INTO `konplan_anal` VALUES ('994010', 'Osnoviza za DDV 10%', 0, 0);"
                Case "130010"
                    sSQL = "INSERT INTO `konplan_anal` VALUES ('130010', 'DDV 10 % ', 0, 0);"
                Case "634010"
                    sSQL = "INSERT INTO `konplan_anal` VALUES ('634010', 'Vkalkuliran DDV 10 %', 0, 0);"
                Case "741010"
                    sSQL = "INSERT INTO `konplan_anal` VALUES ('741010', 'Prihodi Od Prodazba na dobra 10 %', 0, 0);"
                Case "664010"
                    sSQL = "INSERT INTO `konplan_anal` VALUES ('664010', 'Vkalkuliran DDV 10 %', 0, 0);"
            End Select
            cmd = New MySqlCommand
            sqlCon.Open()
            With cmd
                .CommandText = sSQL
                .Connection = sqlCon
                ' @konto is bound for every statement, but only the fall-through SELECT refers to
                ' it. Every INSERT carries the code as a literal.
                .Parameters.AddWithValue("@konto", konto)
                .ExecuteNonQuery()
            End With


            sqlCon.Close()
        End If
    End Sub
    ''' <summary>
    ''' Applies the same check-then-insert pattern to llojdokumenti, keyed by Dok_Sifra. Only
    ''' "000212" has an INSERT. Any other missing code leaves sSQL as the SELECT, which runs again
    ''' and inserts nothing.
    ''' </summary>
    Public Sub Shto_LlojDokumenti(ByVal tipdok As String)
        'Shton Llojin e Dokumentit nese nuk egziston
        Dim sSQL As String
        Dim dobiLlojDokument As MySqlDataAdapter
        Dim sqlCon As MySqlConnection
        ' This routine uses a DataTable rather than a DataSet, so Fill loads it directly and Rows
        ' is read without Tables(0).
        Dim Ds As DataTable

        sSQL = " SELECT Dok_Sifra, Dok_Emri, Dok_Pershkrim, Dok_Delete "
        sSQL = sSQL & " FROM  llojdokumenti"

        sSQL = sSQL & " WHERE Dok_Sifra = @tipdok "


        sqlCon = New MySqlConnection(My.Settings.DBConnStr)
        Ds = New DataTable
        sqlCon.Open()
        Dim cm1 As New MySqlCommand
        Ds.Clear()
        dobiLlojDokument = New MySqlDataAdapter(sSQL, sqlCon)
        dobiLlojDokument.SelectCommand.Parameters.AddWithValue("@tipdok", tipdok)


        dobiLlojDokument.Fill(Ds)
        sqlCon.Close()
        ' An existing Dok_Sifra skips the insert, so calling this at every start is harmless.
        If Ds.Rows.Count = 0 Then
            Dim cmd As MySqlCommand
            Select Case tipdok
                Case "000212"
                    ' Dok_Delete is inserted as 0, the same value the other columns of the new row
                    ' are given here.
                    sSQL = "INSERT INTO llojdokumenti (Dok_Sifra, Dok_Emri, Dok_Pershkrim, Dok_Delete) VALUES ('000212','Raboten Nalog','Mandat Pune', 0);"
            End Select
            cmd = New MySqlCommand
            sqlCon.Open()
            With cmd
                .CommandText = sSQL
                .Connection = sqlCon
                ' The parameter is only used when sSQL still holds the SELECT. The INSERT embeds
                ' the code as a literal.
                .Parameters.AddWithValue("@tipdok", tipdok)
                .ExecuteNonQuery()
            End With
            sqlCon.Close()
        End If
    End Sub


    ''' <summary>
    ''' Reads Firma_DB_Version from the company row into Prg_DB_Version. If no Firma_ID = 1 row
    ''' exists, Rows(0) throws. That exception, like a failed Open, is caught silently and the
    ''' setting keeps its previous value.
    ''' </summary>
    Public Sub _Lexo_Db_Version()
        Dim MysqlConn As MySqlConnection = New MySqlConnection()
        Try
            Dim konfig As DataTable = New DataTable()
            MysqlConn.ConnectionString = My.Settings.DBConnStr
            MysqlConn.Open()


            Dim sSQL As String = "SELECT Firma_DB_Version FROM Firma WHERE Firma_ID=1;"
            Dim dataAdapterKonfig = New MySqlDataAdapter(sSQL, MysqlConn)
            dataAdapterKonfig.Fill(konfig)

            ' A NULL version is passed through NotNull with "" as the fallback, so the setting is
            ' not assigned DBNull.
            My.Settings.Prg_DB_Version = NotNull(konfig.Rows(0)(0), "")
            MysqlConn.Close()

        Catch ex As Exception

        Finally
            ' Finally closes the connection on every path, including when Open or Fill threw.
            MysqlConn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Ndro_Databazat runs before the Try, so an exception from it reaches the caller instead of
    ''' the message box below. Inside the Try, the company row is read, mapped into settings and the
    ''' image files are exported, in that order.
    ''' </summary>
    Public Sub lexodb()
        Mod_Ndrime_Ne_Baze.Ndro_Databazat()
        Try
            Dim MysqlConn As MySqlConnection = New MySqlConnection()
            Dim Ds As DataSet = New Data.DataSet
            MysqlConn.ConnectionString = My.Settings.DBConnStr
            MysqlConn.Open()
            Dim Dc1 As MySqlDataAdapter


            ' The Item(n) indexes below are positions in this SELECT list: 0 is Firma_ID, 1 is
            ' Firma_Emri, 4 is Firma_EDBMK, 49 is Firma_DB_Version and 66 is Firma_AnalitikaBrKar.
            ' Adding, removing or reordering a column here shifts every later index.
            Dim sSQL As String = "SELECT Firma.Firma_ID, Firma.Firma_Emri, Firma.Firma_EmriShkurt,Firma.Firma_ArkaNr, Firma.Firma_EDBMK, Firma.Firma_Adresa, Firma.Firma_AdresaBr,Firma.Firma_zip,Firma.Firma_Mesto,Firma.Firma_VidSop, Firma.Firma_Dejnost_ID, Firma.Firma_email, Firma.Firma_web, Firma.Firma_Tel, Firma.Firma_TelFax, Firma.Firma_Maticen, Firma.Firma_Ziro1, Firma.Firma_Depo1, Firma.Firma_Ziro2, Firma.Firma_Depo2, Firma.Firma_Ziro3, Firma.Firma_Depo3, Firma.Firma_Ziro4, Firma.Firma_Depo4, Firma.Firma_NjesiPune, Firma.Firma_EDB, Firma.Firma_Tip, firma.Firma_Odluka_SubAnalitika, firma.Firma_Odluka_Ceni, Firma_Odluka_FinStavki, Firma_Faktura_Barcode, Firma_Opt_Maloprodazba, Firma_Opt_ArtPaket, Firma_Opt_ArtOpis, Firma_Print_Jazik, Firma_Print_Text_Faktura, Firma_Print_Text_Ispratnica, Firma_Print_ZaostanatDolg, Firma_Kusur, Firma_OptClubCardVkupno, Firma_Opt_IspratSlika, Firma_Opt_PromDok, Firma_Opt_ArtBarkodChar, Firma_Print_Text_Faktura2, Firma_Print_Text_Ispratnica2, Firma_Opt_MemoFaktIsp, Firma_Opt_PrintKlientPozita, Firma_Opt_CenaIsprat, Firma_Opt_FinStavki_DolziPobaruva, Firma_DB_Version ,  Firma_Opt_FI_Rok, Firma_Opt_FI_Serija, Firma_Opt_FK_Br_Interna, Firma_Odluka_FifoLifo, Firma_Email_Info, Firma_Memo_Fakt_cm , Firma_Memo_Isp_cm, Firma_Print_Footer, Firma_Valuta, Firma_Cena_OrgED, Firma_Rabnal_Zaliha, Firma_RumbDec, Firma_Odluka_DDV, Firma_IspToFaktGrup , Firma_Grup_Art_Fakt, Firma_Knig_Ista_Programa, Firma_AnalitikaBrKar " +
                                        "  FROM Firma WHERE Firma_ID=1;"


            Dc1 = New MySqlDataAdapter(sSQL, MysqlConn)
            ' Only row 0 is read. If no Firma_ID = 1 row exists, Rows.Item(0) throws and the Catch
            ' shows the message, so no setting is changed.
            Dc1.Fill(Ds, "Firma")
            ' The DataSet keeps the row after the connection closes, so the settings below are
            ' read offline. The second Close at the end does nothing further.
            MysqlConn.Close()

            ' The optional text fields and Items 49 to 54 go through NotNull. Any other column that
            ' is NULL gives DBNull, and assigning that to a typed setting throws. The Catch then
            ' shows the message and skips every later assignment and all three logo files.
            My.Settings.Firma_Emri = Ds.Tables(0).Rows.Item(0).Item(1) 'Emri i Kompanise
            My.Settings.Firma_EmriShkurt = Ds.Tables(0).Rows.Item(0).Item(2) 'Emri i Shkurte i Kompanise
            My.Settings.Firma_EdbMK = Ds.Tables(0).Rows.Item(0).Item(4) 'Edb(matieniot) i Kompanise

            My.Settings.Firma_Adresa = NotNull(Ds.Tables(0).Rows.Item(0).Item(5), "") 'Adresa e Firmes
            My.Settings.Firma_AdresaBr = NotNull(Ds.Tables(0).Rows.Item(0).Item(6), "") 'Adresa Broj
            My.Settings.Firma_Zip = NotNull(Ds.Tables(0).Rows.Item(0).Item(7), "") 'Post Brojot
            My.Settings.Firma_Mesto = NotNull(Ds.Tables(0).Rows.Item(0).Item(8), "") 'Mesto

            My.Settings.Firma_email = NotNull(Ds.Tables(0).Rows.Item(0).Item(11), "") 'E-Mail
            My.Settings.Firma_web = NotNull(Ds.Tables(0).Rows.Item(0).Item(12), "") 'Web Adresa
            My.Settings.Firma_Tel = NotNull(Ds.Tables(0).Rows.Item(0).Item(13), "") 'Tel
            My.Settings.Firma_TelFax = NotNull(Ds.Tables(0).Rows.Item(0).Item(14), "") 'Fax Tel
            ' Firma_NrAmz takes column 15, which is Firma_Maticen in the SELECT list.
            My.Settings.Firma_NrAmz = NotNull(Ds.Tables(0).Rows.Item(0).Item(15), "") 'Nr. i Amzs
            My.Settings.Firma_Ziro1 = NotNull(Ds.Tables(0).Rows.Item(0).Item(16), "") 'Ziro 1
            My.Settings.Firma_Depo1 = NotNull(Ds.Tables(0).Rows.Item(0).Item(17), "") 'Depo1 1
            My.Settings.Firma_Ziro2 = NotNull(Ds.Tables(0).Rows.Item(0).Item(18), "") 'Ziro 2
            My.Settings.Firma_Depo2 = NotNull(Ds.Tables(0).Rows.Item(0).Item(19), "") 'Depo1 2

            ' Firma_Arka is not loaded from the database here. Its stored setting is kept when
            ' numeric, so "3" stays, while a non-numeric value such as "" becomes 1.
            If IsNumeric(My.Settings.Firma_Arka) Then
                'Do Nothing
            Else
                My.Settings.Firma_Arka = 1
            End If


            My.Settings.Firma_EDB = Ds.Tables(0).Rows.Item(0).Item(25) 'EDB e Firmes
            My.Settings.Firma_Tip = Ds.Tables(0).Rows.Item(0).Item(26) 'Tip Periodicitetit
            My.Settings.Prg_Fin_Subanalitika = Ds.Tables(0).Rows.Item(0).Item(27) 'Firma finansiskata ima subanalitiki Ana_Mat
            My.Settings.Prg_Odluka_Zadolzenie = Ds.Tables(0).Rows.Item(0).Item(28) 'Firma Zadolzuvanje(Pregrupirana ili ima cena na fakturio+ispratnica)
            My.Settings.Prg_Fin_Nalozi = Ds.Tables(0).Rows.Item(0).Item(29) 'Firma ima potreba od finansiski stavki
            ' Firma_IBAN1 and Firma_SWIFT1 take columns 20 and 21, which are Firma_Ziro3 and
            ' Firma_Depo3 in the SELECT list.
            My.Settings.Firma_IBAN1 = NotNull(Ds.Tables(0).Rows.Item(0).Item(20), "") 'IBAN Nr.
            My.Settings.Firma_SWIFT1 = NotNull(Ds.Tables(0).Rows.Item(0).Item(21), "") 'SWIFT Nr.
            My.Settings.Prg_Fakt_Barcode = Ds.Tables(0).Rows.Item(0).Item(30)     'Print Faktura Bar Code

            My.Settings.Prg_Opt_Maloprodazba = Ds.Tables(0).Rows.Item(0).Item(31)     'Maloprodazban

            My.Settings.Prg_Opt_Art_Paket = Ds.Tables(0).Rows.Item(0).Item(32)      'Nacin Pakuvanje Lista ime baza
            My.Settings.Prg_Opr_Art_Opis = Ds.Tables(0).Rows.Item(0).Item(33)     'Nacin Pakuvanje Lista ime baza
            My.Settings.Prg_Print_Jazik = Ds.Tables(0).Rows.Item(0).Item(34)     'Print Jazik
            ' The stored text marks line breaks with "123321", and each occurrence becomes vbCrLf,
            ' so "A123321B" prints as two lines. ToString turns a NULL into "", so these two lines
            ' never throw on NULL.
            My.Settings.Prg_Print_Text_Faktura = Ds.Tables(0).Rows.Item(0).Item(35).ToString.Replace("123321", vbCrLf)       'Print Text Faktura
            My.Settings.Prg_Print_Text_Ispratnica = Ds.Tables(0).Rows.Item(0).Item(36).ToString.Replace("123321", vbCrLf)       'Print Text Ispratnica
            ' From here the values are assigned without NotNull, so each of these columns must be
            ' non-NULL for the loading to continue.
            My.Settings.Prg_Print_Text_ZaostanatDolg = Ds.Tables(0).Rows.Item(0).Item(37)       'Print Zaostanat dolg ne Faktura
            My.Settings.Prg_POS_Kusur = Ds.Tables(0).Rows.Item(0).Item(38)       'POS Izvestuvanje na kusur
            My.Settings.Prg_Opt_Club_Card_Vkupno = Ds.Tables(0).Rows.Item(0).Item(39)       'Club Card Vkupno Vo MP
            My.Settings.Prg_Opt_Isp_Slika = Ds.Tables(0).Rows.Item(0).Item(40)       'Ispratnica Slika
            My.Settings.Prg_Opt_PromPostDok = Ds.Tables(0).Rows.Item(0).Item(41)       'Promenliva Postavka na Dokument
            My.Settings.Prg_Opt_Art_Barcode_Char = Ds.Tables(0).Rows.Item(0).Item(42)       'Broj na karakteri na bar code
            My.Settings.Prg_Print_Text_Faktura2 = Ds.Tables(0).Rows.Item(0).Item(43)       'Print Text Faktura Varijanta 2
            My.Settings.Prg_Print_Text_Ispratnica2 = Ds.Tables(0).Rows.Item(0).Item(44)       'Print Text Ispratnica Varijanta 2
            My.Settings.Prg_Opt_MemoFakt = Ds.Tables(0).Rows.Item(0).Item(45)       'Zapis Memorija na Fakutra ili Ispratnica na Klienta, Tip, Rabat, Partner
            My.Settings.Prg_Print_Klient_Pozita = Ds.Tables(0).Rows.Item(0).Item(46)       'Staro novo stanje,partner,nas...
            My.Settings.Prg_Opt_Ispratnica_Cena = Ds.Tables(0).Rows.Item(0).Item(47)       'Dali ispratnicata ima cena
            My.Settings.Prg_Opt_FinStavki_DolziPobaruva = Ds.Tables(0).Rows.Item(0).Item(48)       'Inicijalizacija ili ne dali finansiskta kartica ja zema predhodnata
            ' Columns 49 to 51 fall back to "" when NULL, while 52 to 54 fall back to 0, matching
            ' the kind of value each setting holds.
            My.Settings.Prg_DB_Version = NotNull(Ds.Tables(0).Rows.Item(0).Item(49), "")       'Verzija na baza
            My.Settings.Prg_Opt_FI_Rok = NotNull(Ds.Tables(0).Rows.Item(0).Item(50), "")
            My.Settings.Prg_Opt_FI_Serija = NotNull(Ds.Tables(0).Rows.Item(0).Item(51), "")
            My.Settings.Prg_Opt_Fakr_Br_Int = NotNull(Ds.Tables(0).Rows.Item(0).Item(52), 0)       'Faktura da ja dobie brojot od ispratnicata
            My.Settings.Prg_Odluka_NabCeni = NotNull(Ds.Tables(0).Rows.Item(0).Item(53), 0)       'Prg_Odluka_NabCeni = FIFO ili LIFO
            My.Settings.Prg_Email_Info = NotNull(Ds.Tables(0).Rows.Item(0).Item(54), 0) 'Prg_Email_Info
            ' Columns 55 onward are again assigned directly, so a NULL in any of them stops the
            ' loading here and the logo files are not exported.
            My.Settings.Prg_Print_Memo_Fakt_Cm = Ds.Tables(0).Rows.Item(0).Item(55)       'Print Memo Fakt Sirijna CM
            My.Settings.Prg_Print_Memo_Isp_Cm = Ds.Tables(0).Rows.Item(0).Item(56)       'Print Memo Isp Sirijna CM
            My.Settings.Prg_Print_Footer = Ds.Tables(0).Rows.Item(0).Item(57)       'Print Footer
            My.Settings.Prg_Valuta = Ds.Tables(0).Rows.Item(0).Item(58)       'Valuta
            My.Settings.Prg_Cena_Org_ED = Ds.Tables(0).Rows.Item(0).Item(59)       'Cena_Org_ED
            My.Settings.Prg_RabNal_Zaliha = Ds.Tables(0).Rows.Item(0).Item(60)       'RabNal_Zaliha
            My.Settings.Firma_RumbDec = Ds.Tables(0).Rows.Item(0).Item(61)       'RumbDec
            My.Settings.Prg_Odluka_VidDDV = Ds.Tables(0).Rows.Item(0).Item(62)       'Odluka za DDV 3 stepeni , Prg_Odluka_VidDDV= 0 - ne vodi evidencija ili 1 - so tri stepani, 2 sa dva stepeni
            My.Settings.Prg_IspToFakt_Grup = Ds.Tables(0).Rows.Item(0).Item(63)       'Prg_IspToFakt_Grup
            My.Settings.Prg_Print_Grup_Art_Fakt = Ds.Tables(0).Rows.Item(0).Item(64)       'Prg_Print_Grup_Art_Fakt
            My.Settings.Firma_Ist_Knig = Ds.Tables(0).Rows.Item(0).Item(65) 'Firma_Ist_Knig
            My.Settings.Firma_AnalitikaBrKAr = Ds.Tables(0).Rows.Item(0).Item(66) 'Firma_AnalitikaBrKAr


            ' This second Close only repeats the earlier one; the connection is already closed.
            MysqlConn.Close()

            ' The file names use the Firma_Emri value assigned above, so these calls must stay
            ' after the settings are loaded. Each image goes into AppStartup with its own prefix.
            SqlBlob2File(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
            SqlBlob2FileMemoLogo(AppStartup & "\" & "MemoLogo_" & My.Settings.Firma_Emri & ".jpg")
            SqlBlob2FilePecatLogo(AppStartup & "\" & "Pecat_" & My.Settings.Firma_Emri & ".jpg")

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Writes the Firma_Logo blob of the company row to DestFilePath. The delete targets the
    ''' "&lt;Firma_Emri&gt;.jpg" path no matter what DestFilePath is. Any failure, including a
    ''' missing row or a NULL blob, is swallowed, and in that case no new file is written.
    ''' </summary>
    Public Sub SqlBlob2File(ByVal DestFilePath As String)

        Dim CN As New MySqlConnection(My.Settings.DBConnStr)
        Try
            'Remove File
            If File.Exists(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg") Then
                System.IO.File.Delete(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
            End If

            Dim Logo() As Byte
            ' Column ordinal 0 is Firma_Logo, the only column in the SELECT.
            Dim ParamNo As Integer = 0
            Dim cmd As New MySqlCommand("SELECT firma.Firma_Logo FROM firma WHERE firma.Firma_ID = 1", CN)
            CN.Open()
            Dim reader As MySqlDataReader = cmd.ExecuteReader
            ' The result of Read is not checked. With no row, the GetBytes call below throws and
            ' the Catch ends the routine.
            reader.Read()

            ' GetBytes with a Nothing buffer returns the field's total length. ReDim takes an
            ' upper bound, so a 2048-byte logo gives Logo(2047), which holds 2048 elements.
            ReDim Logo(reader.GetBytes(ParamNo, 0, Nothing, 0, Int32.MaxValue) - 1)
            ' The second call copies the whole blob from offset 0 into the array sized above in
            ' one step.
            reader.GetBytes(ParamNo, 0, Logo, 0, Logo.Length)
            reader.Close()
            CN.Close()

            ' FileMode.Create creates the file or truncates an existing one, so an older image at
            ' DestFilePath is replaced.
            Using fs As New FileStream(DestFilePath, FileMode.Create, FileAccess.Write)
            fs.Write(Logo, 0, Logo.Length)
            fs.Close()
            End Using
        Catch ex As Exception

        Finally
            ' Finally closes the connection even when the exception came before the Close above.
            CN.Close()
        End Try
    End Sub

End Module
