' Generates the closing entries for account classes 4, 6 and 47. It reads balances from the
' zaklucen_list table and appends rows to the form's _Fin_stavki table, each dated
' Variables.globDataDeri with an account, a sub-analytic, a description and two amount columns.
' Klasa4_P_F drives the whole sequence: it closes class 4 (without 47) through 491000, 600000 and
' a 630 account, records the batch and rebuilds zaklucen_list, then closes the 630 balances into
' 700000, posts the 639 and 669 margin rows, and finally the 47 accounts. At each step
' My.Settings.Prg_Fin_Subanalitika selects between a single-account path (0) and a
' per-sub-analytic path (1). kontrolla_701_F and kontrolla_669_F choose the counter-accounts for
' the 669 margin rows.
Option Compare Text
Imports MySql.Data.MySqlClient

Partial Public Class Fin_Bilans_form
    Inherits Form

#Region "Deklarimet"

    ''' <summary>
    ''' Running total of the 630 balances (debit minus credit) built by klasa6_P_F. Klasa4_P_F posts
    ''' it to 700000 on the non-sub-analytic path, so it is only meaningful after klasa6_P_F has
    ''' run.
    ''' </summary>
    Private Vlera6P_700_F As Double
    ''' <summary>
    ''' Total of the class 47 balances posted at the end of Klasa4_P_F.
    ''' </summary>
    Private suma_47_F As Double
    ''' <summary>
    ''' Account and sub-analytic for the single 630 row on the sub-analytic path. Klasa4_P_F reads
    ''' them right after calling Lexo_Konton_630_dheSub_630.
    ''' </summary>
    Private _Prodh_Konto_630 As String
    Private _Prodh_KontoSub_630 As String

#End Region

