' Builds a trial-balance style view in two grids: DG holds one row per account, and DG2 shows
' either a copy of those rows or one summary row per account class 0 to 9, each followed by a bold
' totals row. meri_tek_saldo fills the period debit and credit (columns 8/9) from fin_stav.
' Vkup_DP then adds the opening columns 6/7 to give totals in 10/11, and Vup_saldo nets those into
' balances in 12/13, so the three must run in that order. The class-level private fields carry
' grand totals from mat_Shumat_Gjithsej_Analitika to the totals row that each fill routine
' appends.
Option Compare Text
Imports Telerik.WinControls.UI
Imports MySql.Data.MySqlClient
Imports MySql.Data
Partial Public Class Fin_Zaklucen_List_Stavki
    Inherits Form

    ''' <summary>
    ''' Grand totals for opening, period, cumulative and balance debit/credit. They are written only
    ''' by mat_Shumat_Gjithsej_Analitika and read when the totals row is built.
    ''' </summary>
    Dim Poc_Dol, Poc_Pob, Tek_Dol, Tek_Pob, Vkup_Dol, Vkup_Pob, Sal_Dol, Sal_Pob As Double

    Public Sub meri_tek_saldo()
        Dim query As String
        ' With subanalytics off, sums are grouped by account alone. Otherwise the group key joins
        ' account and subanalytic, and a null or empty subanalytic becomes '999999'. The grid side
        ' builds the same substitute, so for account 1000 with no subanalytic both sides produce
        ' "1000999999" and match.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            query = " SELECT fin_stav.Fin_Stav_KonPlan_Anal_ID, Sum(fin_stav.Fin_Stav_Dolzi), Sum(fin_stav.Fin_Stav_Pobaruva) FROM fin_stav WHERE DATE(fin_stav.Fin_Stav_Datum_evid) BETWEEN '" & Format(Par_DataPrej, "yyyy-MM-dd") & "' AND '" & Format(Par_DataDeri, "yyyy-MM-dd") & "' GROUP BY fin_stav.Fin_Stav_KonPlan_Anal_ID "
        Else
            query = " SELECT CONCAT(fin_stav.Fin_Stav_KonPlan_Anal_ID,if(((fin_stav.Fin_Stav_SubAnal is NULL OR fin_stav.Fin_Stav_SubAnal = '') ), '999999',fin_stav.Fin_Stav_SubAnal)) as kontokomplet, Sum(fin_stav.Fin_Stav_Dolzi), Sum(fin_stav.Fin_Stav_Pobaruva) FROM fin_stav  WHERE DATE(fin_stav.Fin_Stav_Datum_evid) BETWEEN '" & Format(Par_DataPrej, "yyyy-MM-dd") & "' AND '" & Format(Par_DataDeri, "yyyy-MM-dd") & "' GROUP BY kontokomplet "
        End If

        Try
            Dim ds As New DataSet
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim adapter As MySqlDataAdapter
            conn.Open()
            Dim cmd As MySqlCommand = New MySqlCommand
            ds.Clear()
            adapter = New MySqlDataAdapter(query, conn)
            adapter.Fill(ds, "tek_Saldo")
            ''mbush 
            conn.Close()
            End Using
            ' Matching is a nested scan of grid rows against result rows. Grid rows with no
            ' matching sum keep their current columns 8/9, and each sum is divided by Par_Kurs to
            ' convert currency.
            Dim rowcount As Integer = DG.Rows.Count
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                For i As Integer = 0 To rowcount - 1 Step +1
                    Dim konto As String = DG.Item(3, i).Value
                    For j As Integer = 0 To ds.Tables("tek_Saldo").Rows.Count - 1 Step +1
                        If konto = ds.Tables("tek_Saldo").Rows(j)(0) Then
                            DG.Item(8, i).Value = ds.Tables("tek_Saldo").Rows(j)(1) / Par_Kurs
                            DG.Item(9, i).Value = ds.Tables("tek_Saldo").Rows(j)(2) / Par_Kurs
                        End If
                    Next
                Next
                ' Leaves early so the subanalytic matching below runs only when that setting is
                ' on.
                Return
            End If

            For i As Integer = 0 To rowcount - 1 Step +1
                Dim konto As String = NotNull(DG.Item(3, i).Value, "")
                Dim analitika As String
                ' A DBNull or an empty analytic cell both map to '999999', the same substitute the
                ' SQL uses.
                If IsDBNull(DG.Item(4, i).Value) Then
                    analitika = "999999"
                Else
                    If DG.Item(4, i).Value = "" Then
                        analitika = "999999"
                    Else
                        analitika = DG.Item(4, i).Value
                    End If
                End If
                Dim masteri As String = konto + analitika
                For j As Integer = 0 To ds.Tables("tek_Saldo").Rows.Count - 1 Step +1
                    If ds.Tables("tek_Saldo").Rows(j)(0) = masteri Then
                        DG.Item(8, i).Value = NotNull(ds.Tables("tek_Saldo").Rows(j)(1) / Par_Kurs, 0)
                        DG.Item(9, i).Value = NotNull(ds.Tables("tek_Saldo").Rows(j)(2) / Par_Kurs, 0)
                    End If
                Next
            Next


        Catch ex As Exception
            ' Any failure is shown to the user and sets meriGabim, so callers can tell the period
            ' sums may be incomplete.
            MsgBox(ex.ToString)
            meriGabim = True
        End Try
    End Sub

    ''' <summary>
    ''' Cumulative columns are opening plus period: 10 = 6 + 8 (debit) and 11 = 7 + 9 (credit).
    ''' Columns 8/9 must already be filled.
    ''' </summary>
    Public Sub Vkup_DP()
        Dim rowcount As Integer = DG.Rows.Count
        For i As Integer = 0 To rowcount - 1 Step +1
            DG.Item(10, i).Value = DG.Item(6, i).Value + DG.Item(8, i).Value
            DG.Item(11, i).Value = DG.Item(7, i).Value + DG.Item(9, i).Value
        Next
    End Sub

    ''' <summary>
    ''' Puts the net of the cumulative columns on the larger side and zeroes the other; e.g. 10 =
    ''' 500 and 11 = 300 give 12 = 200 and 13 = 0. When they are equal, neither column is written
    ''' and both keep their previous values.
    ''' </summary>
    Public Sub Vup_saldo()
        Dim rowcount As Integer = DG.Rows.Count
        For i As Integer = 0 To rowcount - 1 Step +1
            If DG.Item(10, i).Value - DG.Item(11, i).Value > 0 Then
                DG.Item(12, i).Value = DG.Item(10, i).Value - DG.Item(11, i).Value
                DG.Item(13, i).Value = 0
            ElseIf DG.Item(11, i).Value - DG.Item(10, i).Value > 0 Then
                DG.Item(13, i).Value = DG.Item(11, i).Value - DG.Item(10, i).Value
                DG.Item(12, i).Value = 0
            End If
        Next

    End Sub
    Private Sub RadMenuItem5_Click(sender As Object, e As EventArgs) Handles RadMenuItem5.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns the class name for a class code. When no row is found, ds.Rows(0) throws, the
    ''' exception is swallowed, and the empty default is returned. The group and synthetic-account
    ''' lookups below behave the same way.
    ''' </summary>
    Public Function kthe_Emrin_Klasa(ByVal klasa As String) As String
        kthe_Emrin_Klasa = ""
        Dim sql As String = "SELECT konplan_klasa.Klasa_Emri FROM konplan_klasa WHERE konplan_klasa.Klasa_Konto = @klasa;"
        Try
            Dim ds As New DataTable
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim adapter As MySqlDataAdapter
            conn.Open()
            Dim cmd As MySqlCommand = New MySqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@klasa", klasa)
            ds.Clear()
            adapter = New MySqlDataAdapter(cmd)
            adapter.Fill(ds)
            conn.Close()
            End Using

            kthe_Emrin_Klasa = NotNull(ds.Rows(0)(0), "")

        Catch ex As Exception
        End Try
    End Function

    Public Function kthe_Emrin_Grupa(ByVal grupa As String) As String
        kthe_Emrin_Grupa = ""
        Dim sql As String = "SELECT konplan_grupa.Grupa_Emri FROM konplan_grupa WHERE konplan_grupa.Grupa_konto = @grupa;"
        Try
            Dim ds As New DataTable
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim adapter As MySqlDataAdapter
            conn.Open()
            Dim cmd As MySqlCommand = New MySqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@grupa", grupa)
            ds.Clear()
            adapter = New MySqlDataAdapter(cmd)
            adapter.Fill(ds)
            conn.Close()
            End Using

            kthe_Emrin_Grupa = NotNull(ds.Rows(0)(0), "")

        Catch ex As Exception
        End Try
    End Function


    Public Function kthe_Emrin_sintetik(ByVal sint As String) As String
        kthe_Emrin_sintetik = ""
        Dim sql As String = "SELECT konplan_sint.Sint_Emri FROM konplan_sint  WHERE  konplan_sint.Sint_ID_Kod =  @sint;"
        Try
            Dim ds As New DataTable
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim adapter As MySqlDataAdapter
            conn.Open()
            Dim cmd As MySqlCommand = New MySqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@sint", sint)
            ds.Clear()
            adapter = New MySqlDataAdapter(cmd)
            adapter.Fill(ds)
            conn.Close()
            End Using

            kthe_Emrin_sintetik = NotNull(ds.Rows(0)(0), "")

        Catch ex As Exception
        End Try
    End Function


    ''' <summary>
    ''' Sums one column pair over DG rows whose column 0 equals the class and whose column 14 is
    ''' empty or 0. tip picks the pair (POC 6/7, TEK 8/9, VKUP 10/11, SALDO 12/13), DP "D" picks the
    ''' first (debit) and anything else the second. An unknown tip gives 0.
    ''' </summary>
    Public Function _kthe_Klasa_Sum_Poc(ByVal tip As String, ByVal klasa As String, ByVal DP As String) As Double
        _kthe_Klasa_Sum_Poc = 0
        For i As Integer = 0 To DG.Rows.Count - 1 Step +1
            ' Only rows with an empty or zero column 14 count, so rows flagged there are excluded
            ' from class totals.
            If NotNull(DG.Item(14, i).Value, "") = "" OrElse DG.Item(14, i).Value = 0 Then
                If tip = "POC" Then
                    If DG.Item(0, i).Value = klasa Then
                        If DP = "D" Then
                            _kthe_Klasa_Sum_Poc = _kthe_Klasa_Sum_Poc + NotNull(DG.Item(6, i).Value, 0)
                        Else
                            _kthe_Klasa_Sum_Poc = _kthe_Klasa_Sum_Poc + NotNull(DG.Item(7, i).Value, 0)
                        End If
                    End If
                ElseIf tip = "TEK" Then
                    If DG.Item(0, i).Value = klasa Then
                        If DP = "D" Then
                            _kthe_Klasa_Sum_Poc = _kthe_Klasa_Sum_Poc + NotNull(DG.Item(8, i).Value, 0)
                        Else
                            _kthe_Klasa_Sum_Poc = _kthe_Klasa_Sum_Poc + NotNull(DG.Item(9, i).Value, 0)
                        End If
                    End If
                ElseIf tip = "VKUP" Then
                    If DG.Item(0, i).Value = klasa Then
                        If DP = "D" Then
                            _kthe_Klasa_Sum_Poc = _kthe_Klasa_Sum_Poc + NotNull(DG.Item(10, i).Value, 0)
                        Else
                            _kthe_Klasa_Sum_Poc = _kthe_Klasa_Sum_Poc + NotNull(DG.Item(11, i).Value, 0)
                        End If
                    End If
                ElseIf tip = "SALDO" Then
                    If DG.Item(0, i).Value = klasa Then
                        If DP = "D" Then
                            _kthe_Klasa_Sum_Poc = _kthe_Klasa_Sum_Poc + NotNull(DG.Item(12, i).Value, 0)
                        Else
                            _kthe_Klasa_Sum_Poc = _kthe_Klasa_Sum_Poc + NotNull(DG.Item(13, i).Value, 0)
                        End If
                    End If
                End If
            End If

        Next
    End Function
    ''' <summary>
    ''' Copies DG into DG2 as the detailed view, with the subanalytic column visible only when that
    ''' setting is 1.
    ''' </summary>
    Public Sub _Mbush_Analitika()
        'fshih kolonat fillimisht !!
        DG2.Columns(0).Visible = False
        DG2.Columns(1).Visible = False
        DG2.Columns(2).Visible = False

        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            DG2.Columns(4).Visible = True
        Else
            DG2.Columns(4).Visible = False
        End If

        Dim rr As Integer
        ' With no rows in DG, nothing is copied, cleared or appended; the menu handlers clear DG2
        ' beforehand.
        If DG.Rows.Count > 0 Then
            DG2.Rows.Clear()
            For i As Integer = 0 To DG.Rows.Count - 1 Step +1
                DG2.Rows.Insert(i)
                For j As Integer = 0 To DG.Columns.Count - 1 Step +1
                    ' Copies by column index across every DG column, with nulls turned into 0 so
                    ' the totals can add them.
                    DG2.Item(j, i).Value = NotNull(DG.Item(j, i).Value, 0)
                Next
                rr = i
            Next
            ' Totals are computed before the totals row is inserted. mat_Shumat_Gjithsej_Analitika
            ' sums every DG2 row, so calling it afterwards would count the totals row too.
            mat_Shumat_Gjithsej_Analitika()
            DG2.Rows.Insert(rr + 1)

            ' The label follows the UI language, and any language other than sq or tr falls back
            ' to the Macedonian text.
            If _gjuha() = "mk" Then
                DG2.Item(5, rr + 1).Value = "Вкупно : "
            ElseIf _gjuha() = "sq" Then
                DG2.Item(5, rr + 1).Value = "Gjithsejt : "
            ElseIf _gjuha() = "tr" Then
                DG2.Item(5, rr + 1).Value = "Toplam : "
            Else
                DG2.Item(5, rr + 1).Value = "Вкупно : "
            End If

            DG2.Item(6, rr + 1).Value = Poc_Dol
            DG2.Item(7, rr + 1).Value = Poc_Pob

            DG2.Item(8, rr + 1).Value = Tek_Dol
            DG2.Item(9, rr + 1).Value = Tek_Pob

            DG2.Item(10, rr + 1).Value = Vkup_Dol
            DG2.Item(11, rr + 1).Value = Vkup_Pob

            DG2.Item(12, rr + 1).Value = Sal_Dol
            DG2.Item(13, rr + 1).Value = Sal_Pob

            DG2.Rows(rr + 1).DefaultCellStyle.BackColor = Color.LightBlue
            Dim font As New Font("Microsoft Sans Serif", 11, FontStyle.Bold)
            DG2.Rows(rr + 1).DefaultCellStyle.Font = font
        End If
    End Sub
    ''' <summary>
    ''' Resets and recomputes the eight grand totals from DG2 columns 6 to 13 across all current
    ''' rows. If a cell cannot be added, the exception is swallowed and the totals keep whatever had
    ''' been summed before that row.
    ''' </summary>
    Public Sub mat_Shumat_Gjithsej_Analitika()
        Try
            Poc_Dol = 0
            Poc_Pob = 0

            Tek_Dol = 0
            Tek_Pob = 0

            Vkup_Dol = 0
            Vkup_Pob = 0

            Sal_Dol = 0
            Sal_Pob = 0


            If DG2.Rows.Count > 0 Then
                For i As Integer = 0 To DG2.Rows.Count - 1 Step +1

                    Poc_Dol = Poc_Dol + DG2.Item(6, i).Value
                    Poc_Pob = Poc_Pob + DG2.Item(7, i).Value

                    Tek_Dol = Tek_Dol + DG2.Item(8, i).Value
                    Tek_Pob = Tek_Pob + DG2.Item(9, i).Value

                    Vkup_Dol = Vkup_Dol + DG2.Item(10, i).Value
                    Vkup_Pob = Vkup_Pob + DG2.Item(11, i).Value

                    Sal_Dol = Sal_Dol + DG2.Item(12, i).Value
                    Sal_Pob = Sal_Pob + DG2.Item(13, i).Value

                Next
            End If
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Builds the class view: one DG2 row per class code 0 to 9 with its name and sums from DG,
    ''' then a totals row.
    ''' </summary>
    Public Sub Mbush_Klasen()
        Dim rr As Integer
        ' klasa and grupa are reused here as the debit and credit balance of the current class,
        ' not as codes.
        Dim klasa, grupa As Double
        Dim tempTxt As String = ""
        Dim high_level As Byte = 1

        DG2.Columns(1).Visible = False
        DG2.Columns(2).Visible = False
        DG2.Columns(3).Visible = False
        DG2.Columns(4).Visible = False

        klasa = 0
        grupa = 0

        rr = 0
        DG2.Rows.Clear()
        If DG.Rows.Count > 0 Then
            For i As Integer = 0 To 9 Step +1
                grupa = 0
                ' Reset each pass, so a class whose cumulative debit equals its credit shows 0 and
                ' 0 rather than the previous class's balance.
                klasa = 0
                DG2.Rows.Insert(rr)
                DG2.Item(0, rr).Value = i

                DG2.Item(5, rr).Value = kthe_Emrin_Klasa(i)
                ' Each call rescans all of DG, so building the ten rows scans DG six times per
                ' class.
                DG2.Item(6, rr).Value = _kthe_Klasa_Sum_Poc("POC", i, "D")
                DG2.Item(7, rr).Value = _kthe_Klasa_Sum_Poc("POC", i, "P")

                DG2.Item(8, rr).Value = _kthe_Klasa_Sum_Poc("TEK", i, "D")
                DG2.Item(9, rr).Value = _kthe_Klasa_Sum_Poc("TEK", i, "P")

                DG2.Item(10, rr).Value = _kthe_Klasa_Sum_Poc("VKUP", i, "D")
                DG2.Item(11, rr).Value = _kthe_Klasa_Sum_Poc("VKUP", i, "P")

                ' The class balance is the net of the class's cumulative totals, not the sum of
                ' per-account balances. E.g. debit 500 and credit 300 give 200 in column 12 and 0
                ' in column 13.
                If DG2.Item(10, rr).Value - DG2.Item(11, rr).Value > 0 Then
                    klasa = DG2.Item(10, rr).Value - DG2.Item(11, rr).Value
                    grupa = 0
                ElseIf DG2.Item(11, rr).Value - DG2.Item(10, rr).Value > 0 Then
                    grupa = DG2.Item(11, rr).Value - DG2.Item(10, rr).Value
                    klasa = 0
                End If
                DG2.Item(12, rr).Value = klasa
                DG2.Item(13, rr).Value = grupa

                rr = rr + 1
            Next
        End If
        ' Unlike the detail view, the totals row is appended even when DG is empty; it then sits
        ' at row 0 with zero totals.
        mat_Shumat_Gjithsej_Analitika()

        DG2.Rows.Insert(rr)

        If _gjuha() = "mk" Then
            DG2.Item(5, rr).Value = "Вкупно : "
        ElseIf _gjuha() = "sq" Then
            DG2.Item(5, rr).Value = "Gjithsejt : "
        ElseIf _gjuha() = "tr" Then
            DG2.Item(5, rr).Value = "Toplam : "
        Else
            DG2.Item(5, rr).Value = "Вкупно : "
        End If

        DG2.Item(6, rr).Value = Poc_Dol
        DG2.Item(7, rr).Value = Poc_Pob

        DG2.Item(8, rr).Value = Tek_Dol
        DG2.Item(9, rr).Value = Tek_Pob

        DG2.Item(10, rr).Value = Vkup_Dol
        DG2.Item(11, rr).Value = Vkup_Pob

        DG2.Item(12, rr).Value = Sal_Dol
        DG2.Item(13, rr).Value = Sal_Pob

        DG2.Rows(rr).DefaultCellStyle.BackColor = Color.LightBlue
        Dim font As New Font("Microsoft Sans Serif", 11, FontStyle.Bold)
        DG2.Rows(rr).DefaultCellStyle.Font = font
    End Sub

    ''' <summary>
    ''' Switches to the class view. All key columns are made visible first, and Mbush_Klasen then
    ''' hides columns 1 to 4 again.
    ''' </summary>
    Private Sub RadMenuItem7_Click(sender As Object, e As EventArgs) Handles RadMenuItem7.Click
        Par_llojzaklucni = 1
        DG2.Columns(0).Visible = True
        DG2.Columns(1).Visible = True
        DG2.Columns(2).Visible = True
        DG2.Columns(3).Visible = True
        DG2.Columns(4).Visible = True
        DG2.Rows.Clear()

        Mbush_Klasen()
    End Sub

    ''' <summary>
    ''' Switches to the detailed view. _Mbush_Analitika then re-hides columns 0 to 2 and sets column
    ''' 4 from the subanalytics setting.
    ''' </summary>
    Private Sub RadMenuItem6_Click(sender As Object, e As EventArgs) Handles RadMenuItem6.Click
        Par_llojzaklucni = 0
        DG2.Columns(0).Visible = True
        DG2.Columns(1).Visible = True
        DG2.Columns(2).Visible = True
        DG2.Columns(3).Visible = True
        DG2.Columns(4).Visible = True
        DG2.Rows.Clear()
        _Mbush_Analitika
    End Sub

End Class
