' Builds the closing postings for class 7 accounts. It reads balances from zaklucen_list one
' account prefix at a time and appends one row per account to _Fin_stavki. It then posts the
' difference between the two groups of accounts to 790000, and to either 800000 or 801000. Before
' each of those postings, kontrolokonto_F checks that the analytical account exists in
' konplan_anal and inserts it from a fixed list if it does not. Klasa7_P_F leaves its results in
' shared form fields before calling Delete_NalogKnizh and INCIZO_nalog, and Option Compare Text
' makes the string "=" tests in this file case-insensitive.
Option Compare Text

Imports System
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Fin_Bilans_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Klasa7_P_F sets this to 1 when the 730-789 total exceeds the 700-703 total, and to 0
    ''' otherwise; nothing in this file reads it.
    ''' </summary>
    Private Firma_Dobivka_F As Integer

#Region "Proceduri vo klasa"
    ''' <summary>
    ''' Makes two passes over zaklucen_list. Prefixes 700 to 703 post each account's Saldo_Dolzi
    ''' minus Saldo_Pob in the last amount column, and prefixes 730 to 789 post each non-zero
    ''' Saldo_Pob in the column before it. Example: 700-703 rows net 600, suma_47_F is 0 and 730-789
    ''' rows total 1000; each 790000 row and the 800000 row get 400, and Bilans_DobivkaZaguba_DB
    ''' becomes 400 with "D".
    ''' </summary>
    Private Sub Klasa7_P_F()
        ' VB names are case-insensitive, so this is the same variable as suma_70_F used below; as
        ' a Double it starts at 0.
        Dim Suma_70_F As Double

        'id na stavkata
        Dim i As Integer

        ' ############### kontoto 70 rashodi od prodajba ##########################
        Dim str70 As String

        'kontoto 70
        Dim rashodi_70_Konto_F As Integer = 700
        ' These totals are fields, so they are reset here to keep one call's 701/702 sums from
        ' adding onto the previous call's.
        Bilans_Shuma701 = 0
        Bilans_Shuma702 = 0

        ' Each prefix has three digits, so LIKE '700%' matches 700, 7001, 700000 and so on; the
        ' four prefixes are queried one by one, each over its own connection.
        Do While (rashodi_70_Konto_F <= 703)

            ' Column positions matter below: index 0 is the account, 2 and 3 are Saldo_Dolzi and
            ' Saldo_Pob, and 4 is the subanalytic code.
            Dim strSQL70_F As String = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi, zaklucen_list.Zakl_List_Saldo_Pob, zaklucen_list.Zakl_List_SubAnal  FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '" & rashodi_70_Konto_F & "%'"


            Dim FakS_70_F As String
            ' Initialised once per prefix, so when Prg_Fin_Subanalitika is not 1, every row is
            ' posted with an empty subanalytic code.
            Dim FakSub_70 As String = ""
            Dim FakD_70_F As Double
            Dim conn70 As New MySqlConnection(My.Settings.DBConnStr)
            Dim SQLDs70_F As New System.Data.DataTable
            conn70.Open()
            Dim comm70 As New MySqlCommand
            SQLDs70_F.Clear()
            Dim sda70 As New MySqlDataAdapter(strSQL70_F, conn70)
            ' Fill loads all matching rows into memory before the connection is closed, so the
            ' loop below works only on the in-memory table.
            sda70.Fill(SQLDs70_F)
            conn70.Close()

            'Zemi gi iznosite za sekoj konto
            If SQLDs70_F.Rows.Count > 0 Then


                For i70_F = 0 To SQLDs70_F.Rows.Count - 1

                    ' FakS_70_F is a String, so a null account becomes "0".
                    If IsDBNull(SQLDs70_F.Rows(i70_F).Item(0)) = True Then

                        FakS_70_F = 0
                    Else

                        FakS_70_F = SQLDs70_F.Rows(i70_F).Item(0)
                    End If

                    ' Subanalytic codes are read only when this setting is 1; otherwise FakSub_70
                    ' keeps the empty string from its declaration.
                    If My.Settings.Prg_Fin_Subanalitika = 1 Then


                        If IsDBNull(SQLDs70_F.Rows(i70_F).Item(4)) = True Then

                            FakSub_70 = 0
                        Else

                            FakSub_70 = SQLDs70_F.Rows(i70_F).Item(4)
                        End If
                    End If

                    ' Only Saldo_Dolzi is checked for null; when it is null the row amount is 0
                    ' whatever Saldo_Pob holds.
                    If IsDBNull(SQLDs70_F.Rows(i70_F).Item(2)) = True Then

                        FakD_70_F = 0
                    Else

                        ' Net balance: Saldo_Dolzi 500 and Saldo_Pob 120 give 380, and a larger
                        ' Saldo_Pob makes the amount negative.
                        FakD_70_F = SQLDs70_F.Rows(i70_F).Item(2) - SQLDs70_F.Rows(i70_F).Item(3)
                    End If

                    ' Row layout is date, account, subanalytic code, empty, description, then two
                    ' amount columns; 700-703 amounts go in the second amount column, opposite to
                    ' the 730-789 rows.
                    _Fin_stavki.Rows.Add(globDataDeri, FakS_70_F, FakSub_70, "", "ЗАКЛУЧНИ КНИЖЕЊА 700-703", 0, FakD_70_F)
                    suma_70_F = suma_70_F + FakD_70_F

                    '701
                    str70 = SQLDs70_F.Rows(i70_F).Item(0)
                    ' The first three characters decide whether the row also counts toward
                    ' Bilans_Shuma701 or Bilans_Shuma702. Rows from 700 and 703 count only in
                    ' suma_70_F. An account matched by a three-digit LIKE prefix has at least
                    ' three characters.
                    str70 = str70.Substring(0, 3)

                    If str70 = "701" Then
                        ' Each matching row adds to the value.
                        ' Bilans_Shuma701 ends up holding the total of the 701 rows, and 702
                        ' works the same way.
                        Bilans_Shuma701 = Bilans_Shuma701 + FakD_70_F
                    End If

                    '702
                    str70 = SQLDs70_F.Rows(i70_F).Item(0)
                    str70 = str70.Substring(0, 3)

                    If str70 = "702" Then
                        Bilans_Shuma702 = Bilans_Shuma702 + FakD_70_F
                    End If
                    'kraj
                Next
            End If


            rashodi_70_Konto_F = rashodi_70_Konto_F + 1
        Loop

        'kontto 73------------------------------------------------------------------------
        '####################################################################

        Dim suma73_F As Double

        'kontoto 73
        Dim rashodi_73_Konto_F As Integer = 730

        ' Sixty prefixes, 730 through 789, are queried separately; a prefix with no accounts
        ' returns no rows and adds nothing.
        Do While (rashodi_73_Konto_F <= 789)
            Dim strSQL73_F As String

            ' This query takes only Saldo_Pob as the amount, at index 2, which moves the
            ' subanalytic code to index 3.
            strSQL73_F = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Pob, zaklucen_list.Zakl_List_SubAnal FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '" & rashodi_73_Konto_F & "%'"

            Dim FakS_73_F As String
            Dim FakSub_73 As String = ""
            Dim FakD_73_F As Double
            Dim conn73 As New MySqlConnection(My.Settings.DBConnStr)
            Dim SQLDs73_F As New System.Data.DataTable
            conn73.Open()
            Dim comm73 As New MySqlCommand
            SQLDs73_F.Clear()
            Dim sda73 As New MySqlDataAdapter(strSQL73_F, conn73)
            sda73.Fill(SQLDs73_F)
            conn73.Close()

            'Zemi gi iznosite za sekoj konto
            If SQLDs73_F.Rows.Count > 0 Then

                For i73_F = 0 To SQLDs73_F.Rows.Count - 1
                    ' Rows whose Saldo_Pob is zero are skipped entirely: they get no posting row
                    ' and leave the total unchanged.
                    If SQLDs73_F.Rows(i73_F).Item(2) <> 0 Then
                        If IsDBNull(SQLDs73_F.Rows(i73_F).Item(0)) = True Then

                            FakS_73_F = 0
                        Else

                            FakS_73_F = SQLDs73_F.Rows(i73_F).Item(0)
                        End If

                        If My.Settings.Prg_Fin_Subanalitika = 1 Then

                            If IsDBNull(SQLDs73_F.Rows(i73_F).Item(3)) = True Then

                                FakSub_73 = 0
                            Else

                                FakSub_73 = SQLDs73_F.Rows(i73_F).Item(3)
                            End If
                        End If

                        If IsDBNull(SQLDs73_F.Rows(i73_F).Item(2)) = True Then

                            FakD_73_F = 0
                        Else

                            FakD_73_F = SQLDs73_F.Rows(i73_F).Item(2)
                        End If

                        ' The amount goes in the first amount column here, mirroring the 700-703
                        ' rows.
                        _Fin_stavki.Rows.Add(globDataDeri, FakS_73_F, FakSub_73, "", "ЗАКЛУЧНИ КНИЖЕЊА 730-789", FakD_73_F, 0)

                        suma73_F = suma73_F + FakD_73_F
                    End If
                    'kraj
                Next

            End If

            rashodi_73_Konto_F = rashodi_73_Konto_F + 1

        Loop

        'skoro cela suma zaklucuvanje  salda od tekovno
        suma_70_F = suma_70_F + suma_47_F

        ' By now suma_70_F also includes suma_47_F, added just above. The first 790000 row puts
        ' the positive difference in the second amount column when 730-789 is larger, and in the
        ' first column otherwise.
        If suma73_F > suma_70_F Then

            'PROMENI TOTALEN DOEN 790-[iznos] 800 DOBIVKA
            kontrolokonto_F("790000")

            '####################################### KONTO = 790000 ########################################
            _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 730-789", 0, suma73_F - suma_70_F)

        Else

            'PROMENI TOTALEN DOEN 790-[iznos] 800 DOBIVKA
            kontrolokonto_F("790000")

            '####################################### KONTO = 790000 ########################################
            _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 730-789", suma_70_F - suma73_F, 0)

        End If


        ' The second 790000 row repeats the same amount in the opposite column from the first. The
        ' two 790000 rows together therefore carry equal amounts in both columns.
        If suma73_F > suma_70_F Then

            kontrolokonto_F("790000")
            _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 730-789", suma73_F - suma_70_F, 0)

        Else

            kontrolokonto_F("790000")
            _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 730-789", 0, suma_70_F - suma73_F)

        End If


        ' Equal totals fall into the Else branch, so 801000 gets a 0 amount and the result is
        ' marked "Z".
        If suma73_F > suma_70_F Then

            kontrolokonto_F("800000")

            '####################################### KONTO = 800000 ########################################
            _Fin_stavki.Rows.Add(globDataDeri, "800000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 800", 0, suma73_F - suma_70_F)

            Firma_Dobivka_F = 1
            Bilans_Dobivka_Zaguba = "D"

            ' A profit is stored as a positive amount.
            Bilans_DobivkaZaguba_DB = (suma73_F - suma_70_F)

        Else

            kontrolokonto_F("801000")
            '####################################### KONTO = 801000  ########################################
            _Fin_stavki.Rows.Add(globDataDeri, "801000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 800", suma_70_F - suma73_F, 0)

            Firma_Dobivka_F = 0
            Bilans_Dobivka_Zaguba = "Z"
            Dim TezinskaDZ As Double = 0
            TezinskaDZ = suma_70_F - suma73_F
            ' A loss is stored as a negative amount. Example: totals of 600 (700-703 plus
            ' suma_47_F) and 450 (730-789) give TezinskaDZ 150 and Bilans_DobivkaZaguba_DB -150.
            Bilans_DobivkaZaguba_DB = TezinskaDZ * (-1)

        End If


        ' Called only after every closing row is in _Fin_stavki and the result fields are set.
        Delete_NalogKnizh()
        INCIZO_nalog()

    End Sub

    ''' <summary>
    ''' Takes the 630 account with the largest Saldo_Pob, which is the first row of the DESC
    ''' ordering, and stores its account and subanalytic code. With no 630 rows, both fields keep
    ''' their earlier values; with a null account, both are set to empty.
    ''' </summary>
    Public Sub Lexo_Konton_630_dheSub_630()
        Dim Fak_Konto_630_dheSub_F As String = ""

        Dim prashanje630_f As String = " SELECT zaklucen_list.Zakl_List_konto, Zakl_List_SubAnal, zaklucen_list.Zakl_List_Saldo_Dolzi, zaklucen_list.Zakl_List_Saldo_Pob  FROM zaklucen_list  WHERE zaklucen_list.Zakl_List_konto LIKE '630%' ORDER BY zaklucen_list.Zakl_List_Saldo_Pob DESC;"

        Dim conn As New MySqlConnection(My.Settings.DBConnStr)
        Dim dataset As New DataSet
        Dim adapter As MySqlDataAdapter
        Dim rowCount = 0

        conn.Open()
        Dim comm1 As New MySqlCommand
        dataset.Clear()

        adapter = New MySqlDataAdapter(prashanje630_f, conn)

        ' The DataSet is new and holds no other table, so Tables(0) below is the "fin_bilans"
        ' table filled here.
        adapter.Fill(dataset, "fin_bilans")
        conn.Close()
        rowCount = dataset.Tables(0).Rows.Count

        If rowCount > 0 Then
            If IsDBNull(dataset.Tables(0).Rows(0).Item(0)) = True Then
                _Prodh_Konto_630 = ""

                _Prodh_KontoSub_630 = ""
            Else

                _Prodh_Konto_630 = dataset.Tables(0).Rows(0).Item(0)
                _Prodh_KontoSub_630 = dataset.Tables(0).Rows(0).Item(1)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Uses the same filter and ordering as Lexo_Konton_630_dheSub_630 but without the subanalytic
    ''' column. Returns the account with the largest Saldo_Pob, or an empty string when there are no
    ''' 630 rows or that account is null.
    ''' </summary>
    Public Function kontrolla_630_F() As String
        Dim ProdhKonto As String = ""
        Dim prashanje630_f As String = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Saldo_Dolzi, zaklucen_list.Zakl_List_Saldo_Pob  FROM zaklucen_list  WHERE zaklucen_list.Zakl_List_konto LIKE '630%' ORDER BY zaklucen_list.Zakl_List_Saldo_Pob DESC;"

        Dim conn As New MySqlConnection(My.Settings.DBConnStr)
        Dim dataset As New DataSet
        Dim adapter As MySqlDataAdapter
        Dim rowCount = 0

        conn.Open()
        Dim comm1 As New MySqlCommand
        dataset.Clear()

        adapter = New MySqlDataAdapter(prashanje630_f, conn)

        adapter.Fill(dataset, "fin_bilans")
        conn.Close()
        rowCount = dataset.Tables(0).Rows.Count

        If rowCount > 0 Then
            If IsDBNull(dataset.Tables(0).Rows(0).Item(0)) = True Then
                ProdhKonto = ""
            Else
                ProdhKonto = dataset.Tables(0).Rows(0).Item(0)
            End If
        End If

        Return ProdhKonto
    End Function

    ''' <summary>
    ''' Works like kontrolla_630_F, with the prefix 639 in place of 630.
    ''' </summary>
    Public Function kontrolla_639_f() As String
        Dim ProdhKonto As String = ""
        Dim prashanje630_f As String = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Saldo_Dolzi, zaklucen_list.Zakl_List_Saldo_Pob  FROM zaklucen_list  WHERE zaklucen_list.Zakl_List_konto LIKE '639%' ORDER BY zaklucen_list.Zakl_List_Saldo_Pob DESC;"

        Dim conn As New MySqlConnection(My.Settings.DBConnStr)
        Dim dataset As New DataSet
        Dim adapter As MySqlDataAdapter
        Dim rowCount = 0

        conn.Open()
        Dim comm1 As New MySqlCommand
        dataset.Clear()

        adapter = New MySqlDataAdapter(prashanje630_f, conn)

        adapter.Fill(dataset, "fin_bilans")
        conn.Close()
        rowCount = dataset.Tables(0).Rows.Count

        If rowCount > 0 Then
            If IsDBNull(dataset.Tables(0).Rows(0).Item(0)) = True Then
                ProdhKonto = ""
            Else
                ProdhKonto = dataset.Tables(0).Rows(0).Item(0)
            End If
        End If

        Return ProdhKonto
    End Function

    'avtomatski vnesuva analiticki konto
    Public Sub kontrolokonto_F(konto As String)
        'kontrola na postoeckite konta
        Dim prashanjeDoch_F As String
        ' The Using block disposes the connection at its end, which lets the same conn be closed
        ' after the lookup and opened again for the insert.
        Using conn As New MySqlConnection(My.Settings.DBConnStr)
        Dim dataset As New DataSet
        Dim adapter As MySqlDataAdapter
        Dim rowCount = 0


        prashanjeDoch_F = " SELECT konplan_anal.Anal_konto FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto "

        conn.Open()
        Dim comm1 As New MySqlCommand
        dataset.Clear()

        adapter = New MySqlDataAdapter(prashanjeDoch_F, conn)
        ' The lookup is parameterised, so konto is compared as an exact value, not as a LIKE
        ' pattern.
        adapter.SelectCommand.Parameters.AddWithValue("@konto", konto)

        adapter.Fill(dataset, "konplan_anal")
        conn.Close()
        rowCount = dataset.Tables(0).Rows.Count

        ' Inserts only when the account is missing from konplan_anal; an account that already
        ' exists is left as it is.
        If rowCount = 0 Then
            ' Each case inserts its account with a fixed name. A konto not listed here leaves the
            ' SELECT text in prashanjeDoch_F, so the command below reruns the lookup and inserts
            ' nothing.
            Select Case konto

                Case "491000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('491000','Распоред на општи трошоци за пресметка на вредноста на добра (производи) и услуги')"

                Case "700000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('700000','Расходи врз основа на продадени добра (производи) и услуги')"

                Case "669001"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('669001','Разлика во цени на стоките')"

                Case "701001"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('701001','Набавна вредност на продадени добра (стоки)')"

                Case "701000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('701000','Набавна вредност на продадени добра (стоки)')"

                Case "790000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('790000','Разлика на приходи и расходи од вкупното работење')"

                Case "800000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('800000','Добивка пред оданочување')"

                Case "801000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('801000','Загуба пред оданочување')"

                Case "600000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('600000','Производство (изградба) во тек')"

                Case "630001"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('630001','Производи на залиха')"

                Case "639000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('639000','Отстапување од стандардните (плански) цени на производите')"

                Case "820000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('820000','Нето добивка за периодот')"

                Case "880000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('880000','Сеопфатна добивка која им припаѓа на сопствениците на матичното друштво')"

                Case "821000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('821000','Нето загуба за периодот')"

                Case "810000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('810000','Данок на добивка')"

                Case "139100"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('139100','Побарувањата од Данок на Добивка.')"

                Case "233000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('233000','Обврски за данок на добивка, данок на вкупен приход и данок на приход платен на странско правно лице (задржан данок)')"

                Case "961000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('961000','Загуба за тековната година')"

                Case "630000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('630000','Производи на залиха')"

                Case "630100"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('630100','Производи на залиха')"

                Case "630002"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('630002','Производи на залиха')"

                Case "941000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('941000','Статутарни резерви')"

                Case "951000"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('951000','Добивка за финансиска Година')"

                Case "639001"
                    prashanjeDoch_F = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('639001','Отстапување од стандардните (плански) цени на производите')"

            End Select


            ' Any database error here is swallowed, so callers such as Klasa7_P_F go on to post
            ' their row even if the insert failed.
            Try
                Dim comm As New MySqlCommand
                conn.Open()
                With comm
                    .CommandText = prashanjeDoch_F
                    .Connection = conn
                    ' The INSERT texts carry their values literally; @konto is used only when the
                    ' SELECT text is the one executed.
                    .Parameters.AddWithValue("@konto", konto)
                    .ExecuteNonQuery()
                End With
                conn.Close()

            Catch ex As Exception
            End Try

        End If
        End Using


    End Sub

#End Region

End Class
