' Builds year-end closing entries for account classes 4 and 7 from balances in the zaklucen_list
' table and appends them to _Fin_stavki. Each row carries globDataDeri, an account, an optional
' subanalytic code, a description and two amounts; as the comments on 491000 mark, the sixth value
' is the D side and the seventh the P side. Klasa4_S and Klasa7_S serve a new firm and Klasa7_P_S
' an existing one. Both class 7 methods weigh the 700–703 total against the 730–789 total, book
' the gap on 790000 and on 800000 or 801000, and set Bilans_Dobivka_Zaguba to "D" or "Z", which
' vendotatimet_S later reads together with vlera_801_S. Every posting method ends by calling
' Delete_NalogKnizh, INCIZO_nalog and FIN_krijo_zaklucen_list in that order, and Option Compare
' Text makes the string tests on "701", "D" and "Z" case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Telerik.WinControls.UI
Imports Infragistics.Win.UltraWinToolbars
Imports ecr

Partial Public Class Fin_Bilans_form
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Klasa7_P_S sets this to 1 when the 730–789 total exceeds the adjusted 700–703 total, and to
    ''' 0 otherwise, equal totals included; Klasa7_S leaves it untouched.
    ''' </summary>
    Private Firma_Dobivka_S As Integer 'dobivka

#Region "PresmetkaNaBilans Stara Firma"
    ''' <summary>
    ''' Closing entries for an existing firm. For each prefix 700–703, the net balance (D minus P)
    ''' of each matching account is cleared with a P posting and summed into vlera_77_S. For each
    ''' prefix 730–789, each non-zero P balance is cleared with a D posting and summed into
    ''' vlera_78_S. After suma_47_S is added to vlera_77_S, the gap passes through 790000 on both
    ''' sides and ends on 800000 (P side, "D") or on 801000 (D side, "Z").
    ''' </summary>
    Private Sub Klasa7_P_S()
        Dim sSQLCommand912_S As String
        Dim kon_913_S As String
        Dim strSubanal As String
        Dim sSQLCommand91_S As String
        Dim strShkontoSub91_S As String
        Dim strIznos_S As Double

        Dim vlera_77_S As Double = 0

        ' The loop value becomes the LIKE prefix, so the pass for 701 picks up every account whose
        ' code starts with 701; all prefixes have three digits and differ, so no account is read
        ' by two passes.
        For i_S As Integer = 700 To 703
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                ' The two queries differ only by the trailing Zakl_List_SubAnal column, which is
                ' why the subanalytic code is read from index 4 here and from index 3 in the later
                ' loops.
                sSQLCommand91_S = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi, zaklucen_list.Zakl_List_Saldo_Pob " +
                                  "FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '" & i_S & "%'"
            Else
                sSQLCommand91_S = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi, zaklucen_list.Zakl_List_Saldo_Pob , Zakl_List_SubAnal" +
                                  " FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '" & i_S & "%'"
            End If

            ' A fresh connection and DataTable are made on each pass; the connection is open only
            ' for the Fill, and rows from one prefix never carry into the next.
            Dim sqlConnection91_S As New MySqlConnection(My.Settings.DBconnstr)
            Dim dataSet91_S = New DataTable
            Dim NewMysqlDataAdapter91 As MySqlDataAdapter

            sqlConnection91_S.Open()

            Dim sqlCommand91_S As New MySqlCommand
            dataSet91_S.Clear()

            NewMysqlDataAdapter91 = New MySqlDataAdapter(sSQLCommand91_S, sqlConnection91_S)
            NewMysqlDataAdapter91.Fill(dataSet91_S)
            sqlConnection91_S.Close()

            If dataSet91_S.Rows.Count > 0 Then
                For i91_S As Integer = 0 To dataSet91_S.Rows.Count - 1 Step 1
                    If IsDBNull(dataSet91_S.Rows(i91_S).Item(0)) = True Then
                        strShkontoSub91_S = ""
                    Else
                        strShkontoSub91_S = dataSet91_S.Rows(i91_S).Item(0)
                    End If
                    If My.Settings.Prg_Fin_Subanalitika = 1 Then ' ako ima subanalitika
                        If IsDBNull(dataSet91_S.Rows(i91_S).Item(4)) = True Then
                            strSubanal = ""
                        Else
                            strSubanal = dataSet91_S.Rows(i91_S).Item(4)
                        End If
                    Else
                        strSubanal = ""
                    End If
                    ' Worked example: a D balance of 1200 and a P balance of 200 give 1000, posted
                    ' on the P side so the account nets to zero. A null D balance posts 0 instead
                    ' of skipping the row.
                    If IsDBNull(dataSet91_S.Rows(i91_S).Item(2)) = True Then
                        strIznos_S = 0
                    Else
                        strIznos_S = dataSet91_S.Rows(i91_S).Item(2) - dataSet91_S.Rows(i91_S).Item(3)
                    End If
                    ' Every fetched row gets a posting here, even one whose net is 0, unlike the
                    ' 730–789 loop below, which skips zero balances.
                    _Fin_stavki.Rows.Add(globDataDeri, strShkontoSub91_S, strSubanal, "", "ЗАКЛУЧНИ КНИЖЕЊА 700-703>", 0, strIznos_S)
                    vlera_77_S = vlera_77_S + strIznos_S

                Next
            End If
        Next

        Dim vlera_78_S As Double = 0
        'malopredna sostojba

        For i_S As Integer = 730 To 789
            ' These queries select only the P balance, so Item(2) is Zakl_List_Saldo_Pob and the
            ' subanalytic code sits at index 3.
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                sSQLCommand91_S = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Pob " +
                                  "FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '" & i_S & "%'"
            Else
                sSQLCommand91_S = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Pob , Zakl_List_SubAnal" +
                                  " FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '" & i_S & "%'"
            End If
            Dim sqlConnection91_S As New MySqlConnection(My.Settings.DBconnstr)
            Dim dataSet91_S = New DataTable
            Dim NewMysqlDataAdapter91 As MySqlDataAdapter

            sqlConnection91_S.Open()

            Dim sqlCommand91_S As New MySqlCommand
            dataSet91_S.Clear()

            NewMysqlDataAdapter91 = New MySqlDataAdapter(sSQLCommand91_S, sqlConnection91_S)
            NewMysqlDataAdapter91.Fill(dataSet91_S)
            sqlConnection91_S.Close()

            If dataSet91_S.Rows.Count > 0 Then
                For i91_S As Integer = 0 To dataSet91_S.Rows.Count - 1 Step 1

                    ' Rows with a zero P balance produce no posting and add nothing to vlera_78_S.
                    If dataSet91_S.Rows(i91_S).Item(2) <> 0 Then

                        If IsDBNull(dataSet91_S.Rows(i91_S).Item(0)) = True Then
                            strShkontoSub91_S = ""
                        Else
                            strShkontoSub91_S = dataSet91_S.Rows(i91_S).Item(0)
                        End If

                        If My.Settings.Prg_Fin_Subanalitika = 1 Then ' ako ima subanalitika
                            If IsDBNull(dataSet91_S.Rows(i91_S).Item(3)) = True Then
                                strSubanal = ""
                            Else
                                strSubanal = dataSet91_S.Rows(i91_S).Item(3)
                            End If
                        End If

                        If IsDBNull(dataSet91_S.Rows(i91_S).Item(2)) = True Then
                            strIznos_S = 0
                        Else
                            strIznos_S = dataSet91_S.Rows(i91_S).Item(2)
                        End If
                        ' The P balance is booked on the D side, clearing the account, and
                        ' vlera_78_S keeps the running total cleared.
                        _Fin_stavki.Rows.Add(globDataDeri, strShkontoSub91_S, strSubanal, "", "ЗАКЛУЧНИ КНИЖЕЊА 11", strIznos_S, 0)
                        vlera_78_S += strIznos_S
                    End If
                Next
            End If
        Next

        'kraj malopredna sostojba
        vlera_77_S = vlera_77_S + suma_47_S

        ' Worked example: vlera_77_S of 1000 after suma_47_S and vlera_78_S of 1500 give a gap of
        ' 500. That is booked P 500 on 790000 here, D 500 on 790000 in the next block and P 500 on
        ' 800000 in the last block. Equal totals take the Else branches with zero amounts and end
        ' as "Z". kontrolokonto_S is called with each fixed account before its row is added.
        If vlera_78_S > vlera_77_S Then
            kontrolokonto_S("790000")
            _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 12 ", 0, vlera_78_S - vlera_77_S)
        Else
            kontrolokonto_S("790000")
            _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 13 ", vlera_77_S - vlera_78_S, 0)
        End If

        ' The mirror posting uses the same amount on the opposite side, so 790000 nets to zero
        ' across the two blocks.
        If vlera_78_S > vlera_77_S Then
            kontrolokonto_S("790000")
            _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 14", vlera_78_S - vlera_77_S, 0)
        Else
            kontrolokonto_S("790000")
            _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 15", 0, vlera_77_S - vlera_78_S)
        End If

        ' Only this block sets the result flags: 800000 with "D" when vlera_78_S is larger,
        ' otherwise 801000 with "Z"; vlera_801_S is not set here.
        If vlera_78_S > vlera_77_S Then
            kontrolokonto_S("800000")
            _Fin_stavki.Rows.Add(globDataDeri, "800000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 16", 0, vlera_78_S - vlera_77_S)
            Firma_Dobivka_S = 1
            Bilans_Dobivka_Zaguba = "D"

        Else
            kontrolokonto_S("801000")
            _Fin_stavki.Rows.Add(globDataDeri, "801000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 17", vlera_77_S - vlera_78_S, 0)
            Firma_Dobivka_S = 0

            Bilans_Dobivka_Zaguba = "Z"
        End If

        ' These three calls run only after every row for this closing has been added to
        ' _Fin_stavki, and in this order.
        Call Delete_NalogKnizh()
        Call INCIZO_nalog()
        Call MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

    End Sub
#End Region

#Region "Presmetka NOVA FIRMA" ' za nova Firma.

    ''' <summary>
    ''' Closing entries for class 4 of a new firm. Each account whose code starts with 4 has its D
    ''' balance posted on the P side and summed into suma_4_S. That total is then booked D and P on
    ''' 491000 and D on 700000. When either Bilans_MarzaDok660 or Bilans_MarzaDok663 is non-zero,
    ''' their sum goes D on 669000 and P on the account returned by kontrolla_701_S.
    ''' </summary>
    Private Sub Klasa4_S()
        Dim sSQLCommand9_S As String
        Dim strShkonto_S As String
        Dim strIznos_S As Double
        Dim dataset9_S = New DataTable
        Dim NewMysqlDataAdapter As MySqlDataAdapter
        Dim sqlCommand9_S As MySqlCommand
        Dim sSQLCommand92_S As String
        Dim sqlConnection9_S As MySqlConnection
        Dim strSubanal_51_S As String
        Dim suma_4_S As Double = 0

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            sSQLCommand9_S = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi " +
                                 "FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '4%'"
        Else
            sSQLCommand9_S = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi , Zakl_List_SubAnal" +
                                  " FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '4%'"
        End If
        sqlConnection9_S = New MySqlConnection(My.Settings.DBconnstr)
        dataset9_S = New DataTable
        sqlConnection9_S.Open()

        sqlCommand9_S = New MySqlCommand
        dataset9_S.Clear()

        NewMysqlDataAdapter = New MySqlDataAdapter(sSQLCommand9_S, sqlConnection9_S)
        NewMysqlDataAdapter.Fill(dataset9_S)
        sqlConnection9_S.Close()
        ' Every row is posted, zero balances included, and a null D balance posts 0.
        If dataset9_S.Rows.Count > 0 Then
            For i9_S As Integer = 0 To dataset9_S.Rows.Count - 1 Step 1
                If IsDBNull(dataset9_S.Rows(i9_S).Item(0)) = True Then
                    strShkonto_S = ""
                Else
                    strShkonto_S = dataset9_S.Rows(i9_S).Item(0)
                End If
                If My.Settings.Prg_Fin_Subanalitika = 1 Then ' ako ima subanalitika
                    If IsDBNull(dataset9_S.Rows(i9_S).Item(3)) = True Then
                        strSubanal_51_S = ""
                    Else
                        strSubanal_51_S = dataset9_S.Rows(i9_S).Item(3)
                    End If
                Else
                    strSubanal_51_S = ""
                End If
                If IsDBNull(dataset9_S.Rows(i9_S).Item(2)) = True Then
                    strIznos_S = 0
                Else
                    strIznos_S = dataset9_S.Rows(i9_S).Item(2)
                End If
                ' Worked example: account 400 with D 300 and account 420 with D 200 give P
                ' postings of 300 and 200 and a suma_4_S of 500. The rows below are then 491000 D
                ' 500, 491000 P 500 and 700000 D 500.
                _Fin_stavki.Rows.Add(globDataDeri, strShkonto_S, strSubanal_51_S, "", "ЗАКЛУЧНИ КНИЖЕЊА 1", 0, strIznos_S)
                suma_4_S = suma_4_S + strIznos_S
            Next
        End If

        'vo D na 491, kje stavime koi e vkupno za denovite
        kontrolokonto_S("491000")
        _Fin_stavki.Rows.Add(globDataDeri, "491000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 2", suma_4_S, 0)
        'vo P na 491, kje stavime koi se preneseni
        _Fin_stavki.Rows.Add(globDataDeri, "491000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 3", 0, suma_4_S)

        'vo D na 700000, kje stavime denovi vkupno
        kontrolokonto_S("700000")
        _Fin_stavki.Rows.Add(globDataDeri, "700000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 4", suma_4_S, 0)

        ' The empty Then branch skips the margin entries only when both values are 0; for example,
        ' 660 at 150 and 663 at 0 book 150 on each side.
        If Bilans_MarzaDok660 = 0 And Bilans_MarzaDok663 = 0 Then
        Else
            kontrolokonto_S("669000")
            _Fin_stavki.Rows.Add(globDataDeri, "669000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 5", Bilans_MarzaDok660 + Bilans_MarzaDok663, 0)
            ' kontrolla_701_S runs its query each time it is called, so it runs once here and once
            ' in the next line. If no 701 row qualifies, it returns an empty string, and the
            ' posting below uses that empty account.
            kontrolokonto_S(kontrolla_701_S)
            _Fin_stavki.Rows.Add(globDataDeri, kontrolla_701_S, "", "", "ЗАКЛУЧНИ КНИЖЕЊА 6", 0, Bilans_MarzaDok660 + Bilans_MarzaDok663)
        End If

        Call Delete_NalogKnizh()
        Call INCIZO_nalog()
        Call MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()
    End Sub

    ''' <summary>
    ''' Picks the 701 account used for the margin posting in Klasa4_S. It reads every account
    ''' starting with 701 and overwrites the result with each row whose D balance is non-zero. The
    ''' answer is therefore the last such row in the order the server returns them; with no such row
    ''' it returns an empty string.
    ''' </summary>
    Function kontrolla_701_S() As String
        'Vo D da stoi vtoriot broj
        Dim sSQLCommand_S As String
        Dim NewMysqlDataAdapter_S As MySqlDataAdapter
        Dim sqlConnectionSQL_S As MySqlConnection
        Dim dataSet_S = New DataSet
        Dim sqlCommand_S As MySqlCommand
        Dim strValuta_S As String
        Dim iRecordCount_S As Integer = 0
        Dim sgkonto_S As String
        Dim ZakladenList_div_S As Decimal
        strValuta_S = ""
        ''zemanje na salda od 701
        sSQLCommand_S = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Saldo_Dolzi, zaklucen_list.Zakl_List_Saldo_Pob " & _
                        " FROM zaklucen_list " & _
                        " WHERE zaklucen_list.Zakl_List_konto LIKE '701%' "
        sqlConnectionSQL_S = New MySqlConnection(My.Settings.DBconnstr)
        dataSet_S = New DataSet
        sqlConnectionSQL_S.Open()

        sqlCommand_S = New MySqlCommand
        dataSet_S.Clear()
        '----Punenje na Tabelata od Baza------
        NewMysqlDataAdapter_S = New MySqlDataAdapter(sSQLCommand_S, sqlConnectionSQL_S)
        ' The adapter puts the rows into a table named fin_bilans, which is then reached as
        ' Tables(0).
        NewMysqlDataAdapter_S.Fill(dataSet_S, "fin_bilans")
        sqlConnectionSQL_S.Close()
        iRecordCount_S = dataSet_S.Tables(0).Rows.Count()
        If iRecordCount_S > 0 Then
            For i_S As Integer = 0 To iRecordCount_S - 1 Step 1
                ' Rows with a zero D balance are passed over, so they can never become the result.
                If dataSet_S.Tables(0).Rows(i_S).Item(1) <> 0 Then
                    If IsDBNull(dataSet_S.Tables(0).Rows(i_S).Item(0)) = True Then
                        strValuta_S = ""
                    Else
                        strValuta_S = dataSet_S.Tables(0).Rows(i_S).Item(0)
                    End If
                End If
            Next
        End If
        Return strValuta_S
    End Function

    ''' <summary>
    ''' Closing entries for class 7 of a new firm, shaped like Klasa7_P_S with four differences. The
    ''' 700–703 pass posts the D balance alone rather than D minus P, and it skips zero balances.
    ''' suma_47_S is not added. The gap is stored in vlera_801_S for vendotatimet_S, and
    ''' Firma_Dobivka_S is not set.
    ''' </summary>
    Private Sub Klasa7_S()

        'ZA nova firma
        'Zemi gi site klasa7, grupaenira gi klasa 70-79 IznosVo Dolzi, Klasa 80, Iznos vo Pobaruvanje,
        'Pa vo presmetka na rezultat, ako imas Dobivka smeni vo Pobaruvanje, Ako imas ZAGUBA smeni vo Dolzi, 

        Dim sSQLCommand91_S As String
        Dim strShkontoSub91_S As String
        Dim strSubanal As String
        Dim strIznos_S As Double
        Dim dataSet91_S As DataTable
        Dim sqlConnection91_S As MySqlConnection
        Dim sqlCommand91_S As MySqlCommand
        Dim NewMysqlDataAdapter91 As MySqlDataAdapter

        Dim vlera_77_S As Double = 0
        ' Reset on each run so a repeated closing starts this total from 0.
        Bilans_Shuma701 = 0

        For i_S As Integer = 700 To 703
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                sSQLCommand91_S = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi " +
                                  "FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '" & i_S & "%'"
            Else
                sSQLCommand91_S = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi, Zakl_List_SubAnal  " +
                                  "FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '" & i_S & "%'"
            End If
            sqlConnection91_S = New MySqlConnection(My.Settings.DBconnstr)
            dataSet91_S = New DataTable
            sqlConnection91_S.Open()

            sqlCommand91_S = New MySqlCommand
            dataSet91_S.Clear()

            NewMysqlDataAdapter91 = New MySqlDataAdapter(sSQLCommand91_S, sqlConnection91_S)
            NewMysqlDataAdapter91.Fill(dataSet91_S)
            sqlConnection91_S.Close()
            If dataSet91_S.Rows.Count > 0 Then
                For i91_S As Integer = 0 To dataSet91_S.Rows.Count - 1 Step 1
                    If dataSet91_S.Rows(i91_S).Item(2) <> 0 Then
                        If IsDBNull(dataSet91_S.Rows(i91_S).Item(0)) = True Then
                            strShkontoSub91_S = ""
                        Else
                            strShkontoSub91_S = dataSet91_S.Rows(i91_S).Item(0)
                        End If
                        If My.Settings.Prg_Fin_Subanalitika = 1 Then ' ako ima subanalitika
                            If IsDBNull(dataSet91_S.Rows(i91_S).Item(3)) = True Then
                                strSubanal = ""
                            Else
                                strSubanal = dataSet91_S.Rows(i91_S).Item(3)
                            End If
                        Else
                            strSubanal = ""
                        End If
                        If IsDBNull(dataSet91_S.Rows(i91_S).Item(2)) = True Then
                            strIznos_S = 0
                        Else
                            strIznos_S = dataSet91_S.Rows(i91_S).Item(2)
                        End If
                        _Fin_stavki.Rows.Add(globDataDeri, strShkontoSub91_S, strSubanal, "", "ЗАКЛУЧНИ КНИЖЕЊА 7", 0, strIznos_S)
                        ' Bilans_Shuma701 sums the amounts of all non-zero 701 rows; it is set to
                        ' 0 before the loop. A null account code becomes an
                        ' empty string, which makes Substring throw.
                        If strShkontoSub91_S.Substring(0, 3) = "701" Then
                            Bilans_Shuma701 += strIznos_S
                        End If
                        ' vlera_77_S totals the amounts posted in all four passes, so the 701
                        ' amounts count both here and in Bilans_Shuma701.
                        vlera_77_S += strIznos_S

                    End If
                Next
            End If
        Next

        Dim vlera_78_S As Double = 0
        'malopredna sostojba

        For i_S As Integer = 730 To 789
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                sSQLCommand91_S = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Pob " +
                                  "FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '" & i_S & "%'"
            Else
                sSQLCommand91_S = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Pob, Zakl_List_SubAnal " +
                                  "FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE '" & i_S & "%'"
            End If
            sqlConnection91_S = New MySqlConnection(My.Settings.DBconnstr)
            dataSet91_S = New DataTable
            sqlConnection91_S.Open()

            sqlCommand91_S = New MySqlCommand
            dataSet91_S.Clear()

            NewMysqlDataAdapter91 = New MySqlDataAdapter(sSQLCommand91_S, sqlConnection91_S)
            NewMysqlDataAdapter91.Fill(dataSet91_S)
            sqlConnection91_S.Close()
            If dataSet91_S.Rows.Count > 0 Then
                For i91_S As Integer = 0 To dataSet91_S.Rows.Count - 1 Step 1
                    ' Zero P balances are skipped, as in the 700–703 pass.
                    If dataSet91_S.Rows(i91_S).Item(2) <> 0 Then
                        If IsDBNull(dataSet91_S.Rows(i91_S).Item(0)) = True Then
                            strShkontoSub91_S = ""
                        Else
                            strShkontoSub91_S = dataSet91_S.Rows(i91_S).Item(0)
                        End If

                        If My.Settings.Prg_Fin_Subanalitika = 1 Then ' ako ima subanalitika
                            If IsDBNull(dataSet91_S.Rows(i91_S).Item(3)) = True Then
                                strSubanal = ""
                            Else
                                strSubanal = dataSet91_S.Rows(i91_S).Item(3)
                            End If
                        Else
                            strSubanal = ""
                        End If
                        If IsDBNull(dataSet91_S.Rows(i91_S).Item(2)) = True Then
                            strIznos_S = 0
                        Else
                            strIznos_S = dataSet91_S.Rows(i91_S).Item(2)
                        End If
                        ' Each non-zero P balance is cleared by a D posting of the same amount.
                        _Fin_stavki.Rows.Add(globDataDeri, strShkontoSub91_S, strSubanal, "", "ЗАКЛУЧНИ КНИЖЕЊА 77", strIznos_S, 0)
                        vlera_78_S += strIznos_S
                    End If
                Next
            End If
        Next

        'kraj malopredna sostojba

        If vlera_78_S > vlera_77_S Then
            ' The 790000 pair and the closing posting follow the same rules as in Klasa7_P_S. For
            ' example, vlera_77_S of 2000 and vlera_78_S of 1800 give D 200 and then P 200 on
            ' 790000, then D 200 on 801000 with "Z".
            kontrolokonto_S("790000")
            _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 8", 0, vlera_78_S - vlera_77_S)
        Else
            kontrolokonto_S("790000")
            _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 9", vlera_77_S - vlera_78_S, 0)
        End If

        If vlera_78_S > vlera_77_S Then
            kontrolokonto_S("790000")
            _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 10", vlera_78_S - vlera_77_S, 0)
        Else
            kontrolokonto_S("790000")
            _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 11", 0, vlera_77_S - vlera_78_S)
        End If


        If vlera_78_S > vlera_77_S Then
            kontrolokonto_S("800000")
            _Fin_stavki.Rows.Add(globDataDeri, "800000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 12", 0, vlera_78_S - vlera_77_S)
            Bilans_Dobivka_Zaguba = "D"
            ' vlera_801_S always gets the non-negative gap, whichever account took it, and
            ' vendotatimet_S reposts this amount.
            vlera_801_S = vlera_78_S - vlera_77_S
        Else
            kontrolokonto_S("801000")
            _Fin_stavki.Rows.Add(globDataDeri, "801000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 13", vlera_77_S - vlera_78_S, 0)
            Bilans_Dobivka_Zaguba = "Z"
            vlera_801_S = vlera_77_S - vlera_78_S
        End If

        ' The same three closing calls as in the other methods, run once all rows are added.
        Call Delete_NalogKnizh()
        Call INCIZO_nalog()
        Call MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

    End Sub

    ''' <summary>
    ''' Holds the gap between the 730–789 and 700–703 totals from the last run of Klasa7_S. It stays
    ''' 0 until that method has run, and Klasa7_P_S does not change it.
    ''' </summary>
    Private vlera_801_S As Double

    ''' <summary>
    ''' Carries the result booked by Klasa7_S over to 951000 or 961000. Under "D" it posts D on
    ''' 800000, offsetting the P posting that Klasa7_S made, and P on 951000. Under "Z" it posts P
    ''' on 801000 and D on 961000. Example: a vlera_801_S of 500 under "D" gives 800000 D 500 and
    ''' 951000 P 500.
    ''' </summary>
    Public Sub vendotatimet_S()
        Dim preneseni139_S As Double = MerVleren139_S()
        Dim preneseni801_S As Double = MerVleren810_S()

        ' A flag other than "D" or "Z" adds no rows here, but the three closing calls below still
        ' run.
        Select Case Bilans_Dobivka_Zaguba
            Case "D"
                kontrolokonto_S("800000")
                _Fin_stavki.Rows.Add(globDataDeri, "800000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 14", vlera_801_S, 0)
                kontrolokonto_S("951000")
                _Fin_stavki.Rows.Add(globDataDeri, "951000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 15", 0, vlera_801_S)

            Case "Z"
                kontrolokonto_S("801000")
                _Fin_stavki.Rows.Add(globDataDeri, "801000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 16", 0, vlera_801_S)
                kontrolokonto_S("961000")
                _Fin_stavki.Rows.Add(globDataDeri, "961000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 17", vlera_801_S, 0)
        End Select

        ' The same three closing calls run after the transfer rows.
        Call Delete_NalogKnizh()
        Call INCIZO_nalog()
        Call MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

    End Sub

#End Region

End Class
