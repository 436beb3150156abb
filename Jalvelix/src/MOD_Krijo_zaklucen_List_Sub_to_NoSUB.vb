' Builds a per-account closing list for the period globDataPrej to globDataDeri from the
' fin_stav_presaldo and fin_stav tables, then replaces the contents of zaklucen_list with it and
' hands the same table to _Fin_Zak_List_final. FIN_krijo_zaklucen_list_SUB_toNoSUB drives each
' step in a fixed order on the module-level table _fin_zak_Lists. meri_kontots adds one row per
' account, the next two steps fill the opening and period sums, Vkup_DPs adds them, and Vup_saldos
' puts the net balance on one side. fshi_dbs empties the database table and incizo_dbs writes
' every row back. Option Compare Text makes the account-code matches in the balance steps
' case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient

Module MOD_Krijo_zaklucen_List_Sub_to_NoSUB

    ''' <summary>
    ''' Working table shared by every step of one run, in the 14-column layout of
    ''' Krijo_Zaklucen_DTs. Each row is matched to query results by the account code in column 3.
    ''' </summary>
    Dim _fin_zak_Lists As DataTable
    ''' <summary>
    ''' Set by any of the three query steps when their query or loop fails. The entry method resets
    ''' it and checks it before any database write.
    ''' </summary>
    Dim _fin_zak_Gabim As Boolean

    Public Sub FIN_krijo_zaklucen_list_SUB_toNoSUB()
        ' A new table is built on each call, so rows from an earlier run never carry over.
        _fin_zak_Lists = Krijo_Zaklucen_DTs()
        _fin_zak_Lists.Rows.Clear()
        ' This must run first. The two balance steps only fill rows already added here, and an
        ' account missing from their queries keeps its zeros. When one of the three queries fails,
        ' the stored table is left as it is.
        _fin_zak_Gabim = False
        meri_kontots()
        meri_poc_saldos()
        meri_tek_saldos()
        ' Exiting here also leaves _Fin_Zak_List_final at its previous value.
        If _fin_zak_Gabim Then Exit Sub
        Vkup_DPs()
        Vup_saldos()
        ' Errors inside fshi_dbs are only shown, so incizo_dbs still runs after a failed truncate.
        fshi_dbs()
        incizo_dbs()
        _Fin_Zak_List_final = _fin_zak_Lists
    End Sub

    Sub meri_kontots()
        Dim sql_adapter8 As MySqlDataAdapter
        Dim mysqlconn8 As MySqlConnection
        Dim sqlquery8 As String
        Dim dt8 As DataTable
        Dim sqlCmd8 As MySqlCommand
        Dim i As Integer

        ' Gathers every account code that has entries in either table within the dates, inclusive
        ' at both ends. It joins the codes to konplan_anal to get the name, and GROUP BY keeps one
        ' row per code. A code with no matching Anal_konto is dropped, so its sums never reach the
        ' list.
        sqlquery8 = " SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID, '' , anal_emri  from " &
                    " (SELECT  Fin_Stav_PocSaldo_KonPlan_Anal_ID FROM  fin_stav_presaldo WHERE DATE(Fin_Stav_PocSaldo_Datum_evid) BETWEEN @DataPrej AND @DataDeri " &
                    " UNION all " &
                    " SELECT  Fin_Stav_KonPlan_Anal_ID  FROM fin_stav Where DATE(Fin_Stav_Datum_evid) BETWEEN @DataPrej AND @DataDeri ) as uniontbl , " &
                    " konplan_anal  " &
                    " WHERE Fin_Stav_PocSaldo_KonPlan_Anal_ID = konplan_anal.Anal_konto  " &
                    " GROUP BY Fin_Stav_PocSaldo_KonPlan_Anal_ID"

        Try
            mysqlconn8 = New MySqlConnection(My.Settings.DBConnStr)
            dt8 = New DataTable
            mysqlconn8.Open()
            sqlCmd8 = New MySqlCommand

            dt8.Clear()


            sql_adapter8 = New MySqlDataAdapter(sqlquery8, mysqlconn8)
            ' The dates are passed as yyyy-MM-dd text to match the DATE() comparisons in the
            ' query.
            sql_adapter8.SelectCommand.Parameters.AddWithValue("@DataPrej", Format(globDataPrej, "yyyy-MM-dd"))
            sql_adapter8.SelectCommand.Parameters.AddWithValue("@DataDeri", Format(globDataDeri, "yyyy-MM-dd"))
            ' The connection is closed whether Fill succeeds or throws. A Fill error then reaches
            ' the outer Catch and sets the error flag.
            Try
            sql_adapter8.Fill(dt8)
            Finally
            mysqlconn8.Close()
            End Try

            If dt8.Rows.Count > 0 Then
                For i = 0 To dt8.Rows.Count - 1
                    Try
                        Dim newRow9 As DataRow = _fin_zak_Lists.NewRow()

                        ' The leading characters of the code make the three prefix columns. For
                        ' example, code "4011" gives Klasa 4, Grupa "40" and Sintetika "401". A
                        ' code shorter than three characters, or one starting with a non-digit,
                        ' which the Integer column Klasa rejects, throws here.
                        newRow9(0) = dt8.Rows(i)(0).ToString.Substring(0, 1)
                        newRow9(1) = dt8.Rows(i)(0).ToString.Substring(0, 2)
                        newRow9(2) = dt8.Rows(i)(0).ToString.Substring(0, 3)
                        newRow9(3) = dt8.Rows(i)(0)
                        newRow9(4) = ""
                        newRow9(5) = dt8.Rows(i)(2)
                        ' Every amount starts at zero, so an account missing from a later query
                        ' keeps zeros in those columns.
                        newRow9(6) = 0
                        newRow9(7) = 0
                        newRow9(8) = 0
                        newRow9(9) = 0
                        newRow9(10) = 0
                        newRow9(11) = 0
                        newRow9(12) = 0
                        newRow9(13) = 0

                        _fin_zak_Lists.Rows.Add(newRow9)
                    Catch ex As Exception
                        ' A failing row is shown and skipped, and the loop goes on with the next
                        ' code. The error flag is not set in this case.
                        MsgBox(ex.ToString)
                    End Try
                Next
            End If

        Catch ex As Exception
            _fin_zak_Gabim = True
            MsgBox(ex.ToString)
        Finally

        End Try
    End Sub

    Sub meri_poc_saldos()
        Dim sql_adapter9 As MySqlDataAdapter
        Dim mysqlconn9 As MySqlConnection
        Dim sqlquery9 As String
        Dim dt9 As DataTable
        Dim sqlCmd9 As MySqlCommand
        Dim dk As String
        Dim j As Integer
        Dim k As Integer
        Dim i As Integer

        ' Sums both amount columns of the opening table per account within the same dates. The
        ' date column it also selects is not read below.
        sqlquery9 = " SELECT fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID, Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi), Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva), fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid  FROM fin_stav_presaldo WHERE DATE(fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid) BETWEEN @DataPrej AND @DataDeri  GROUP BY fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID "
        Try

            mysqlconn9 = New MySqlConnection(My.Settings.DBConnStr)
            dt9 = New DataTable
            mysqlconn9.Open()
            sqlCmd9 = New MySqlCommand

            dt9.Clear()

            sql_adapter9 = New MySqlDataAdapter(sqlquery9, mysqlconn9)
            sql_adapter9.SelectCommand.Parameters.AddWithValue("@DataPrej", Format(globDataPrej, "yyyy-MM-dd"))
            sql_adapter9.SelectCommand.Parameters.AddWithValue("@DataDeri", Format(globDataDeri, "yyyy-MM-dd"))
            Try
            sql_adapter9.Fill(dt9)
            Finally
            mysqlconn9.Close()
            End Try
            ' Each list row is compared with each result row. When a code matches, the sums land
            ' in columns 6 and 7.
            j = _fin_zak_Lists.Rows.Count
            For k = 0 To j - 1
                dk = _fin_zak_Lists.Rows(k)(3)
                For i = 0 To dt9.Rows.Count - 1
                    ' dk is compared with an Object, so the comparison runs as a string compare
                    ' under Option Compare Text.
                    If dk = dt9.Rows(i)(0) Then
                        _fin_zak_Lists.Rows(k)(6) = NotNull(dt9.Rows(i)(1), 0)
                        _fin_zak_Lists.Rows(k)(7) = NotNull(dt9.Rows(i)(2), 0)
                    End If
                Next
            Next

        Catch ex As Exception
            _fin_zak_Gabim = True
            MsgBox(ex.ToString)
        Finally

        End Try
    End Sub

    Sub meri_tek_saldos()
        Dim sql_adapter10 As MySqlDataAdapter
        Dim mysqlconn10 As MySqlConnection
        Dim sqlquery10 As String
        Dim dt10 As DataTable
        Dim sqlCmd10 As MySqlCommand
        Dim dk As String
        Dim j As Integer
        Dim k As Integer
        Dim i As Integer

        ' Same grouping as the opening query, but over fin_stav. Its sums go to columns 8 and 9.
        sqlquery10 = " SELECT fin_stav.Fin_Stav_KonPlan_Anal_ID, Sum(fin_stav.Fin_Stav_Dolzi), Sum(fin_stav.Fin_Stav_Pobaruva) FROM fin_stav WHERE DATE(fin_stav.Fin_Stav_Datum_evid) BETWEEN @DataPrej AND @DataDeri GROUP BY fin_stav.Fin_Stav_KonPlan_Anal_ID "
        Try
            mysqlconn10 = New MySqlConnection(My.Settings.DBConnStr)
            dt10 = New DataTable
            mysqlconn10.Open()
            sqlCmd10 = New MySqlCommand
            dt10.Clear()
            sql_adapter10 = New MySqlDataAdapter(sqlquery10, mysqlconn10)
            sql_adapter10.SelectCommand.Parameters.AddWithValue("@DataPrej", Format(globDataPrej, "yyyy-MM-dd"))
            sql_adapter10.SelectCommand.Parameters.AddWithValue("@DataDeri", Format(globDataDeri, "yyyy-MM-dd"))
            Try
            sql_adapter10.Fill(dt10)
            Finally
            mysqlconn10.Close()
            End Try
            j = _fin_zak_Lists.Rows.Count
            For k = 0 To j - 1
                dk = _fin_zak_Lists.Rows(k)(3)
                For i = 0 To dt10.Rows.Count - 1
                    If dk = dt10.Rows(i)(0) Then
                        ' The values are stored as returned, without NotNull. Vkup_DPs reads these
                        ' columns through NotNull.
                        _fin_zak_Lists.Rows(k)(8) = dt10.Rows(i)(1)
                        _fin_zak_Lists.Rows(k)(9) = dt10.Rows(i)(2)
                    End If
                Next
            Next
        Catch ex As Exception
            _fin_zak_Gabim = True
            MsgBox(ex.ToString)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Adds the opening and period sums for each side. For example, opening 100/0 and period 50/30
    ''' give columns 10 and 11 of 150 and 30.
    ''' </summary>
    Sub Vkup_DPs()
        Dim i As Integer
        Dim temp As Double
        Dim temp1 As Double

        For i = 0 To _fin_zak_Lists.Rows.Count - 1
            temp = NotNull(_fin_zak_Lists.Rows(i)(6), 0) + NotNull(_fin_zak_Lists.Rows(i)(8), 0)
            _fin_zak_Lists.Rows(i)(10) = temp

            temp1 = NotNull(_fin_zak_Lists.Rows(i)(7), 0) + NotNull(_fin_zak_Lists.Rows(i)(9), 0)
            _fin_zak_Lists.Rows(i)(11) = temp1
        Next
    End Sub

    ''' <summary>
    ''' Puts the positive difference of columns 10 and 11 on one side only. With 150 and 30, column
    ''' 12 gets 120 and column 13 stays 0. When the two totals are equal, neither branch runs and
    ''' both keep the zeros set by meri_kontots.
    ''' </summary>
    Sub Vup_saldos()
        Dim i As Integer

        For i = 0 To _fin_zak_Lists.Rows.Count - 1
            If (NotNull(_fin_zak_Lists.Rows(i)(10), 0) - NotNull(_fin_zak_Lists.Rows(i)(11), 0)) > 0 Then
                _fin_zak_Lists.Rows(i)(12) = NotNull(_fin_zak_Lists.Rows(i)(10), 0) - NotNull(_fin_zak_Lists.Rows(i)(11), 0)
            ElseIf (NotNull(_fin_zak_Lists.Rows(i)(11), 0) - NotNull(_fin_zak_Lists.Rows(i)(10), 0)) > 0 Then
                _fin_zak_Lists.Rows(i)(13) = NotNull(_fin_zak_Lists.Rows(i)(11), 0) - NotNull(_fin_zak_Lists.Rows(i)(10), 0)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Defines the column order that every other method addresses by index, 0 to 13. Changing the
    ''' order or count here shifts all those indexes.
    ''' </summary>
    Function Krijo_Zaklucen_DTs() As DataTable
        Dim Fin_zak As New DataTable

        Fin_zak.Columns.Add("Klasa", GetType(Integer))
        Fin_zak.Columns.Add("Grupa", GetType(String))
        Fin_zak.Columns.Add("Sintetika", GetType(String))
        Fin_zak.Columns.Add("Analitika", GetType(String))
        Fin_zak.Columns.Add("SubAnalitika", GetType(String))
        Fin_zak.Columns.Add("Naziv", GetType(String))
        Fin_zak.Columns.Add("PocDolzi", GetType(Double))
        Fin_zak.Columns.Add("PocPob", GetType(Double))
        Fin_zak.Columns.Add("TekDolzi", GetType(Double))
        Fin_zak.Columns.Add("TekPob", GetType(Double))
        Fin_zak.Columns.Add("VkupDolzi", GetType(Double))
        Fin_zak.Columns.Add("VkupPob", GetType(Double))
        Fin_zak.Columns.Add("SaldoDolzi", GetType(Double))
        Fin_zak.Columns.Add("SaldoPob", GetType(Double))

        Return Fin_zak
    End Function

    ''' <summary>
    ''' TRUNCATE removes every row of zaklucen_list before incizo_dbs inserts the new set. Any error
    ''' is only shown to the user.
    ''' </summary>
    Sub fshi_dbs()
        Dim conn As MySqlConnection
        Dim sql As String
        Dim comm As MySqlCommand

        Try

            conn = New MySqlConnection(My.Settings.DBConnStr)
            sql = "TRUNCATE TABLE zaklucen_list"
            comm = New MySqlCommand

            conn.Open()
            With comm
                .CommandText = sql
                .Connection = conn
                .ExecuteNonQuery()
            End With
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one database row per list row and reuses one connection, which is opened and closed
    ''' on each pass.
    ''' </summary>
    Sub incizo_dbs()
        Dim mysqlconn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
        Dim sqlquery As String
        Dim sqlCmd As MySqlCommand
        Dim i As Integer = _fin_zak_Lists.Rows.Count
        Dim per1 As Double = 0.0
        Dim per2 As Double = 0.0
        Dim per4 As Double = 0.0
        Dim per5 As Double = 0.0
        Dim per6 As Double = 0.0
        Dim per7 As Double = 0.0
        Dim per8 As Double = 0.0
        Dim per9 As Double = 0.0


        For j As Integer = 0 To i - 1
            Try

                ' A new command on each pass keeps the parameters of one row from being added
                ' again for the next.
                sqlCmd = New MySqlCommand
                sqlquery = "INSERT INTO zaklucen_list (Zakl_List_Klasa, Zakl_List_Grupa, Zakl_List_Sint, Zakl_List_konto, Zakl_List_Konto_emri, Zakl_List_Poc_Dolzi, Zakl_List_Poc_Pob, Zakl_List_Tek_Dolzi, Zakl_List_Tek_Pob, Zakl_List_Vkup_Dolzi, Zakl_List_Vkup_Pob, Zakl_List_Saldo_Dolzi, Zakl_List_Saldo_Pob, Zakl_List_SubAnal )  VALUES (@Zakl_List_Klasa, @Zakl_List_Grupa, @Zakl_List_Sint, @Zakl_List_konto, @Zakl_List_Konto_emri, @Zakl_List_Poc_Dolzi, @Zakl_List_Poc_Pob, @Zakl_List_Tek_Dolzi, @Zakl_List_Tek_Pob, @Zakl_List_Vkup_Dolzi, @Zakl_List_Vkup_Pob, @Zakl_List_Saldo_Dolzi, @Zakl_List_Saldo_Pob, @Zakl_List_SubAnal)"


                ' IsNumeric is false for DBNull, so such columns go out as 0 rather than making
                ' CDbl throw.
                If IsNumeric(_fin_zak_Lists.Rows(j)(6)) Then
                    per1 = CDbl(_fin_zak_Lists.Rows(j)(6))
                Else
                    per1 = 0
                End If
                If IsNumeric(_fin_zak_Lists.Rows(j)(7)) Then
                    per2 = CDbl(_fin_zak_Lists.Rows(j)(7))
                Else
                    per2 = 0
                End If
                If IsNumeric(_fin_zak_Lists.Rows(j)(8)) Then
                    per4 = CDbl(_fin_zak_Lists.Rows(j)(8))
                Else
                    per4 = 0
                End If
                If IsNumeric(_fin_zak_Lists.Rows(j)(9)) Then
                    per5 = CDbl(_fin_zak_Lists.Rows(j)(9))
                Else
                    per5 = 0
                End If
                If IsNumeric(_fin_zak_Lists.Rows(j)(10)) Then
                    per6 = CDbl(_fin_zak_Lists.Rows(j)(10))
                Else
                    per7 = 0
                End If
                If IsNumeric(_fin_zak_Lists.Rows(j)(11)) Then
                    per7 = CDbl(_fin_zak_Lists.Rows(j)(11))
                Else
                    per7 = 0
                End If
                If IsNumeric(_fin_zak_Lists.Rows(j)(12)) Then
                    per8 = CDbl(_fin_zak_Lists.Rows(j)(12))
                Else
                    per8 = 0
                End If
                If IsNumeric(_fin_zak_Lists.Rows(j)(13)) Then
                    per9 = CDbl(_fin_zak_Lists.Rows(j)(13))
                Else
                    per9 = 0
                End If


                mysqlconn.Open()

                With sqlCmd
                    .CommandText = sqlquery
                    .Connection = mysqlconn
                    .Parameters.AddWithValue("@Zakl_List_Klasa", _fin_zak_Lists.Rows(j)(0))
                    .Parameters.AddWithValue("@Zakl_List_Grupa", _fin_zak_Lists.Rows(j)(1))
                    .Parameters.AddWithValue("@Zakl_List_Sint", _fin_zak_Lists.Rows(j)(2))
                    .Parameters.AddWithValue("@Zakl_List_konto", _fin_zak_Lists.Rows(j)(3))
                    ' Column 4 of the list is not read, and Zakl_List_SubAnal is always sent as an
                    ' empty string.
                    .Parameters.AddWithValue("@Zakl_List_Konto_emri", _fin_zak_Lists.Rows(j)(5))
                    .Parameters.AddWithValue("@Zakl_List_Poc_Dolzi", per1)
                    .Parameters.AddWithValue("@Zakl_List_Poc_Pob", per2)
                    .Parameters.AddWithValue("@Zakl_List_Tek_Dolzi", per4)
                    .Parameters.AddWithValue("@Zakl_List_Tek_Pob", per5)
                    .Parameters.AddWithValue("@Zakl_List_Vkup_Dolzi", per6)
                    .Parameters.AddWithValue("@Zakl_List_Vkup_Pob", per7)
                    .Parameters.AddWithValue("@Zakl_List_Saldo_Dolzi", per8)
                    .Parameters.AddWithValue("@Zakl_List_Saldo_Pob", per9)
                    .Parameters.AddWithValue("@Zakl_List_SubAnal", "")
                    .ExecuteNonQuery()
                End With
            Catch ex As Exception
                ' Only the message is shown, and the loop continues with the next row.
                MsgBox(ex.Message)
            Finally
            End Try
            mysqlconn.Close()
        Next
    End Sub

End Module
