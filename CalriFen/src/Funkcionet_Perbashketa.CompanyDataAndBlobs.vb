' Computes a client's outstanding balance, looks up a client's email, and reads company data from
' the MySQL database into My.Settings. lexodb loads the single Firma row with ID 1 into settings,
' then calls the three blob readers. Those readers write the company logo, memo logo and stamp
' images as .jpg files under AppStartup, each named from Firma_Emri. _kthe_Print_Borxhin and
' _Kthe_Email_Klient branch on settings that lexodb fills, such as Prg_Fin_Subanalitika. Option
' Compare Text makes the string comparisons on Prg_llojProgrami case-insensitive, and each routine
' opens its own connection from My.Settings.DBConnStr.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid

Imports System.Drawing.Printing
Imports System.IO
Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Imports System.Text

Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Returns a debit-minus-credit balance for a client, and the query is chosen by the program
    ''' type in Prg_llojProgrami. Any other program type falls through without a Return, so the
    ''' function yields the Double default of 0.
    ''' </summary>
    Public Function _kthe_Print_Borxhin(ByVal Klient_Id As String) As Double
        If My.Settings.Prg_llojProgrami = "DIC" Or My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "BUTIK" Or _
           My.Settings.Prg_llojProgrami = "RES" Then
            ' The query below filters on Kupuvac_ID, not on Klient_Id; this call, made with the
            ' parameter, comes just before it.
            Call MeriteDhenat_Kupuvac(Klient_Id)

            ' Sums MatProm_Dolzi minus MatProm_Pobaruva over the five listed document types.
            ' Example: matching rows with 500 debit and 120 credit give 380. With no matching rows
            ' SUM returns NULL, and the IsDBNull check below turns that into 0.
            Dim sqlStr As String = "SELECT (SUM(mat_promet.MatProm_Dolzi) - SUM(mat_promet.MatProm_Pobaruva)) FROM mat_promet WHERE mat_promet.MatProm_Klient_ID = " & _
                Kupuvac_ID & " AND (mat_promet.MatProm_TipDok LIKE '663550' OR mat_promet.MatProm_TipDok LIKE '663660' OR mat_promet.MatProm_TipDok LIKE '663552' " & _
                " OR mat_promet.MatProm_TipDok LIKE '000005' OR mat_promet.MatProm_TipDok LIKE '663556');"
            Dim dt As New DataTable
            ' Errors are swallowed here, unlike the KNIG branch, which rethrows. A failed query
            ' leaves dt empty, so the function returns 0.
            Try
                Using mySqlConnection As New MySqlConnection(My.Settings.DBConnStr)
                mySqlConnection.Open()
                Dim cmd0 As New MySqlCommand
                dt.Clear()
                Dim Adaptert3 As MySqlDataAdapter
                Adaptert3 = New MySqlDataAdapter(sqlStr, mySqlConnection)
                Adaptert3.Fill(dt)
                mySqlConnection.Close()
                End Using
            Catch ex As Exception

            End Try
            If dt.Rows.Count > 0 Then
                If IsDBNull(dt.Rows(0).Item(0)) Then
                    Return 0
                Else
                    Return CDbl(dt.Rows(0).Item(0))
                End If

            Else
                Return 0
            End If
        ElseIf My.Settings.Prg_llojProgrami = "KNIG" Or My.Settings.Prg_llojProgrami = "OBVELIX" Then


            ' In KNIG and OBVELIX the balance comes from the ledger: opening balances in
            ' fin_stav_presaldo plus postings in fin_stav.
            Dim sqlStrSaldo As String
            If My.Settings.Prg_Fin_Subanalitika = 1 Then 'subanalitika

                ' UNION ALL keeps duplicate rows. The outer query uses the Fin_Stav_PocSaldo_*
                ' names for both parts because a union takes its column names from the first
                ' SELECT. Rows are grouped by the last six characters of the full konto. Example:
                ' an opening debit of 100 plus a posting with 40 credit gives Saldo 60.
                sqlStrSaldo = " SELECT TempTBL.subkonto, " & _
  "( SELECT Klient_Emri FROM klient WHERE Klient_Konto_Sub = TempTBL.subkonto AND Klient_Konto_Sub <> '' GROUP BY klient.Klient_Konto_Sub)," & _
"	sum(TempTBL.Fin_Stav_PocSaldo_Dolzi) AS Dolzi,sum(TempTBL.Fin_Stav_PocSaldo_Pobaruva) AS Pobaruva, " & _
" SUM(TempTBL.Fin_Stav_PocSaldo_Dolzi)-SUM(TempTBL.Fin_Stav_PocSaldo_Pobaruva) AS Saldo " & _
 " FROM " & _
" ( " & _
"( " & _
" SELECT RIGHT(fin_stav_presaldo.Fin_Stav_PocSaldo_KontoKomplet,6) as subkonto, fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi, fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva, fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid " & _
" FROM fin_stav_presaldo where fin_stav_presaldo.Fin_Stav_PocSaldo_KontoKomplet like @Klient_Id  ) " & _
" UNION ALL " & _
" ( SELECT RIGHT(fin_stav.Fin_Stav_KontoKomplet,6) as subkonto, fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva, fin_stav.Fin_Stav_Datum_evid  " & _
 " FROM fin_stav where fin_stav.Fin_Stav_KontoKomplet like @Klient_Id  )) AS TempTBL " & _
" GROUP BY TempTBL.subkonto ORDER BY TempTBL.subkonto ASC ;"

                Dim dtSaldo As New DataTable
                Try

                    Using mySqlConnectionT As New MySqlConnection(My.Settings.DBConnStr)
                    mySqlConnectionT.Open()
                    Dim cmdT As New MySqlCommand
                    dtSaldo.Clear()
                    Dim AdaptertT As MySqlDataAdapter
                    AdaptertT = New MySqlDataAdapter(sqlStrSaldo, mySqlConnectionT)
                    ' The trailing % makes this a prefix match: Klient_Id 2200 matches every full
                    ' konto that begins with 2200, in both halves of the union.
                    AdaptertT.SelectCommand.Parameters.AddWithValue("@Klient_Id", Klient_Id & "%")
                    AdaptertT.Fill(dtSaldo)
                    mySqlConnectionT.Close()
                    End Using
                Catch ex As Exception
                    ' Unlike the first branch, a database error here propagates to the caller.
                    Throw


                End Try
                If dtSaldo.Rows.Count > 0 Then
                    ' Item(0) is the subkonto key, so this guards against a NULL key before Saldo
                    ' is read.
                    If IsDBNull(dtSaldo.Rows(0).Item(0)) Then
                        Return 0
                    Else
                        ' Column 4 is Saldo. Rows are ordered by subkonto, so when the prefix
                        ' matches several subaccounts only the lowest one's balance is returned.
                        ' The balance keeps its decimals.
                        Return CDbl(dtSaldo.Rows(0).Item(4))
                    End If
                Else
                    Return 0
                End If
            Else
                'Analitika
                sqlStrSaldo = "SELECT TempTBL.Fin_Stav_PocSaldo_KonPlan_Anal_ID , konplan_anal.Anal_Emri, sum(TempTBL.Fin_Stav_PocSaldo_Dolzi) as Dolzi, sum(TempTBL.Fin_Stav_PocSaldo_Pobaruva) as Pobaruva, " & _
   "SUM(TempTBL.Fin_Stav_PocSaldo_Dolzi) - SUM(TempTBL.Fin_Stav_PocSaldo_Pobaruva) AS Saldo  FROM " & _
 " ((SELECT fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID, fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi, fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva, fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid " & _
 "FROM fin_stav_presaldo) " & _
 " UNION ALL " & _
 " (SELECT fin_stav.Fin_Stav_KonPlan_Anal_ID, fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva , fin_stav.Fin_Stav_Datum_evid " & _
 "FROM fin_stav)) as TempTBL " & _
  ", konplan_anal " & _
 " WHERE TempTBL.Fin_Stav_PocSaldo_KonPlan_Anal_ID = konplan_anal.Anal_konto And  TempTBL.Fin_Stav_PocSaldo_KonPlan_Anal_ID like @Klient_Id " & _
 " GROUP BY TempTBL.Fin_Stav_PocSaldo_KonPlan_Anal_ID " & _
 " ORDER BY TempTBL.Fin_Stav_PocSaldo_KonPlan_Anal_ID  ASC "

                ' The analytic query unions every row of both tables and applies the prefix match
                ' only afterwards. It joins konplan_anal on Anal_konto, so IDs with no
                ' konplan_anal entry drop out of the result, and it groups by analytic ID.
                Dim dtSaldo As New DataTable
                Try

                    Using mySqlConnectionT As New MySqlConnection(My.Settings.DBConnStr)
                    mySqlConnectionT.Open()
                    Dim cmdT As New MySqlCommand
                    dtSaldo.Clear()
                    Dim AdaptertT As MySqlDataAdapter
                    AdaptertT = New MySqlDataAdapter(sqlStrSaldo, mySqlConnectionT)
                    AdaptertT.SelectCommand.Parameters.AddWithValue("@Klient_Id", Klient_Id & "%")
                    AdaptertT.Fill(dtSaldo)
                    mySqlConnectionT.Close()
                    End Using
                Catch ex As Exception
                    ' As in the subaccount branch, a database error propagates to the caller.
                    Throw


                End Try
                If dtSaldo.Rows.Count > 0 Then
                    ' Item(0) here is the analytic ID.
                    If IsDBNull(dtSaldo.Rows(0).Item(0)) Then
                        Return 0
                    Else
                        ' This is the same rule as the subaccount branch: the lowest matching
                        ' analytic ID's Saldo, with its decimals.
                        Return CDbl(dtSaldo.Rows(0).Item(4))
                    End If
                Else
                    Return 0
                End If
            End If

        End If

    End Function

    ''' <summary>
    ''' Refreshes only Prg_DB_Version from Firma row 1. Any failure, including a missing row, is
    ''' swallowed before the assignment and leaves the setting as it was.
    ''' </summary>
    Public Sub _Lexo_Db_Version()
        Try
            Dim mySqlConnection As New MySqlConnection
            Dim Adaptert As MySqlDataAdapter
            Dim dt As New DataTable
            mySqlConnection.ConnectionString = My.Settings.DBConnStr
            mySqlConnection.Open()
            Dim sqlStr As String = "SELECT Firma_DB_Version FROM Firma WHERE Firma_ID=1;"
            Adaptert = New MySqlDataAdapter(sqlStr, mySqlConnection)
            Adaptert.Fill(dt)
            My.Settings.Prg_DB_Version = NotNull(dt.Rows(0).Item(0), "")
            mySqlConnection.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies Firma row 1 into My.Settings by column position, then extracts the three images. The
    ''' positions must follow the SELECT list order, so adding or removing a column shifts every
    ''' later Item index. Positions 0, 3, 9, 10, 22, 23, 24, 28, 32, 50 and 51 are selected but
    ''' never read.
    ''' </summary>
    Public Sub lexodb()
        '-------------------------------------------------
        'Lexon te dhenat e firmes nga DB ne MySettings
        '-------------------------------------------------

        Try
            Dim mySqlConnectionT As New MySqlConnection
            Dim AdaptertT As MySqlDataAdapter
            Dim dtT As New DataSet
            mySqlConnectionT.ConnectionString = My.Settings.DBConnStr
            mySqlConnectionT.Open()
            Dim sqlStr7 As String = "SELECT Firma.Firma_ID, Firma.Firma_Emri, Firma.Firma_EmriShkurt,Firma.Firma_ArkaNr, Firma.Firma_EDBMK, Firma.Firma_Adresa, Firma.Firma_AdresaBr,Firma.Firma_zip,Firma.Firma_Mesto,Firma.Firma_VidSop, Firma.Firma_Dejnost_ID, Firma.Firma_email, Firma.Firma_web, Firma.Firma_Tel, Firma.Firma_TelFax, Firma.Firma_Maticen, Firma.Firma_Ziro1, Firma.Firma_Depo1, Firma.Firma_Ziro2, Firma.Firma_Depo2, Firma.Firma_Ziro3, Firma.Firma_Depo3, Firma.Firma_Ziro4, Firma.Firma_Depo4, Firma.Firma_NjesiPune, Firma.Firma_EDB, Firma.Firma_Tip, firma.Firma_Odluka_SubAnalitika, firma.Firma_Odluka_Ceni, Firma_Odluka_FinStavki, Firma_Faktura_Barcode, Firma_Opt_Maloprodazba, Firma_Opt_ArtPaket, Firma_Opt_ArtOpis, Firma_Print_Jazik, Firma_Print_Text_Faktura, Firma_Print_Text_Ispratnica, Firma_Print_ZaostanatDolg, Firma_Kusur, Firma_OptClubCardVkupno, Firma_Opt_IspratSlika, Firma_Opt_PromDok, Firma_Opt_ArtBarkodChar, Firma_Print_Text_Faktura2, Firma_Print_Text_Ispratnica2, Firma_Opt_MemoFaktIsp, Firma_Opt_PrintKlientPozita, Firma_Opt_CenaIsprat, Firma_Opt_FinStavki_DolziPobaruva, Firma_DB_Version ,  Firma_Opt_FI_Rok, Firma_Opt_FI_Serija, Firma_Opt_FK_Br_Interna, Firma_Odluka_FifoLifo, Firma_Email_Info, Firma_Memo_Fakt_cm , Firma_Memo_Isp_cm, Firma_Print_Footer, Firma_Valuta, Firma_Cena_OrgED, Firma_Rabnal_Zaliha, Firma_RumbDec, Firma_Odluka_DDV, Firma_IspToFaktGrup , Firma_Grup_Art_Fakt  " & _
              " FROM Firma WHERE Firma_ID=1;"
            AdaptertT = New MySqlDataAdapter(sqlStr7, mySqlConnectionT)
            AdaptertT.Fill(dtT, "Firma")
            mySqlConnectionT.Close()
            ' Most assignments convert the raw value directly, so a NULL in such a column throws.
            ' The catch then shows the error, and the remaining settings and the image extraction
            ' are skipped. Only positions 49, 52, 53 and 54 go through NotNull.
            My.Settings.Firma_Emri = dtT.Tables(0).Rows(0).Item(1)
            My.Settings.Firma_EmriShkurt = dtT.Tables(0).Rows(0).Item(2)
            My.Settings.Firma_EdbMK = dtT.Tables(0).Rows(0).Item(4)
            My.Settings.Firma_Adresa = dtT.Tables(0).Rows(0).Item(5)
            My.Settings.Firma_AdresaBr = dtT.Tables(0).Rows(0).Item(6)
            My.Settings.Firma_Zip = dtT.Tables(0).Rows(0).Item(7)
            My.Settings.Firma_Mesto = dtT.Tables(0).Rows(0).Item(8)
            My.Settings.Firma_email = dtT.Tables(0).Rows(0).Item(11) 'INFO-PROGRAMI
            My.Settings.Firma_web = dtT.Tables(0).Rows(0).Item(12)
            My.Settings.Firma_Tel = dtT.Tables(0).Rows(0).Item(13)
            My.Settings.Firma_TelFax = dtT.Tables(0).Rows(0).Item(14)
            ' Firma_NrAmz takes position 15, the Firma_Maticen column.
            My.Settings.Firma_NrAmz = dtT.Tables(0).Rows(0).Item(15)
            My.Settings.Firma_Ziro1 = dtT.Tables(0).Rows(0).Item(16)
            My.Settings.Firma_Depo1 = dtT.Tables(0).Rows(0).Item(17)
            My.Settings.Firma_Ziro2 = dtT.Tables(0).Rows(0).Item(18)
            My.Settings.Firma_Depo2 = dtT.Tables(0).Rows(0).Item(19)
            ' Firma_Arka is not read from the row, since position 3 (Firma_ArkaNr) is unused. It
            ' is only reset to 1 when its current value is not numeric.
            If IsNumeric(My.Settings.Firma_Arka) Then

            Else
                My.Settings.Firma_Arka = 1
            End If
            My.Settings.Firma_EDB = dtT.Tables(0).Rows(0).Item(25)
            My.Settings.Firma_Tip = dtT.Tables(0).Rows(0).Item(26)
            My.Settings.Prg_Fin_Subanalitika = dtT.Tables(0).Rows(0).Item(27)
            ' Prg_Fin_Nalozi takes position 29, Firma_Odluka_FinStavki; position 28 is skipped.
            My.Settings.Prg_Fin_Nalozi = dtT.Tables(0).Rows(0).Item(29)
            ' IBAN1 and SWIFT1 take positions 20 and 21, which are the Firma_Ziro3 and Firma_Depo3
            ' columns.
            My.Settings.Firma_IBAN1 = dtT.Tables(0).Rows(0).Item(20)
            My.Settings.Firma_SWIFT1 = dtT.Tables(0).Rows(0).Item(21)
            My.Settings.Prg_Fakt_Barcode = dtT.Tables(0).Rows(0).Item(30) 'Printo check box per Barkod apo jo
            My.Settings.Prg_Opt_Maloprodazba = dtT.Tables(0).Rows(0).Item(31)
            My.Settings.Prg_Opr_Art_Opis = dtT.Tables(0).Rows(0).Item(33)
            My.Settings.Prg_Print_Jazik = dtT.Tables(0).Rows(0).Item(34)
            ' Each occurrence of 123321 in the stored text becomes a line break. The second texts
            ' at positions 43 and 44 get no such replacement.
            My.Settings.Prg_Print_Text_Faktura = dtT.Tables(0).Rows(0).Item(35).ToString.Replace("123321", vbNewLine)
            My.Settings.Prg_Print_Text_Ispratnica = dtT.Tables(0).Rows(0).Item(36).ToString.Replace("123321", vbNewLine)
            My.Settings.Prg_Print_Text_ZaostanatDolg = dtT.Tables(0).Rows(0).Item(37)
            My.Settings.Prg_POS_Kusur = dtT.Tables(0).Rows(0).Item(38)
            My.Settings.Prg_Opt_Club_Card_Vkupno = dtT.Tables(0).Rows(0).Item(39)
            My.Settings.Prg_Opt_Isp_Slika = dtT.Tables(0).Rows(0).Item(40)
            My.Settings.Prg_Opt_PromPostDok = dtT.Tables(0).Rows(0).Item(41)
            My.Settings.Prg_Opt_Art_Barcode_Char = dtT.Tables(0).Rows(0).Item(42)
            My.Settings.Prg_Print_Text_Faktura2 = dtT.Tables(0).Rows(0).Item(43)
            My.Settings.Prg_Print_Text_Ispratnica2 = dtT.Tables(0).Rows(0).Item(44)
            My.Settings.Prg_Opt_MemoFakt = dtT.Tables(0).Rows(0).Item(45)
            My.Settings.Prg_Print_Klient_Pozita = dtT.Tables(0).Rows(0).Item(46)
            My.Settings.Prg_Opt_Ispratnica_Cena = dtT.Tables(0).Rows(0).Item(47)
            My.Settings.Prg_Opt_FinStavki_DolziPobaruva = dtT.Tables(0).Rows(0).Item(48)
            My.Settings.Prg_DB_Version = NotNull(dtT.Tables(0).Rows(0).Item(49), "")
            My.Settings.Prg_Opt_Fakr_Br_Int = NotNull(dtT.Tables(0).Rows(0).Item(52), 0)
            ' Prg_Odluka_NabCeni takes position 53, the Firma_Odluka_FifoLifo column, passed
            ' through NotNull with 0.
            My.Settings.Prg_Odluka_NabCeni = NotNull(dtT.Tables(0).Rows(0).Item(53), 0)
            My.Settings.Prg_Email_Info = NotNull(dtT.Tables(0).Rows(0).Item(54), 0)
            My.Settings.Prg_Print_Memo_Fakt_Cm = dtT.Tables(0).Rows(0).Item(55) 'prg_print_memo_fakt_cm
            My.Settings.Prg_Print_Memo_Isp_Cm = dtT.Tables(0).Rows(0).Item(56) 'prg_print_memo_isp_cm
            My.Settings.Prg_Print_Footer = dtT.Tables(0).Rows(0).Item(57) 'prg_print_footer
            My.Settings.Prg_Valuta = dtT.Tables(0).Rows(0).Item(58) 'prg_valuta
            My.Settings.Prg_Cena_Org_ED = dtT.Tables(0).Rows(0).Item(59) 'Prg_Cena_Org_ED
            My.Settings.Prg_RabNal_Zaliha = dtT.Tables(0).Rows(0).Item(60) ' 1=> perdor stokun e rabatsit @RabNal dhe jo Realin e te njejtit artikull
            My.Settings.Firma_RumbDec = dtT.Tables(0).Rows(0).Item(61)
            My.Settings.Prg_Odluka_VidDDV = dtT.Tables(0).Rows(0).Item(62)
            My.Settings.Prg_IspToFakt_Grup = dtT.Tables(0).Rows(0).Item(63)
            My.Settings.Prg_Print_Grup_Art_Fakt = dtT.Tables(0).Rows(0).Item(64)
            mySqlConnectionT.Close()

            'KTHE LOGON E FIRMES
            SqlBlob2File(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
            ' These calls run after Firma_Emri is set because every file name is built from it.
            ' Each reader swallows its own errors, so a missing image never reaches the MsgBox
            ' below.
            SqlBlob2FileMemoLogo(AppStartup & "\MemoLogo_" & My.Settings.Firma_Emri & ".jpg")
            SqlBlob2FilePecatLogo(AppStartup & "\Pecat_" & My.Settings.Firma_Emri & ".jpg")

        Catch ex As Exception
            ' Shows the full exception text, including the stack trace.
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the Firma_Logo blob of row 1 to DestFilePath.
    ''' </summary>
    Public Sub SqlBlob2File(ByVal DestFilePath As String)
        Try
            Dim Buffer() As Byte
            ' The file deleted is always AppStartup\<Firma_Emri>.jpg, whatever DestFilePath is. If
            ' the blob read then fails, that old logo is gone and nothing replaces it.
            If (File.Exists(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")) Then
                File.Delete(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
            End If
            Dim cmd As MySqlCommand
            Dim reader As MySqlDataReader
            Dim conn As MySqlConnection
            Dim FS As FileStream
            ' Index is the column ordinal in the reader, and the query returns a single column.
            Dim Index As Integer = 0

            conn = New MySqlConnection(My.Settings.DBConnStr)
            cmd = New MySqlCommand("SELECT firma.Firma_Logo FROM firma WHERE firma.Firma_ID = 1", conn)

            Using conn
            conn.Open()
            reader = cmd.ExecuteReader
            Using reader
            reader.Read()

            ' GetBytes with a Nothing buffer returns the field length, and ReDim takes an upper
            ' bound, hence the -1. Example: a 2048-byte image gives Buffer(2047), which has 2048
            ' elements. An empty blob gives Buffer(-1), an empty array, so a zero-length file is
            ' written. If Read found no row, this call throws and the catch skips writing.
            ReDim Buffer(CInt(reader.GetBytes(Index, 0, Nothing, 0, Integer.MaxValue) - 1)) 'make room 
            reader.GetBytes(Index, 0, Buffer, 0, Buffer.Length) 'grab the file 
            reader.Close()
            End Using
            conn.Close()
            End Using

            ' FileMode.Create replaces any existing file. It runs only after the blob was read, so
            ' a failed read leaves no partial file.
            FS = New FileStream(DestFilePath, FileMode.Create, FileAccess.Write)
            Using FS
            FS.Write(Buffer, 0, Buffer.Length)   ' Write Buffer To BlobFile 
            FS.Close()
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as SqlBlob2File for Firma_Logo_Memo, but nothing is deleted first, so
    ''' a failed read keeps the previous image on disk.
    ''' </summary>
    Public Sub SqlBlob2FileMemoLogo(ByVal DestFilePath As String)
        Try
            Dim Buffer() As Byte
            Dim cmd As MySqlCommand
            Dim reader As MySqlDataReader
            Dim conn As MySqlConnection
            Dim FS As FileStream
            Dim Index As Integer = 0

            conn = New MySqlConnection(My.Settings.DBConnStr)
            cmd = New MySqlCommand("SELECT firma.Firma_Logo_Memo FROM firma WHERE firma.Firma_ID = 1", conn)

            Using conn
            conn.Open()
            reader = cmd.ExecuteReader
            Using reader
            reader.Read()

            ' The length probe and the -1 upper bound work as in SqlBlob2File: an n-byte blob
            ' yields an n-element buffer.
            ReDim Buffer(CInt(reader.GetBytes(Index, 0, Nothing, 0, Integer.MaxValue) - 1)) 'make room 
            reader.GetBytes(Index, 0, Buffer, 0, Buffer.Length) 'grab the file 
            reader.Close()
            End Using
            conn.Close()
            End Using

            FS = New FileStream(DestFilePath, FileMode.Create, FileAccess.Write)
            Using FS
            FS.Write(Buffer, 0, Buffer.Length)   ' Write Buffer To BlobFile 
            FS.Close()
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as SqlBlob2FileMemoLogo for Firma_Logo_Pecat; a failed read keeps any
    ''' existing stamp file.
    ''' </summary>
    Public Sub SqlBlob2FilePecatLogo(ByVal DestFilePath As String)
        Try
            Dim Buffer() As Byte
            Dim cmd As MySqlCommand
            Dim reader As MySqlDataReader
            Dim conn As MySqlConnection
            Dim FS As FileStream
            Dim Index As Integer = 0

            conn = New MySqlConnection(My.Settings.DBConnStr)
            cmd = New MySqlCommand("SELECT firma.Firma_Logo_Pecat FROM firma WHERE firma.Firma_ID = 1", conn)

            Using conn
            conn.Open()
            reader = cmd.ExecuteReader
            Using reader
            reader.Read()

            ' Without a row from Read, this throws, and the catch leaves DestFilePath untouched.
            ReDim Buffer(CInt(reader.GetBytes(Index, 0, Nothing, 0, Integer.MaxValue) - 1)) 'make room 
            reader.GetBytes(Index, 0, Buffer, 0, Buffer.Length) 'grab the file 
            reader.Close()
            End Using
            conn.Close()
            End Using

            FS = New FileStream(DestFilePath, FileMode.Create, FileAccess.Write)
            Using FS
            FS.Write(Buffer, 0, Buffer.Length)   ' Write Buffer To BlobFile 
            FS.Close()
            End Using
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Looks up a client's email by exact account number. It matches Klient_Konto when
    ''' Prg_Fin_Subanalitika is 0 and Klient_Konto_Sub for any other value, whereas the balance
    ''' function tests for 1.
    ''' </summary>
    Public Function _Kthe_Email_Klient(ByVal Kontoja As String) As String
        Dim Email As String = ""
        Dim sqlStr As String
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            sqlStr = "SELECT klient.Klient_Email FROM klient WHERE klient.Klient_Konto = @Kontoja;"
        Else
            sqlStr = "SELECT klient.Klient_Email FROM klient WHERE klient.Klient_Konto_Sub = @Kontoja;"
        End If

        Try
            Dim mySqlConnection As New MySqlConnection(My.Settings.DBConnStr)
            Dim dt As New DataTable
            mySqlConnection.Open()
            Dim cmd0 As New MySqlCommand
            dt.Clear()
            Dim Adaptert3 As MySqlDataAdapter
            Adaptert3 = New MySqlDataAdapter(sqlStr, mySqlConnection)
            Adaptert3.SelectCommand.Parameters.AddWithValue("@Kontoja", Kontoja)
            Adaptert3.Fill(dt)
            mySqlConnection.Close()
            ' With no matching row, Rows(0) throws and the catch swallows it, so the empty default
            ' is returned. With several matches, the first row the server returns is used, since
            ' there is no ORDER BY.
            Email = CStr(NotNull(dt.Rows(0).Item(0), ""))
        Catch ex As Exception

        End Try
        Return Email
    End Function

End Module
