' Builds a closing trial balance for the range globDataPrej to globDataDeri, first in memory and
' then in the zaklucen_list table. FIN_krijo_zaklucen_list runs fixed steps over the shared table
' _fin_zak_List. meri_kontot adds one row per account, or per account and sub-account pair when
' My.Settings.Prg_Fin_Subanalitika is not 0. meri_poc_saldo writes opening sums from
' fin_stav_presaldo and meri_tek_saldo writes period sums from fin_stav into those rows, Vkup_DP
' adds them into totals, and Vup_saldo turns the totals into a one-sided balance. A failed query
' shows its error and sets _fin_zak_Gabim, which stops the stored table from being replaced.
Option Compare Text

Imports MySql.Data.MySqlClient

Module MOD_Krijo_zaklucen_List
    ''' <summary>
    ''' Working table shared by every step; its columns are those of Krijo_Zaklucen_DT, and all
    ''' steps reach them by index.
    ''' </summary>
    Dim _fin_zak_List As DataTable
    ''' <summary>
    ''' Set by the three query steps when their query fails; reset at the start of each run and
    ''' checked before the stored table is replaced.
    ''' </summary>
    Dim _fin_zak_Gabim As Boolean

    Sub FIN_krijo_zaklucen_list()

        ' A new table is built on each call, so rows never carry over from an earlier run.
        _fin_zak_List = Krijo_Zaklucen_DT()

        _fin_zak_List.Rows.Clear()
        ' Reset so that a failure in an earlier run does not stop this run from being written.
        _fin_zak_Gabim = False

        ' Must run first: the later steps only fill rows that already exist, matching them by
        ' account (column 3) and sub-account (column 4).
        meri_kontot() 'GRUPO KONTET NGA TABELAT FIN_STAV DHE KONPLAN_ANAL

        meri_poc_saldo() 'MERI VLERAT - POC SALDO

        meri_tek_saldo() 'MERI VLERAT - TEK SALDO

        ' Totals need both sum steps to have run, and Vup_saldo reads the totals, so these two
        ' keep this order.
        Vkup_DP() ' VKUP D DHE P

        Vup_saldo() 'LLOGARIS SALDO D ME P

        ' The table is emptied before inserting, so zaklucen_list holds only the rows of the
        ' latest run.
        ' When a query above or the emptying fails, nothing is written, so the stored rows stay
        ' as they were and are not doubled.
        If Not _fin_zak_Gabim AndAlso fshi_db() Then incizo_db() 'FSHI DB, INCIZO NE DB

        ' Handed on even when _fin_zak_Gabim is set, so callers get whatever rows were built in
        ' this run.
        Variables._Fin_Zak_List_final = _fin_zak_List


    End Sub

    Sub meri_kontot()
        Dim q As String

        ' With sub-analytics off, each account appears once with an empty sub-account and the name
        ' from Anal_emri; the join to konplan_anal keeps only accounts that have a konplan_anal
        ' row.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then

            q = " SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID, '' , anal_emri " _
            & " from  " _
            & "(SELECT  Fin_Stav_PocSaldo_KonPlan_Anal_ID FROM  fin_stav_presaldo " _
            & "WHERE DATE(Fin_Stav_PocSaldo_Datum_evid) BETWEEN @DataPrej AND @DataDeri " _
            & " UNION all " _
            & " SELECT  Fin_Stav_KonPlan_Anal_ID " _
            & " FROM fin_stav " _
            & "Where DATE(Fin_Stav_Datum_evid) BETWEEN @DataPrej AND @DataDeri ) as uniontbl , " _
            & " konplan_anal  " _
            & " WHERE Fin_Stav_PocSaldo_KonPlan_Anal_ID = konplan_anal.Anal_konto  " _
            & " GROUP BY Fin_Stav_PocSaldo_KonPlan_Anal_ID"
        Else

            ' With sub-analytics on, rows are account and sub-account pairs from both tables. A
            ' NULL or empty sub-account becomes '' and takes its name from konplan_anal; otherwise
            ' the name comes from the klient row whose Klient_Konto_Sub matches. The outer GROUP
            ' BY merges a pair found in both tables into one row.
            q = " SELECT  Kontoja, " _
           & "SubKontoja, " _
           & " Emri  " _
           & "FROM ( " _
           & " SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID as Kontoja," _
           & " IF (ISNULL(Fin_Stav_PocSaldo_SubAnal) OR Fin_Stav_PocSaldo_SubAnal = '', " _
           & " '' , " _
           & "Fin_Stav_PocSaldo_SubAnal) as SubKontoja, " _
           & "  IF (ISNULL(Fin_Stav_PocSaldo_SubAnal) OR Fin_Stav_PocSaldo_SubAnal = '',(select konplan_anal.Anal_Emri from konplan_anal where konplan_anal.Anal_konto = Fin_Stav_PocSaldo_KonPlan_Anal_ID)," _
           & "(select klient.Klient_Emri from klient where klient.Klient_Konto_Sub = Fin_Stav_PocSaldo_SubAnal))  as Emri " _
           & " FROM fin_stav_presaldo " _
           & " WHERE DATE(Fin_Stav_PocSaldo_Datum_evid) BETWEEN @DataPrej AND @DataDeri " _
           & " GROUP BY Fin_Stav_PocSaldo_KonPlan_Anal_ID, Fin_Stav_PocSaldo_SubAnal " _
           & " UNION all " _
           & " SELECT Fin_Stav_KonPlan_Anal_ID as Kontoja, " _
           & "IF (ISNULL(Fin_Stav_SubAnal) OR Fin_Stav_SubAnal = '', " _
           & " '' , " _
           & "Fin_Stav_SubAnal) as SubKontoja, " _
           & " IF (ISNULL(Fin_Stav_SubAnal) OR Fin_Stav_SubAnal = '',(select konplan_anal.Anal_Emri from konplan_anal where konplan_anal.Anal_konto = Fin_Stav_KonPlan_Anal_ID)," _
           & "(select klient.Klient_Emri from klient where klient.Klient_Konto_Sub = Fin_Stav_SubAnal)) as Emri " _
           & "  FROM fin_stav " _
           & "  WHERE DATE(Fin_Stav_Datum_evid) BETWEEN @DataPrej AND @DataDeri " _
           & " GROUP BY Fin_Stav_KonPlan_Anal_ID, Fin_Stav_SubAnal " _
           & " ) xx  " _
           & "GROUP BY xx.Kontoja asc , xx.SubKontoja " _
           & " ORDER BY xx.Kontoja asc , xx.SubKontoja ASC "


        End If

        Try
            Dim cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter
            Dim i As Integer

            cn.Open()


            Dim cmd As New MySqlCommand()

            dt.Clear()

            da = New MySqlDataAdapter(q, cn)
            ' Dates go in as yyyy-MM-dd text and are compared with DATE(...) BETWEEN, so both end
            ' days are included.
            da.SelectCommand.Parameters.AddWithValue("@DataPrej", Format(globDataPrej, "yyyy-MM-dd"))
            da.SelectCommand.Parameters.AddWithValue("@DataDeri", Format(globDataDeri, "yyyy-MM-dd"))
            ' The connection is closed even when Fill throws; the exception still reaches the
            ' outer Catch, which sets the error flag.
            Try
            da.Fill(dt)
            Finally
            cn.Close()
            End Try

            If dt.Rows.Count > 0 Then

                For i = 0 To dt.Rows.Count - 1
                    Try

                        Dim newrow As DataRow = _fin_zak_List.NewRow

                        ' Class, group and synthetic levels are the first 1, 2 and 3 characters of
                        ' the account: 401234 gives 4, 40 and 401. An account shorter than three
                        ' characters, or one whose first character is not a digit for the Integer
                        ' Klasa column, throws here; the inner Catch shows it and that account is
                        ' left out without setting _fin_zak_Gabim.
                        newrow.Item(0) = dt.Rows.Item(i).Item(0).ToString.Substring(0, 1)
                        newrow.Item(1) = dt.Rows.Item(i).Item(0).ToString.Substring(0, 2)
                        newrow.Item(2) = dt.Rows.Item(i).Item(0).ToString.Substring(0, 3)
                        newrow.Item(3) = dt.Rows.Item(i).Item(0)
                        newrow.Item(4) = NotNull(dt.Rows.Item(i).Item(1), "")
                        newrow.Item(5) = dt.Rows.Item(i).Item(2)
                        ' Amounts start at zero, so an account with no sums in one table still
                        ' adds up in Vkup_DP and Vup_saldo.
                        newrow.Item(6) = 0
                        newrow.Item(7) = 0
                        newrow.Item(8) = 0
                        newrow.Item(9) = 0
                        newrow.Item(10) = 0
                        newrow.Item(11) = 0
                        newrow.Item(12) = 0
                        newrow.Item(13) = 0


                        _fin_zak_List.Rows.Add(newrow)

                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try
                Next

            End If

        Catch ex As Exception
            ' Errors are shown, and FIN_krijo_zaklucen_list then leaves the stored zaklucen_list
            ' as it is.
            MsgBox(ex.ToString)
            _fin_zak_Gabim = True

        End Try

    End Sub

    Sub meri_poc_saldo()

        Dim q As String


        If My.Settings.Prg_Fin_Subanalitika = 0 Then

            ' Opening debit and credit are summed per account over the range.
            q = " SELECT fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID, " _
                 & "Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi), " _
                 & "Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva), " _
                 & "fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid " _
                 & " FROM fin_stav_presaldo WHERE DATE(fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid) BETWEEN @DataPrej AND @DataDeri " _
                 & " GROUP BY fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID "
        Else

            ' Keys join the account to the sub-account, with '999999' in place of a missing one:
            ' account 2200 gives 2200999999 without a sub-account and 2200105 with sub-account
            ' 105. The loop below builds the same key from each list row.
            q = " SELECT  CONCAT(Fin_Stav_PocSaldo_KonPlan_Anal_ID,if((Fin_Stav_PocSaldo_SubAnal is NULL OR " _
                & "Fin_Stav_PocSaldo_SubAnal = '' ), '999999',Fin_Stav_PocSaldo_SubAnal)) as kontokomplet," _
                & " Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi), " _
                & "Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva) " _
                & " FROM fin_stav_presaldo " _
                & "WHERE DATE(Fin_Stav_PocSaldo_Datum_evid) BETWEEN @DataPrej AND @DataDeri " _
                & " GROUP BY kontokomplet ; "


        End If



        Try
            Dim cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter
            Dim i As Integer, j As Integer
            Dim kontokomplet As String, kontoname As String

            cn.Open()

            Dim cmd As New MySqlCommand()
            dt.Clear()

            da = New MySqlDataAdapter(q, cn)
            da.SelectCommand.Parameters.AddWithValue("@DataPrej", Format(globDataPrej, "yyyy-MM-dd"))
            da.SelectCommand.Parameters.AddWithValue("@DataDeri", Format(globDataDeri, "yyyy-MM-dd"))
            Try
            da.Fill(dt)
            Finally
            cn.Close()
            End Try

            Dim lastrow As Integer
            ' Only the rows added by meri_kontot are walked.
            lastrow = _fin_zak_List.Rows.Count

            If My.Settings.Prg_Fin_Subanalitika = 0 Then

                ' Each list row is checked against every sum row; a row with no match keeps the
                ' zero from meri_kontot, and since the query groups by account, at most one row
                ' matches.
                For i = 0 To lastrow - 1
                    kontokomplet = _fin_zak_List.Rows.Item(i).Item(3)


                    For j = 0 To dt.Rows.Count - 1

                        ' Option Compare Text makes this string match ignore case.
                        If kontokomplet = dt.Rows.Item(j).Item(0) Then
                            _fin_zak_List.Rows.Item(i).Item(6) = NotNull(dt.Rows.Item(j).Item(1), 0)
                            _fin_zak_List.Rows.Item(i).Item(7) = NotNull(dt.Rows.Item(j).Item(2), 0)
                        End If
                    Next
                Next

            Else

                For i = 0 To lastrow - 1
                    kontokomplet = NotNull(_fin_zak_List.Rows.Item(i).Item(3), "")


                    ' Repeats the '999999' substitution from the query so both keys have the same
                    ' form.
                    If NotNull(_fin_zak_List.Rows.Item(i).Item(4), "") = "" Then
                        kontoname = "999999"
                    Else
                        kontoname = _fin_zak_List.Rows.Item(i).Item(4)
                    End If

                    Dim tekst As Object = kontokomplet + kontoname

                    For j = 0 To dt.Rows.Count - 1

                        If dt.Rows.Item(j).Item(0) = tekst Then


                            _fin_zak_List.Rows.Item(i).Item(6) = NotNull(dt.Rows.Item(j).Item(1), 0)
                            _fin_zak_List.Rows.Item(i).Item(7) = NotNull(dt.Rows.Item(j).Item(2), 0)
                        End If
                    Next
                Next

            End If


        Catch ex As Exception
            ' Setting the flag keeps the stored zaklucen_list as it was, since this run's rows
            ' would lack their opening sums.
            MsgBox(ex.ToString)
            _fin_zak_Gabim = True

        End Try

    End Sub
    Sub meri_tek_saldo()

        Dim q As String

        If My.Settings.Prg_Fin_Subanalitika = 0 Then


            ' Period debit and credit from fin_stav, grouped the same way as the opening query, so
            ' the matching loops below work alike.
            q = " SELECT fin_stav.Fin_Stav_KonPlan_Anal_ID, " _
            & "Sum(fin_stav.Fin_Stav_Dolzi), " _
            & "Sum(fin_stav.Fin_Stav_Pobaruva) " _
            & "FROM fin_stav WHERE DATE(fin_stav.Fin_Stav_Datum_evid) BETWEEN @DataPrej AND @DataDeri " _
            & "GROUP BY fin_stav.Fin_Stav_KonPlan_Anal_ID "


        Else

            ' Same key rule as meri_poc_saldo, with '999999' for a missing sub-account, so one key
            ' form serves both matching steps.
            q = " SELECT CONCAT(fin_stav.Fin_Stav_KonPlan_Anal_ID,if(((fin_stav.Fin_Stav_SubAnal is NULL OR " _
                & "fin_stav.Fin_Stav_SubAnal = '') ), '999999',fin_stav.Fin_Stav_SubAnal)) as kontokomplet, " _
                & "Sum(fin_stav.Fin_Stav_Dolzi), " _
                & "Sum(fin_stav.Fin_Stav_Pobaruva) " _
                & "FROM fin_stav  " _
                & "WHERE DATE(fin_stav.Fin_Stav_Datum_evid) BETWEEN @DataPrej AND @DataDeri " _
                & "GROUP BY kontokomplet "

        End If

        Try
            Dim cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter
            Dim kontokomplet As String, kontoname As String
            Dim i As Integer, j As Integer

            cn.Open()

            Dim cmd As New MySqlCommand()
            dt.Clear()

            da = New MySqlDataAdapter(q, cn)
            da.SelectCommand.Parameters.AddWithValue("@DataPrej", Format(globDataPrej, "yyyy-MM-dd"))
            da.SelectCommand.Parameters.AddWithValue("@DataDeri", Format(globDataDeri, "yyyy-MM-dd"))
            Try
            da.Fill(dt)
            Finally
            cn.Close()
            End Try

            Dim lastrow As Integer
            lastrow = _fin_zak_List.Rows.Count

            If My.Settings.Prg_Fin_Subanalitika = 0 Then

                For i = 0 To lastrow - 1

                    kontokomplet = _fin_zak_List.Rows.Item(i).Item(3)



                    For j = 0 To dt.Rows.Count - 1

                        If kontokomplet = dt.Rows.Item(j).Item(0) Then

                            ' Sums are copied without a zero fallback, so a NULL sum is stored as
                            ' DBNull; Vkup_DP reads it through NotNull with 0 and incizo_db sends
                            ' it as 0.
                            _fin_zak_List.Rows.Item(i).Item(8) = dt.Rows.Item(j).Item(1)
                            _fin_zak_List.Rows.Item(i).Item(9) = dt.Rows.Item(j).Item(2)

                        End If
                    Next

                Next

            Else

                For i = 0 To lastrow - 1

                    kontokomplet = NotNull(_fin_zak_List.Rows.Item(i).Item(3), "")

                    If NotNull(_fin_zak_List.Rows.Item(i).Item(4), "") = "" Then
                        kontoname = "999999"
                    Else
                        kontoname = _fin_zak_List.Rows.Item(i).Item(4)
                    End If

                    Dim tekst As Object = kontokomplet + kontoname

                    For j = 0 To dt.Rows.Count - 1

                        If dt.Rows.Item(j).Item(0) = tekst Then

                            _fin_zak_List.Rows.Item(i).Item(8) = dt.Rows.Item(j).Item(1)
                            _fin_zak_List.Rows.Item(i).Item(9) = dt.Rows.Item(j).Item(2)

                        End If
                    Next

                Next


            End If


        Catch ex As Exception
            MsgBox(ex.ToString)
            _fin_zak_Gabim = True
        End Try

    End Sub
    Sub Vkup_DP()

        Dim td, ts As Double

        ' Total debit is opening debit plus period debit, and total credit is built the same way:
        ' an opening debit of 100 and a period debit of 50 give 150.
        For i = 0 To _fin_zak_List.Rows.Count - 1

            td = (NotNull(_fin_zak_List.Rows.Item(i).Item(6), 0) + NotNull(_fin_zak_List.Rows.Item(i).Item(8), 0))

            _fin_zak_List.Rows.Item(i).Item(10) = td

            ts = (NotNull(_fin_zak_List.Rows.Item(i).Item(7), 0) + NotNull(_fin_zak_List.Rows.Item(i).Item(9), 0))

            _fin_zak_List.Rows.Item(i).Item(11) = ts

        Next

    End Sub
    Sub Vup_saldo()

        For i = 0 To _fin_zak_List.Rows.Count - 1

            ' Only the larger side gets the difference: debit 150 against credit 90 gives
            ' SaldoDolzi 60 and leaves SaldoPob at 0. When both sides are equal, neither column is
            ' written and both stay at the 0 set by meri_kontot.
            If (NotNull(_fin_zak_List.Rows.Item(i).Item(10), 0) - NotNull(_fin_zak_List.Rows.Item(i).Item(11), 0)) > 0 Then

                _fin_zak_List.Rows.Item(i).Item(12) = (NotNull(_fin_zak_List.Rows.Item(i).Item(10), 0) - NotNull(_fin_zak_List.Rows.Item(i).Item(11), 0))

            ElseIf (NotNull(_fin_zak_List.Rows.Item(i).Item(11), 0) - NotNull(_fin_zak_List.Rows.Item(i).Item(10), 0)) > 0 Then

                _fin_zak_List.Rows.Item(i).Item(13) = (NotNull(_fin_zak_List.Rows.Item(i).Item(11), 0) - NotNull(_fin_zak_List.Rows.Item(i).Item(10), 0))

            End If

        Next

    End Sub

    ''' <summary>
    ''' Every other method uses these column positions by index, so adding or reordering a column
    ''' means changing those indexes too. Klasa is Integer, so the one-character string set in
    ''' meri_kontot is converted when it is stored.
    ''' </summary>
    Function Krijo_Zaklucen_DT() As DataTable
        Dim table As New DataTable

        table.Columns.Add("Klasa", GetType(Integer)) ' 0
        table.Columns.Add("Grupa", GetType(String))  ' 1
        table.Columns.Add("Sintetika", GetType(String)) ' 2
        table.Columns.Add("Analitika", GetType(String))   ' 3
        table.Columns.Add("SubAnalitika", GetType(String))    ' 4
        table.Columns.Add("Naziv", GetType(String))    ' 5
        table.Columns.Add("PocDolzi", GetType(Double))   ' 6
        table.Columns.Add("PocPob", GetType(Double))     ' 7
        table.Columns.Add("TekDolzi", GetType(Double))   ' 8
        table.Columns.Add("TekPob", GetType(Double))     ' 9
        table.Columns.Add("VkupDolzi", GetType(Double))   ' 10
        table.Columns.Add("VkupPob", GetType(Double))     ' 11
        table.Columns.Add("SaldoDolzi", GetType(Double))   ' 12
        table.Columns.Add("SaldoPob", GetType(Double))     ' 13

        Return table
    End Function

    Function fshi_db() As Boolean
        Dim cn As MySqlConnection = Nothing
        Try
            cn = New MySqlConnection(My.Settings.DBConnStr)

            Dim q As String
            Dim cmd As New MySqlCommand()

            ' TRUNCATE empties the whole table; in MySQL it commits at once and cannot be rolled
            ' back, so a row that later fails to insert is simply missing.
            q = "TRUNCATE TABLE zaklucen_list"


            cn.Open()

            With cmd
                .CommandText = q
                .Connection = cn
                .ExecuteNonQuery()
            End With

            cn.Close()
            ' Returns True only after the truncate has run; FIN_krijo_zaklucen_list writes rows
            ' only then.
            Return True
        Catch ex As Exception
            If cn IsNot Nothing Then cn.Close()
            MsgBox(ex.ToString)
        End Try
        Return False
    End Function

    Sub incizo_db()

        ' One connection serves all rows and is opened and closed once per insert.
        Dim cn As New MySqlConnection(My.Settings.DBConnStr)

        Dim j As Integer
        j = _fin_zak_List.Rows.Count
        Dim pocd As Double = 0.0
        Dim docp As Double = 0.0
        Dim tekd As Double = 0.0
        Dim tekp As Double = 0.0
        Dim vkupd As Double = 0.0
        Dim vkupp As Double = 0.0
        Dim sd As Double = 0.0
        Dim sp As Double = 0.0


        ' Each row is inserted on its own; a failed insert shows its message and the loop goes on
        ' with the next row.
        For i = 0 To j - 1
            Try
                Dim cmd As New MySqlCommand()

                Dim q As String = "INSERT INTO zaklucen_list (Zakl_List_Klasa, Zakl_List_Grupa, Zakl_List_Sint, Zakl_List_konto, Zakl_List_Konto_emri, Zakl_List_Poc_Dolzi, Zakl_List_Poc_Pob, Zakl_List_Tek_Dolzi, Zakl_List_Tek_Pob, Zakl_List_Vkup_Dolzi, Zakl_List_Vkup_Pob, Zakl_List_Saldo_Dolzi, Zakl_List_Saldo_Pob, Zakl_List_SubAnal ) " _
                                            & " VALUES (@Zakl_List_Klasa, @Zakl_List_Grupa, @Zakl_List_Sint, @Zakl_List_konto, @Zakl_List_Konto_emri, @Zakl_List_Poc_Dolzi, @Zakl_List_Poc_Pob, @Zakl_List_Tek_Dolzi, @Zakl_List_Tek_Pob, @Zakl_List_Vkup_Dolzi, @Zakl_List_Vkup_Pob, @Zakl_List_Saldo_Dolzi, @Zakl_List_Saldo_Pob, @Zakl_List_SubAnal)"

                ' Values that are not numeric, such as DBNull, are sent as 0.
                If IsNumeric(_fin_zak_List.Rows.Item(i).Item(6)) Then
                    pocd = CDbl(_fin_zak_List.Rows.Item(i).Item(6))
                Else
                    pocd = 0.0
                End If

                If IsNumeric(_fin_zak_List.Rows.Item(i).Item(7)) Then
                    docp = CDbl(_fin_zak_List.Rows.Item(i).Item(7))
                Else
                    docp = 0.0
                End If


                If IsNumeric(_fin_zak_List.Rows.Item(i).Item(8)) Then
                    tekd = CDbl(_fin_zak_List.Rows.Item(i).Item(8))
                Else
                    tekd = 0.0
                End If
                If IsNumeric(_fin_zak_List.Rows.Item(i).Item(9)) Then
                    tekp = CDbl(_fin_zak_List.Rows.Item(i).Item(9))
                Else
                    tekp = 0.0
                End If


                If IsNumeric(_fin_zak_List.Rows.Item(i).Item(10)) Then
                    vkupd = CDbl(_fin_zak_List.Rows.Item(i).Item(10))
                Else
                    vkupp = 0.0
                End If

                If IsNumeric(_fin_zak_List.Rows.Item(i).Item(11)) Then
                    vkupp = CDbl(_fin_zak_List.Rows.Item(i).Item(11))
                Else
                    vkupp = 0.0
                End If

                If IsNumeric(_fin_zak_List.Rows.Item(i).Item(12)) Then
                    sd = CDbl(_fin_zak_List.Rows.Item(i).Item(12))
                Else
                    sd = 0.0
                End If
                If IsNumeric(_fin_zak_List.Rows.Item(i).Item(13)) Then
                    sp = CDbl(_fin_zak_List.Rows.Item(i).Item(13))
                Else
                    sp = 0.0
                End If

                cn.Open()

                With cmd
                    .CommandText = q
                    .Connection = cn

                    ' Parameters follow the INSERT column list: the name comes from column 5, and
                    ' the sub-account from column 4 goes last.
                    .Parameters.AddWithValue("@Zakl_List_Klasa", _fin_zak_List.Rows.Item(i).Item(0))
                    .Parameters.AddWithValue("@Zakl_List_Grupa", _fin_zak_List.Rows.Item(i).Item(1))
                    .Parameters.AddWithValue("@Zakl_List_Sint", _fin_zak_List.Rows.Item(i).Item(2))
                    .Parameters.AddWithValue("@Zakl_List_konto", _fin_zak_List.Rows.Item(i).Item(3))
                    .Parameters.AddWithValue("@Zakl_List_Konto_emri", _fin_zak_List.Rows.Item(i).Item(5))
                    .Parameters.AddWithValue("@Zakl_List_Poc_Dolzi", pocd)
                    .Parameters.AddWithValue("@Zakl_List_Poc_Pob", docp)
                    .Parameters.AddWithValue("@Zakl_List_Tek_Dolzi", tekd)
                    .Parameters.AddWithValue("@Zakl_List_Tek_Pob", tekp)
                    .Parameters.AddWithValue("@Zakl_List_Vkup_Dolzi", vkupd)
                    .Parameters.AddWithValue("@Zakl_List_Vkup_Pob", vkupp)
                    .Parameters.AddWithValue("@Zakl_List_Saldo_Dolzi", sd)
                    .Parameters.AddWithValue("@Zakl_List_Saldo_Pob", sp)
                    .Parameters.AddWithValue("@Zakl_List_SubAnal", _fin_zak_List.Rows.Item(i).Item(4))
                    .ExecuteNonQuery()
                End With


            Catch ex As Exception
                MsgBox(ex.Message)
            Finally

            End Try
            ' Closed after every row, whether or not the insert failed, so the next pass can open
            ' it again.
            cn.Close()

        Next
    End Sub

End Module