#Region "ZAKLUCEN_LLOGARITE_KLASA_4"
    ''' <summary>
    ''' Runs the whole closing sequence in a fixed order. Class 4 rows are recorded with
    ''' INCIZO_nalog, and zaklucen_list is rebuilt before the class 6 step. That step queries the
    ''' 630 balances from the same table, so it must see the list as rebuilt after the class 4
    ''' entries.
    ''' </summary>
    Private Sub Klasa4_P_F()
        '.TRaksoi gjithe klasen 4 si nje llogari e vetme
        Dim dteDataFund, dteDataMatja, strKonto As String


        Dim temp As Integer
        temp = 0
        Dim cmd As MySqlCommand
        'ne teresi
        Dim txtTeresi As String
        Dim strSql As String
        Dim Vlera4 As Double
        txtTeresi = ""
        Vlera4 = 0

        ' KRIJIMI STAVKAVE PER KLASEN 4
        strSql = " SELECT " +
                    "zaklucen_list.Zakl_List_konto, " +
                    "zaklucen_list.Zakl_List_Konto_emri, " +
                    "zaklucen_list.Zakl_List_Saldo_Dolzi, " +
                    "zaklucen_list.Zakl_List_SubAnal " +
                "FROM " +
                    "zaklucen_list " +
                "WHERE " +
                    "zaklucen_list.Zakl_List_konto LIKE '4%' " +
                " AND " +
                    "zaklucen_list.Zakl_List_konto NOT LIKE '47%'"


        ' The filter LIKE '4%' AND NOT LIKE '47%' leaves out class 47, which is closed separately
        ' at the end of this method with its own total.
        Dim cn As New MySqlConnection(My.Settings.DBConnStr)
        Dim da As MySqlDataAdapter
        Dim dt As New DataTable


        cn.Open()
        cmd = New MySqlCommand
        dt.Clear()

        da = New MySqlDataAdapter(strSql, cn)
        da.Fill(dt)
        cn.Close()

        Dim Vlera6 As Double
        Dim j As Integer
        Dim gjendje6 As String
        Dim konto6 As String
        Dim dt6 As DataTable
        Dim Vlera6V As Double

        Dim konto9 As String
        Dim emerr9 As String
        Dim subbb As String
        Dim dt9 As DataTable

        Dim Vlera9K As Double
        Dim dt00 As DataTable

        Dim gjendje As String
        Dim rown, konton, analitika, sub_analitika, konto_magj, konto_km As String
        Dim emerr, emerr_m, emerr_km As String
        Dim Vlera, Vlera_m, Vlera_km As Double
        Dim i As Integer
        Dim x As Integer
        Dim max As Integer
        Dim gjendje4 As String
        Dim Vlera4P As Double
        Dim RowwDukNukMbetet8, analitika8, SubKonto8, sub_analitika8 As String
        Dim Vlera8 As Double
        Dim RowwDukNukMbetet7, analitika7, SubKonto7, sub_analitika7 As String
        Dim Vlera7 As Double
        Vlera4P = 0
        ' Each class 4 balance goes to the second amount column and is added to Vlera4. For
        ' example, balances 1,200 and 300 give two rows and Vlera4 = 1,500.
        If dt.Rows.Count > 0 Then
            For i = 0 To dt.Rows.Count - 1 ' PER KLASEN 4
                If IsDBNull(dt.Rows(i).Item(0)) Then
                    ' A null account is stored as the string "0" here, whereas the class 47 loop
                    ' below uses an empty string.
                    gjendje4 = 0
                Else
                    gjendje4 = dt.Rows(i).Item(0)
                End If
                'New sub
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    ' The sub-analytic column is carried only when sub-analytics are enabled;
                    ' otherwise every class 4 row gets an empty sub-analytic.
                    If IsDBNull(dt.Rows(i).Item(3)) Then
                        txtTeresi = ""
                    Else
                        txtTeresi = dt.Rows(i).Item(3)
                    End If
                Else
                    txtTeresi = ""
                End If


                If IsDBNull(dt.Rows(i).Item(2)) Then
                    ' A null balance counts as 0, so it still produces a row but adds nothing to
                    ' Vlera4.
                    Vlera4P = 0
                Else
                    Vlera4P = dt.Rows(i).Item(2)
                End If

                _Fin_stavki.Rows.Add(Variables.globDataDeri, gjendje4, txtTeresi, "", "ЗАКЛУЧНИ КНИЖЕЊА 4", 0, Vlera4P)
                Vlera4 = Vlera4 + Vlera4P


            Next
        End If


        txtTeresi = ""

        kontrolokonto_F("491000")
        ' 491000 and 600000 each get a row with Vlera4 in the first amount column and then an
        ' equal row in the second. With Vlera4 = 1,500, each account therefore nets to zero within
        ' this batch.
        _Fin_stavki.Rows.Add(Variables.globDataDeri, "491000", txtTeresi, "", "ЗАКЛУЧНИ КНИЖЕЊА S4", Vlera4, 0)

        temp = temp + 1

        kontrolokonto_F("600000")
        _Fin_stavki.Rows.Add(Variables.globDataDeri, "600000", txtTeresi, "", "ЗАКЛУЧНИ КНИЖЕЊА S4", Vlera4, 0)


        _Fin_stavki.Rows.Add(Variables.globDataDeri, "491000", txtTeresi, "", "ЗАКЛУЧНИ КНИЖЕЊА S4.2", 0, Vlera4)


        _Fin_stavki.Rows.Add(Variables.globDataDeri, "600000", txtTeresi, "", "ЗАКЛУЧНИ КНИЖЕЊА S4.2", 0, Vlera4)


        'Kontrojme kur Nuk kemi sub kontona
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            ' Non-sub-analytic path: the 630 account comes from kontrolla_630_F, which is
            ' evaluated twice. The full class 4 total goes to the first amount column and offsets
            ' the class 4 rows posted above.
            kontrolokonto_F(kontrolla_630_F())
            _Fin_stavki.Rows.Add(Variables.globDataDeri, kontrolla_630_F(), txtTeresi, "", "ЗАКЛУЧНИ КНИЖЕЊА 630", Vlera4, 0)
        Else
            ' Sub-analytic path: a single 630 row, using the account and sub-analytic held in
            ' _Prodh_Konto_630 and _Prodh_KontoSub_630.
            Lexo_Konton_630_dheSub_630()
            _Fin_stavki.Rows.Add(Variables.globDataDeri, _Prodh_Konto_630, _Prodh_KontoSub_630, "", "ЗАКЛУЧНИ КНИЖЕЊА 630", Vlera4, 0)
        End If


        ' The class 4 batch is recorded here. zaklucen_list is then rebuilt, so the 630 queries in
        ' the class 6 step run against the rebuilt list.
        INCIZO_nalog()

        '.Krijimi dhe lexim ne bilans te krijuara ne zaklucen_list
        MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()
        lexo_Zakluc_kniz_Mbush_DT_fin_stav()


        ' Class 6 close. Without sub-analytics, each 630 row is posted and 700000 gets one row
        ' with the summed balance from Vlera6P_700_F. With sub-analytics, klasa6_SUB_stavkit_F
        ' posts a 700000 row for each 630 row instead.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            '.KLASA 6
            klasa6_P_F()

            kontrolokonto_F("700000")
            _Fin_stavki.Rows.Add(Variables.globDataDeri, "700000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 700 saldo", Vlera6P_700_F, 0)
        Else
            klasa6_SUB_stavkit_F()
        End If

        If My.Settings.Prg_Fin_Subanalitika = 0 Then

            ' 639 margin, non-sub-analytic: only when Bilans_MarzaDok633 is nonzero. The account
            ' from kontrolla_639_f takes the amount in the first column, and 700000 takes the same
            ' amount in the second.
            If Variables.Bilans_MarzaDok633 <> 0 Then


                temp = temp + 1


                kontrolokonto_F(kontrolla_639_f())
                _Fin_stavki.Rows.Add(Variables.globDataDeri, kontrolla_639_f(), "", "", "ЗАКЛУЧНИ КНИЖЕЊА Marza", Variables.Bilans_MarzaDok633, 0)


                _Fin_stavki.Rows.Add(Variables.globDataDeri, "700000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 700.1", 0, Variables.Bilans_MarzaDok633)
            End If

        Else

            ' Sub-analytic path: one pair of rows per bilans_marza record whose
            ' BilansMarza_9_Analitika starts with 639. Each pair uses that account with
            ' BilansMarza_9_Sub and the BilansMarza_Za_Dok amount. A null amount becomes 0, and
            ' nothing is added when no record matches.
            strSql = "SELECT BilansMarza_6_Analitika, BilansMarza_6_Sub, BilansMarza_9_Analitika, " +
                       "BilansMarza_9_Sub, BilansMarza_Za_Dok " +
                       "FROM bilans_marza WHERE BilansMarza_9_Analitika like '639%'"
            cn.Open()
            dt.Clear()
            Dim dwVlera5 As New DataTable
            da = New MySqlDataAdapter(strSql, cn)
            da.Fill(dwVlera5)
            cn.Close()
            If dwVlera5.Rows.Count > 0 Then

                For j = 0 To dwVlera5.Rows.Count - 1



                    RowwDukNukMbetet8 = Funkcionet_Perbashketa.NotNull(dwVlera5.Rows(j).Item(0), "")
                    analitika8 = Funkcionet_Perbashketa.NotNull(dwVlera5.Rows(j).Item(1), "")
                    SubKonto8 = Funkcionet_Perbashketa.NotNull(dwVlera5.Rows(j).Item(2), "")
                    sub_analitika8 = Funkcionet_Perbashketa.NotNull(dwVlera5.Rows(j).Item(3), "")
                    Vlera8 = Funkcionet_Perbashketa.NotNull(dwVlera5.Rows(j).Item(4), 0)

                    _Fin_stavki.Rows.Add(Variables.globDataDeri, SubKonto8, sub_analitika8, "", "ЗАКЛУЧНИ КНИЖЕЊА ma639 ", Vlera8, 0)

                    _Fin_stavki.Rows.Add(Variables.globDataDeri, "700000", sub_analitika8, "", "ЗАКЛУЧНИ КНИЖЕЊА ma7 39 ", 0, Vlera8)


                Next

            End If

        End If


        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            ' 669 margin, non-sub-analytic: the sum of Bilans_MarzaDok660 and Bilans_MarzaDok663
            ' goes to the 669 account with the largest credit balance, and in the second column to
            ' the 701 account with the largest debit balance. For example, 400 + 100 gives 500 on
            ' each side, and a zero sum posts nothing.
            If Variables.Bilans_MarzaDok660 + Variables.Bilans_MarzaDok663 <> 0 Then

                kontrolokonto_F(kontrolla_669_F())
                _Fin_stavki.Rows.Add(Variables.globDataDeri, kontrolla_669_F(), "", "", "ЗАКЛУЧНИ КНИЖЕЊА 700.1", Variables.Bilans_MarzaDok660 + Variables.Bilans_MarzaDok663, 0)



                kontrolokonto_F(kontrolla_701_F())
                _Fin_stavki.Rows.Add(Variables.globDataDeri, kontrolla_701_F(), "", "", "ЗАКЛУЧНИ КНИЖЕЊА 700.1", 0, Variables.Bilans_MarzaDok660 + Variables.Bilans_MarzaDok663)
            End If
        Else
            'select per vleren nga bilans_marza gjejme kontrollas si dhe saldon perkatese per 669



            strSql = "SELECT BilansMarza_6_Analitika, BilansMarza_6_Sub, BilansMarza_9_Analitika, " +
                       "BilansMarza_9_Sub, BilansMarza_Za_Dok " +
                       "FROM bilans_marza WHERE BilansMarza_9_Analitika like '669%' ; "
            ' Mirrors the 639 case for records whose BilansMarza_9_Analitika starts with 669. The
            ' counter-row goes to the account from kontrolla_701_F, queried again for every
            ' record, with the record's sub-analytic, rather than to 700000.
            cn.Open()
            dt.Clear()
            Dim dwVlera6 As New DataTable
            da = New MySqlDataAdapter(strSql, cn)
            da.Fill(dwVlera6)
            cn.Close()
            If dwVlera6.Rows.Count > 0 Then

                For j = 0 To dwVlera6.Rows.Count - 1


                    RowwDukNukMbetet7 = Funkcionet_Perbashketa.NotNull(dwVlera6.Rows(j).Item(0), "")
                    analitika7 = Funkcionet_Perbashketa.NotNull(dwVlera6.Rows(j).Item(1), "")
                    SubKonto7 = Funkcionet_Perbashketa.NotNull(dwVlera6.Rows(j).Item(2), "")
                    sub_analitika7 = Funkcionet_Perbashketa.NotNull(dwVlera6.Rows(j).Item(3), "")
                    Vlera7 = Funkcionet_Perbashketa.NotNull(dwVlera6.Rows(j).Item(4), 0)


                    _Fin_stavki.Rows.Add(Variables.globDataDeri, SubKonto7, sub_analitika7, "", "ЗАКЛУЧНИ КНИЖЕЊА ma6 ", Vlera7, 0)

                    _Fin_stavki.Rows.Add(Variables.globDataDeri, kontrolla_701_F(), sub_analitika7, "", "ЗАКЛУЧНИ КНИЖЕЊА ma7 ", 0, Vlera7)


                Next

            End If

        End If

        ' STAVKAT E KLASES 47

        Dim Vlera47 As Double = 0
        ' Class 47 balances are closed last. Each goes to the second amount column and is totalled
        ' here, and the total ends up in suma_47_F.
        Dim Vlera47_Tot As Double = 0


        strSql = " SELECT " +
            "zaklucen_list.Zakl_List_konto, " +
            "zaklucen_list.Zakl_List_Konto_emri, " +
            "zaklucen_list.Zakl_List_Saldo_Dolzi, " +
            "zaklucen_list.Zakl_List_SubAnal " +
        "FROM " +
            "zaklucen_list " +
        "WHERE " +
            "zaklucen_list.Zakl_List_konto LIKE '47%' " +
            ""


        ' A separate connection is used for the 47 query; it is opened and closed around the
        ' single Fill.
        Dim cn7 As New MySqlConnection(My.Settings.DBConnStr)
        Dim da7 As MySqlDataAdapter
        Dim dt7, dt01 As New DataTable


        cn7.Open()
        Dim cmd7 As New MySqlCommand
        dt7.Clear()

        da7 = New MySqlDataAdapter(strSql, cn7)
        da7.Fill(dt7)
        cn7.Close()


        Dim j7 As Integer
        If dt7.Rows.Count > 0 Then
            For j7 = 0 To dt7.Rows.Count - 1

                If IsDBNull(dt7.Rows(j7).Item(0)) Then
                    ' A null account becomes an empty string for class 47 rows.
                    gjendje = ""
                Else
                    gjendje = dt7.Rows(j7).Item(0)
                End If

                'New sub
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    If IsDBNull(dt7.Rows(j7).Item(3)) Then
                        txtTeresi = ""
                    Else
                        txtTeresi = dt7.Rows(j7).Item(3)
                    End If
                Else
                    txtTeresi = ""
                End If


                If IsDBNull(dt7.Rows(j7).Item(2)) Then
                    Vlera47 = 0

                Else
                    Vlera47 = dt7.Rows(j7).Item(2)
                End If

                _Fin_stavki.Rows.Add(Variables.globDataDeri, gjendje, txtTeresi, "", "ЗАКЛУЧНИ КНИЖЕЊА 47", 0, Vlera47)

                Vlera47_Tot = Vlera47_Tot + Vlera47


            Next
        End If

        ' Delete_NalogKnizh runs before the second INCIZO_nalog, and zaklucen_list is rebuilt once
        ' more after all closing rows have been added.
        suma_47_F = Vlera47_Tot
        Delete_NalogKnizh()
        INCIZO_nalog()

        '.krijojme Llogaritjen e zakluces
        MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()


    End Sub
    'NE teresi
    Function kontrolla_701_F() As String

        ' Returns the 701 account with the largest Zakl_List_Saldo_Dolzi. It returns an empty
        ' string when no 701 account exists or that largest balance is zero. For example, 701100
        ' at 500 and 701200 at 0 gives 701100. Only the first row of the descending order is
        ' examined.
        Dim strSql As String
        Dim da11, da1, da10 As MySqlDataAdapter
        Dim cn11, cn1, cn10 As MySqlConnection
        Dim ds11 As DataSet
        Dim cmd As MySqlCommand
        Dim j10, j11 As Integer
        Dim KontoBilans, Gjendje, KontoBilans2, KontoBilans4, Sub_Analitika As String
        Dim Emri, AnalitikaKonto, SubAnalitika, SubKonto1, SubKonto2 As String
        Dim rows As DataRow
        Dim Vlera, VleraSub4, VleraSub3 As Double
        j10 = 0
        j11 = 0
        kontrolla_701_F = ""


        'ne teresi

        strSql = " SELECT " +
              "zaklucen_list.Zakl_List_konto, " +
              "zaklucen_list.Zakl_List_Saldo_Dolzi, " +
              "zaklucen_list.Zakl_List_Saldo_Pob  " +
          "FROM " +
              "zaklucen_list  " +
          "WHERE " +
              "zaklucen_list.Zakl_List_konto LIKE '701%' ORDER BY zaklucen_list.Zakl_List_Saldo_Dolzi DESC;"

        cn10 = New MySqlConnection(My.Settings.DBConnStr)
        ds11 = New DataSet


        cn10.Open()
        cmd = New MySqlCommand

        ds11.Clear()

        da10 = New MySqlDataAdapter(strSql, cn10)
        da10.Fill(ds11, "fin_bilans")
        cn10.Close()
        j10 = ds11.Tables(0).Rows.Count

        If j10 > 0 Then

            ' Rows are sorted by this balance descending, so a zero in the first row means no 701
            ' account has a positive debit balance, and the result stays empty.
            If ds11.Tables(0).Rows(0).Item(1) <> 0 Then

                If IsDBNull(ds11.Tables(0).Rows(0).Item(0)) = True Then
                    kontrolla_701_F = ""
                Else
                    kontrolla_701_F = ds11.Tables(0).Rows(0).Item(0)
                End If
            End If



        End If


    End Function
    ''' <summary>
    ''' Returns the 669 account with the largest Zakl_List_Saldo_Pob. It returns an empty string
    ''' when no 669 account exists, the top credit balance is zero, or that row's account is null.
    ''' For example, 669000 at 300 and 669100 at 50 gives 669000.
    ''' </summary>
    Function kontrolla_669_F() As String

        Dim strSql As String
        Dim da11, da1, da10 As MySqlDataAdapter
        Dim cn11, cn1, cn10 As MySqlConnection
        Dim ds11 As DataSet
        Dim cmd As MySqlCommand
        Dim j10, j11 As Integer
        Dim KontoBilans, Gjendje, KontoBilans2, KontoBilans4, Sub_Analitika As String
        Dim Emri, AnalitikaKonto, SubAnalitika, SubKonto1, SubKonto2 As String
        Dim rows As DataRow
        Dim Vlera, VleraSub4, VleraSub3 As Double
        j10 = 0
        j11 = 0
        kontrolla_669_F = ""


        'ne teresi

        strSql = " SELECT " +
              "zaklucen_list.Zakl_List_konto, " +
              "zaklucen_list.Zakl_List_Saldo_Dolzi, " +
              "zaklucen_list.Zakl_List_Saldo_Pob  " +
          "FROM " +
              "zaklucen_list  " +
          "WHERE " +
              "zaklucen_list.Zakl_List_konto LIKE '669%' ORDER BY zaklucen_list.Zakl_List_Saldo_Pob DESC;"

        cn10 = New MySqlConnection(My.Settings.DBConnStr)
        ds11 = New DataSet


        cn10.Open()
        cmd = New MySqlCommand

        ds11.Clear()

        da10 = New MySqlDataAdapter(strSql, cn10)
        da10.Fill(ds11, "fin_bilans")
        cn10.Close()
        j10 = ds11.Tables(0).Rows.Count


        If j10 > 0 Then

            ' Unlike kontrolla_701_F, this tests the credit column (item 2), matching the ORDER BY
            ' of this query.
            If ds11.Tables(0).Rows(0).Item(2) <> 0 Then

                If IsDBNull(ds11.Tables(0).Rows(0).Item(0)) = True Then
                    Exit Function
                Else
                    kontrolla_669_F = ds11.Tables(0).Rows(0).Item(0)
                End If
            End If


        End If


    End Function
    ''' <summary>
    ''' Posts every 630 balance, debit minus credit, to the second amount column and adds the same
    ''' figure to Vlera6P_700_F. For example, debit 900 and credit 200 gives 700. The total is reset
    ''' to 0 first, so a repeat call starts over, and it stays 0 when no 630 account exists.
    ''' </summary>
    Sub klasa6_P_F()

        Dim gjendje6 As String
        Dim konto6 As String
        Dim j As Integer

        gjendje6 = " SELECT " +
                        "zaklucen_list.Zakl_List_konto, " +
                        "zaklucen_list.Zakl_List_Konto_emri, " +
                        "zaklucen_list.Zakl_List_Saldo_Dolzi, " +
                        "zaklucen_list.Zakl_List_Saldo_Pob,  " +
                        "Zakl_List_SubAnal  " +
                    "FROM " +
                        "zaklucen_list " +
                    "WHERE " +
                        "zaklucen_list.Zakl_List_konto LIKE '630%' "


        Dim cn1 As New MySqlConnection(My.Settings.DBConnStr)
        Dim da1 As MySqlDataAdapter
        Dim dt1 As New DataTable
        cn1.Open()
        Dim cmd As New MySqlCommand
        dt1.Clear()

        da1 = New MySqlDataAdapter(gjendje6, cn1)
        da1.Fill(dt1)
        cn1.Close()
        Vlera6P_700_F = 0
        If dt1.Rows.Count > 0 Then
            For j = 0 To dt1.Rows.Count - 1



                ' Column indices follow this SELECT: 0 is the account, 4 the sub-analytic, 2 the
                ' debit and 3 the credit.
                _Fin_stavki.Rows.Add(Variables.globDataDeri, Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(0), ""), Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(4), ""), "", "ЗАКЛУЧНИ КНИЖЕЊА 630", 0, Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(2), 0) - Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(3), 0))

                Vlera6P_700_F = Vlera6P_700_F + Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(2), 0) - Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(3), 0)


            Next

        End If
    End Sub
    ''' <summary>
    ''' Sub-analytic variant of klasa6_P_F. For each 630 row it posts debit minus credit to the 630
    ''' account in the second amount column and the same figure to 700000 in the first, both under
    ''' the row's sub-analytic. This gives 700000 one row per 630 row instead of a single total.
    ''' </summary>
    Sub klasa6_SUB_stavkit_F()

        Dim gjendje6 As String
        Dim konto6 As String
        Dim j As Integer


        gjendje6 = " SELECT " +
                            "Zakl_List_konto," +
                        "Zakl_List_SubAnal ," +
                        "Zakl_List_Konto_emri, " +
                        "Zakl_List_Saldo_Dolzi, " +
                        "Zakl_List_Saldo_Pob  " +
                    "FROM " +
                        "zaklucen_list " +
                    "WHERE " +
                        "zaklucen_list.Zakl_List_konto LIKE '630%' "


        Dim cn1 As New MySqlConnection(My.Settings.DBConnStr)


        Dim da1 As MySqlDataAdapter
        Dim dt1 As New DataTable
        cn1.Open()
        Dim cmd As New MySqlCommand
        dt1.Clear()

        da1 = New MySqlDataAdapter(gjendje6, cn1)
        da1.Fill(dt1)
        cn1.Close()


        If dt1.Rows.Count > 0 Then
            For j = 0 To dt1.Rows.Count - 1


                ' This SELECT lists the sub-analytic second, so the indices differ from
                ' klasa6_P_F: 1 is the sub-analytic, 3 the debit and 4 the credit.
                _Fin_stavki.Rows.Add(Variables.globDataDeri, Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(0), ""), Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(1), ""), "", "ЗАКЛУЧНИ КНИЖЕЊА 630", 0, Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(3), 0) - Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(4), 0))
                _Fin_stavki.Rows.Add(Variables.globDataDeri, "700000", Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(1), ""), "", "ЗАКЛУЧНИ КНИЖЕЊА 700 saldo", Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(3), 0) - Funkcionet_Perbashketa.NotNull(dt1.Rows(j).Item(4), 0), 0)



            Next

        End If


    End Sub

#End Region


End Class
