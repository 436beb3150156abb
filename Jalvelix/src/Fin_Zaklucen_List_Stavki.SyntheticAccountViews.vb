' Fills the second grid, DG2, of this form with account summaries in four layouts, each chosen
' from a menu item. The layouts are: synthetic accounts with a grand-total row; the rows of DG
' under synthetic-account headers; the rows of DG under account-group headers; and synthetic
' accounts under group headers. Each fill reads a code list from konplan_sint or konplan_grupa
' into a DataTable, then places per-code "D" and "P" sums from the summing helpers for the POC,
' TEK and VKUP arguments and works the two balance columns out from the VKUP pair. Each menu
' handler stores a mode number in Par_llojzaklucni, shows the leading columns, clears DG2 and
' calls its fill, which hides the columns its layout does not use. No account or header rows are
' added when DG is empty, and string comparisons here ignore case because of Option Compare Text.
Option Compare Text

Imports MySql.Data.MySqlClient
Partial Public Class Fin_Zaklucen_List_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bold 10-point font given to every header row the three header-inserting fills create, so one
    ''' Font object serves them all rather than one per row; the total row in Mbush_Sitetik builds
    ''' its own 11-point font.
    ''' </summary>
    Private Shared ReadOnly _fontKokaSint As New System.Drawing.Font("Microsoft Sans Serif", 10, System.Drawing.FontStyle.Bold)

#Region " MBUSH DG2 GRID SITETIK "
    ''' <summary>
    ''' Lists each synthetic account that has at least one non-zero sum, one row per account in the
    ''' order the unsorted query returns them, then appends a shaded total row. Column 2 is not
    ''' touched here, so the code column stays as the caller left it.
    ''' </summary>
    Public Sub Mbush_Sitetik()
        DG2.Columns(0).Visible = False
        DG2.Columns(1).Visible = False
        DG2.Columns(3).Visible = False
        DG2.Columns(4).Visible = False

        Dim Vlera_Debi As Double
        Dim Vlera_Kredi As Double

        Dim Dr_Selling As MySqlDataAdapter
        Dim Cn_Selling As MySqlConnection

        Dim i As Integer = 0
        Dim DtSallings As DataTable
        Dim Sql As String

        Sql = ""
        Dim rowIndex As Integer

        DG2.Rows.Clear()

        '----------------------------------------
        Sql = "SELECT " & _
         "konplan_sint.Sint_ID_Kod " & _
                    "FROM " & _
                      "konplan_sint"

        ' Open sits outside the Try, so a failed Open throws before any Close is needed; the
        ' Finally closes the connection even when Fill throws.
        Cn_Selling = New MySqlConnection(My.Settings.DBConnStr)
        DtSallings = New DataTable
        Cn_Selling.Open()
        Dim command As MySqlCommand

        command = New MySqlCommand
        DtSallings.Clear()

        Dr_Selling = New MySqlDataAdapter(Sql, Cn_Selling)
        Try
            Dr_Selling.Fill(DtSallings)
        Finally
            Cn_Selling.Close()
        End Try
        Vlera_Debi = 0
        Vlera_Kredi = 0

        ' DG acts only as a gate here: none of its cells are read, but when it is empty DG2 ends
        ' up holding just the total row.
        If DG.Rows.Count > 0 Then
            For j As Integer = 0 To DtSallings.Rows.Count - 1
                ' Reset per account so that an account whose VKUP debit and credit are equal gets
                ' 0 in both balance columns rather than the previous account's figures.
                Vlera_Debi = 0
                Vlera_Kredi = 0

                '----------------------------------------
                If _kthe_Sintetik_Sum_Poc("POC", DtSallings.Rows(j)(0), "D") = 0 And _kthe_Sintetik_Sum_Poc("POC", DtSallings.Rows(j)(0), "P") = 0 _
                And _kthe_Sintetik_Sum_Poc("TEK", DtSallings.Rows(j)(0), "D") = 0 And _kthe_Sintetik_Sum_Poc("TEK", DtSallings.Rows(j)(0), "P") = 0 _
                And _kthe_Sintetik_Sum_Poc("VKUP", DtSallings.Rows(j)(0), "D") = 0 And _kthe_Sintetik_Sum_Poc("VKUP", DtSallings.Rows(j)(0), "P") = 0 _
                And _kthe_Sintetik_Sum_Poc("SALDO", DtSallings.Rows(j)(0), "D") = 0 And _kthe_Sintetik_Sum_Poc("SALDO", DtSallings.Rows(j)(0), "P") = 0 Then
                    ' An account is skipped only when all eight sums are zero, including the SALDO
                    ' pair that is never displayed; the jump passes over i += 1, so i stays the
                    ' index of the next free row.
                    GoTo VijoNeKontin
                End If

                ' Inserting at i appends, because i equals the number of account rows added so far
                ' in this loop.
                DG2.Rows.Insert(i)
                DG2.Item(2, i).Value = DtSallings.Rows(j)(0)
                DG2.Item(5, i).Value = kthe_Emrin_sintetik(DtSallings.Rows(j)(0))
                DG2.Item(6, i).Value = _kthe_Sintetik_Sum_Poc("POC", DtSallings.Rows(j)(0), "D")
                DG2.Item(7, i).Value = _kthe_Sintetik_Sum_Poc("POC", DtSallings.Rows(j)(0), "P")

                DG2.Item(8, i).Value = _kthe_Sintetik_Sum_Poc("TEK", DtSallings.Rows(j)(0), "D")
                DG2.Item(9, i).Value = _kthe_Sintetik_Sum_Poc("TEK", DtSallings.Rows(j)(0), "P")

                DG2.Item(10, i).Value = _kthe_Sintetik_Sum_Poc("VKUP", DtSallings.Rows(j)(0), "D")
                DG2.Item(11, i).Value = _kthe_Sintetik_Sum_Poc("VKUP", DtSallings.Rows(j)(0), "P")
                '------------------------------------------------------------
                If (DG2.Item(10, i).Value) - DG2.Item(11, i).Value > 0 Then
                    ' Only the larger side keeps the difference: VKUP D 1500 and P 400 give debit
                    ' 1100 and credit 0, while D 400 and P 1500 give debit 0 and credit 1100. The
                    ' cells hold Objects, so this subtraction is late-bound.
                    Vlera_Debi = DG2.Item(10, i).Value - DG2.Item(11, i).Value
                    Vlera_Kredi = 0
                ElseIf (DG2.Item(11, i).Value) - DG2.Item(10, i).Value > 0 Then
                    Vlera_Kredi = DG2.Item(11, i).Value - DG2.Item(10, i).Value
                    Vlera_Debi = 0
                End If
                DG2.Item(12, i).Value = Vlera_Debi
                DG2.Item(13, i).Value = Vlera_Kredi
                i += 1
VijoNeKontin:
            Next
        End If
        ' rowIndex is the number of account rows shown, so the total row lands directly below
        ' them, or at index 0 when none were added.
        rowIndex = i

        ' Called before the total row is written from Poc_Dol through Sal_Pob; those fields are
        ' used as they stand after this call, not summed from the DG2 rows above.
        mat_Shumat_Gjithsej_Analitika()
        DG2.Rows.Insert(rowIndex)

        ' The label follows _gjuha(); any value other than "sq" or "tr" gets the same text as
        ' "mk", and under Option Compare Text these tests ignore case.
        If _gjuha() = "mk" Then
            DG2.Item(5, rowIndex).Value = "Вкупно : "
        ElseIf _gjuha() = "sq" Then
            DG2.Item(5, rowIndex).Value = "Gjithsejt : "
        ElseIf _gjuha() = "tr" Then
            DG2.Item(5, rowIndex).Value = "Toplam : "
        Else
            DG2.Item(5, rowIndex).Value = "Вкупно : "
        End If
        DG2.Item(6, rowIndex).Value = Poc_Dol
        DG2.Item(7, rowIndex).Value = Poc_Pob
        DG2.Item(8, rowIndex).Value = Tek_Dol
        DG2.Item(9, rowIndex).Value = Tek_Pob
        DG2.Item(10, rowIndex).Value = Vkup_Dol
        DG2.Item(11, rowIndex).Value = Vkup_Pob
        DG2.Item(12, rowIndex).Value = Sal_Dol
        DG2.Item(13, rowIndex).Value = Sal_Pob


        ' The total row is shaded and set in an 11-point bold font created here, one size larger
        ' than the shared header font.
        DG2.Rows(rowIndex).DefaultCellStyle.BackColor = Color.LightBlue
        Dim __bold_sint As New System.Drawing.Font("Microsoft Sans Serif", 11, System.Drawing.FontStyle.Bold)
        DG2.Rows(rowIndex).DefaultCellStyle.Font = __bold_sint

    End Sub
#End Region

    ''' <summary>
    ''' Mode 3, the synthetic-account list. The handler shows columns 0 to 4 first, and the fill
    ''' then hides 0, 1, 3 and 4 again, leaving the code column 2 visible.
    ''' </summary>
    Private Sub RadMenuItem4_Click(ByVal sender As System.Object,
                                   ByVal e As System.EventArgs) _
    Handles RadMenuItem4.Click
        Par_llojzaklucni = 3
        DG2.Columns(0).Visible = True
        DG2.Columns(1).Visible = True
        DG2.Columns(2).Visible = True
        DG2.Columns(3).Visible = True
        DG2.Columns(4).Visible = True
        DG2.Rows.Clear()
        Mbush_Sitetik()
    End Sub

    ''' <summary>
    ''' Mode 10, DG rows under synthetic headers; the fill hides columns 0 and 1 again, so columns 2
    ''' to 4 remain visible.
    ''' </summary>
    Private Sub RadMenuItem9_Click(ByVal sender As System.Object,
                                ByVal e As System.EventArgs) _
    Handles RadMenuItem9.Click
        Par_llojzaklucni = 10
        DG2.Columns(0).Visible = True
        DG2.Columns(1).Visible = True

        DG2.Columns(2).Visible = True
        DG2.Columns(3).Visible = True
        DG2.Columns(4).Visible = True
        DG2.Rows.Clear()
        Mbush_Analitik_Sitetik()

    End Sub

#Region " MBUSH DG2 GRID ANALITIK SIPAS SITETIK "
    ''' <summary>
    ''' Copies every row of DG into DG2, then, for each synthetic code in ascending order, inserts
    ''' one shaded header row directly above the first DG2 row whose column 2 holds that code.
    ''' Unlike Mbush_Sitetik, codes are not filtered by zero sums and no total row is added; a code
    ''' that matches no row gets no header.
    ''' </summary>
    Public Sub Mbush_Analitik_Sitetik()
        DG2.Columns(0).Visible = False
        DG2.Columns(1).Visible = False
        DG2.Columns(4).Visible = True

        Dim Dr_Selling As MySqlDataAdapter
        Dim Cn_Selling As MySqlConnection

        Dim i As Integer = 0
        Dim j As Integer

        Dim DtSallings As DataTable
        Dim Sql As String

        Sql = ""

        DG2.Rows.Clear()

        '----------------------------------------   

        Sql = "SELECT " & _
         "konplan_sint.Sint_ID_Kod " & _
                    "FROM " & _
                      "konplan_sint ORDER BY konplan_sint.Sint_ID_Kod ASC"


        Cn_Selling = New MySqlConnection(My.Settings.DBConnStr)
        DtSallings = New DataTable
        Cn_Selling.Open()
        Dim command As MySqlCommand

        command = New MySqlCommand
        DtSallings.Clear()

        Dr_Selling = New MySqlDataAdapter(Sql, Cn_Selling)
        Try
            Dr_Selling.Fill(DtSallings)
        Finally
            Cn_Selling.Close()
        End Try
        '----------------------------------------


        DG2.Rows.Clear()

        ' Copies cell by cell by index, so DG2 needs at least as many columns as DG; each value
        ' goes through NotNull with 0 as its second argument.
        For i = 0 To DG.Rows.Count - 1
            DG2.Rows.Insert(i)
            For j = 0 To DG.Columns.Count - 1
                DG2.Item(j, i).Value = NotNull(DG.Item(j, i).Value, 0)
            Next
        Next

        Dim Vlera_Debi As Double
        Dim Vlera_Kredi As Double
        Vlera_Debi = 0
        Vlera_Kredi = 0

        Dim Kont_Sint_varg As String

        Kont_Sint_varg = ""
        ' Example: rows with codes 100, 100, 120 in column 2 become H100, 100, 100, 120 after code
        ' 100, then H100, 100, 100, H120, 120 after code 120, because each Insert shifts the
        ' matched row and everything below it down by one.
        If DG.Rows.Count > 0 Then

            For j = 0 To DtSallings.Rows.Count - 1

                Kont_Sint_varg = DtSallings.Rows(j)(0)

                '--------------------------------
                For k = 0 To DG2.Rows.Count - 1

                    ' Only the first match gets a header (Exit For below), so rows of one code
                    ' must be adjacent in DG to sit under it; a later, separate run of the same
                    ' code gets none.
                    If Kont_Sint_varg = DG2.Item(2, k).Value Then

                        Vlera_Debi = 0
                        Vlera_Kredi = 0

                        ' The loop bound was fixed before this Insert, so the row pushed past it
                        ' is never scanned; that is harmless because the loop exits right after
                        ' filling the header.
                        DG2.Rows.Insert(k)
                        DG2.Item(2, k).Value = Kont_Sint_varg

                        DG2.Item(5, k).Value = kthe_Emrin_sintetik(DtSallings.Rows(j)(0))

                        DG2.Item(6, k).Value = _kthe_Sintetik_Sum_Poc("POC", DtSallings.Rows(j)(0), "D")
                        DG2.Item(7, k).Value = _kthe_Sintetik_Sum_Poc("POC", DtSallings.Rows(j)(0), "P")

                        DG2.Item(8, k).Value = _kthe_Sintetik_Sum_Poc("TEK", DtSallings.Rows(j)(0), "D")
                        DG2.Item(9, k).Value = _kthe_Sintetik_Sum_Poc("TEK", DtSallings.Rows(j)(0), "P")

                        DG2.Item(10, k).Value = _kthe_Sintetik_Sum_Poc("VKUP", DtSallings.Rows(j)(0), "D")
                        DG2.Item(11, k).Value = _kthe_Sintetik_Sum_Poc("VKUP", DtSallings.Rows(j)(0), "P")
                        '------------------------------------------------------------
                        If (DG2.Item(10, k).Value) - DG2.Item(11, k).Value > 0 Then
                            Vlera_Debi = DG2.Item(10, k).Value - DG2.Item(11, k).Value
                            Vlera_Kredi = 0
                        ElseIf (DG2.Item(11, k).Value) - DG2.Item(10, k).Value > 0 Then
                            Vlera_Kredi = DG2.Item(11, k).Value - DG2.Item(10, k).Value
                            Vlera_Debi = 0
                        End If
                        DG2.Item(12, k).Value = Vlera_Debi
                        DG2.Item(13, k).Value = Vlera_Kredi

                        DG2.Rows(k).DefaultCellStyle.BackColor = Color.LightBlue

                        Dim __bold_sint As System.Drawing.Font = _fontKokaSint

                        DG2.Rows(k).DefaultCellStyle.Font = __bold_sint

                        Exit For
                    End If
                Next
            Next
        End If
    End Sub
#End Region

#Region " MBUSH DG2 GRID ANALITIK SIPAS GRUPA "
    ''' <summary>
    ''' Uses the same copy-and-insert scheme as Mbush_Analitik_Sitetik, but keyed on account groups.
    ''' Each group from konplan_grupa gets a LightSalmon header above the first DG2 row whose column
    ''' 1 equals it, filled with the group name and the group helpers' sums.
    ''' </summary>
    Public Sub Mbush_Analitik_Grupa()
        DG2.Columns(0).Visible = True
        DG2.Columns(1).Visible = True
       
        DG2.Columns(4).Visible = True

        Dim Dr_Grupa As MySqlDataAdapter
        Dim Cn_Grupa As MySqlConnection

        Dim i As Integer = 0
        Dim j As Integer

        Dim DtGrupa As DataTable

        Dim sql As String

        Dim Grupa_Konto_Korent As String
        DG2.Rows.Clear()

        '----------------------------------------   

        sql = "SELECT " & _
         "konplan_grupa.Grupa_konto " & _
                    "FROM " & _
                      "konplan_grupa ORDER BY konplan_grupa.Grupa_konto ASC"


        Cn_Grupa = New MySqlConnection(My.Settings.DBConnStr)
        DtGrupa = New DataTable
        Cn_Grupa.Open()
        Dim command As MySqlCommand

        command = New MySqlCommand
        DtGrupa.Clear()

        Dr_Grupa = New MySqlDataAdapter(sql, Cn_Grupa)
        Try
            Dr_Grupa.Fill(DtGrupa)
        Finally
            Cn_Grupa.Close()
        End Try
        '----------------------------------------


        DG2.Rows.Clear()
        Dim Vlera_Debi As Double
        Dim Vlera_Kredi As Double
        Vlera_Kredi = 0
        Vlera_Debi = 0
        ' DG rows are copied first so that the header search below runs over them; the header rows
        ' are then inserted between the copies.
        For i = 0 To DG.Rows.Count - 1
            DG2.Rows.Insert(i)
            For j = 0 To DG.Columns.Count - 1
                DG2.Item(j, i).Value = NotNull(DG.Item(j, i).Value, 0)
            Next
        Next

        Grupa_Konto_Korent = ""

        If DG.Rows.Count > 0 Then

            For j = 0 To DtGrupa.Rows.Count - 1
                Grupa_Konto_Korent = DtGrupa.Rows(j)(0)

                For k = 0 To DG2.Rows.Count - 1

                    ' Column 1 of the copied rows carries the group; the match ignores case under
                    ' Option Compare Text, and only the first matching row is preceded by a
                    ' header.
                    If Grupa_Konto_Korent = DG2.Item(1, k).Value Then

                        Vlera_Kredi = 0
                        Vlera_Debi = 0

                        DG2.Rows.Insert(k)
                        DG2.Item(1, k).Value = Grupa_Konto_Korent

                        DG2.Item(5, k).Value = kthe_Emrin_Grupa(DtGrupa.Rows(j)(0))

                        DG2.Item(6, k).Value = _kthe_Grupa_Sum_Poc("POC", DtGrupa.Rows(j)(0), "D")
                        DG2.Item(7, k).Value = _kthe_Grupa_Sum_Poc("POC", DtGrupa.Rows(j)(0), "P")

                        DG2.Item(8, k).Value = _kthe_Grupa_Sum_Poc("TEK", DtGrupa.Rows(j)(0), "D")
                        DG2.Item(9, k).Value = _kthe_Grupa_Sum_Poc("TEK", DtGrupa.Rows(j)(0), "P")

                        DG2.Item(10, k).Value = _kthe_Grupa_Sum_Poc("VKUP", DtGrupa.Rows(j)(0), "D")
                        DG2.Item(11, k).Value = _kthe_Grupa_Sum_Poc("VKUP", DtGrupa.Rows(j)(0), "P")
                        '------------------------------------------------------------
                        If (DG2.Item(10, k).Value) - DG2.Item(11, k).Value > 0 Then
                            Vlera_Debi = DG2.Item(10, k).Value - DG2.Item(11, k).Value
                            Vlera_Kredi = 0
                        ElseIf (DG2.Item(11, k).Value) - DG2.Item(10, k).Value > 0 Then
                            Vlera_Kredi = DG2.Item(11, k).Value - DG2.Item(10, k).Value
                            Vlera_Debi = 0
                        End If
                        DG2.Item(12, k).Value = Vlera_Debi
                        DG2.Item(13, k).Value = Vlera_Kredi

                        DG2.Rows(k).DefaultCellStyle.BackColor = Color.LightSalmon

                        Dim __bold_sint As System.Drawing.Font = _fontKokaSint

                        DG2.Rows(k).DefaultCellStyle.Font = __bold_sint

                        Exit For
                    End If
                Next
            Next
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Mode 11, DG rows under account-group headers; the fill keeps columns 0, 1 and 4 visible.
    ''' </summary>
    Private Sub RadMenuItem10_Click(ByVal sender As System.Object,
                                 ByVal e As System.EventArgs) _
    Handles RadMenuItem10.Click
        Par_llojzaklucni = 11
        DG2.Columns(0).Visible = True
        DG2.Columns(1).Visible = True
        DG2.Columns(2).Visible = True
        DG2.Columns(3).Visible = True
        DG2.Columns(4).Visible = True
        DG2.Rows.Clear()
        Mbush_Analitik_Grupa()

    End Sub

    ''' <summary>
    ''' Mode 12, synthetic accounts under group headers; the fill then hides columns 0, 3 and 4.
    ''' </summary>
    Private Sub RadMenuItem11_Click(ByVal sender As System.Object,
                                 ByVal e As System.EventArgs) _
    Handles RadMenuItem11.Click
        Par_llojzaklucni = 12
        DG2.Columns(0).Visible = True
        DG2.Columns(1).Visible = True
        DG2.Columns(2).Visible = True
        DG2.Columns(3).Visible = True
        DG2.Columns(4).Visible = True
        DG2.Rows.Clear()
        Mbush_SitetikаGrupa()
    End Sub

    ''' <summary>
    ''' Builds a two-level list. First come the synthetic rows as in Mbush_Sitetik, with zero-sum
    ''' accounts skipped but here in ascending order, each tagged in column 1 with the first two
    ''' characters of its code. Then each group from konplan_grupa gets a header above the first row
    ''' whose column 1 matches. DG contributes no rows, only the non-empty gate.
    ''' </summary>
    Public Sub Mbush_SitetikаGrupa()
        DG2.Columns(0).Visible = False
        DG2.Columns(1).Visible = True
        DG2.Columns(2).Visible = True
        DG2.Columns(3).Visible = False
        DG2.Columns(4).Visible = False

        Dim Dr_Sitetik As MySqlDataAdapter
        Dim Cn_Sitetik As MySqlConnection

        Dim i As Integer = 0
        Dim DtSitetik As DataTable
        Dim sql As String

        DG2.Rows.Clear()
        '----------------------------------------  
        sql = "SELECT " & _
         "konplan_sint.Sint_ID_Kod " & _
                    "FROM " & _
                      "konplan_sint ORDER BY konplan_sint.Sint_ID_Kod ASC"

        Cn_Sitetik = New MySqlConnection(My.Settings.DBConnStr)
        DtSitetik = New DataTable
        Cn_Sitetik.Open()
        Dim command As MySqlCommand

        command = New MySqlCommand
        DtSitetik.Clear()

        Dr_Sitetik = New MySqlDataAdapter(sql, Cn_Sitetik)
        Try
            Dr_Sitetik.Fill(DtSitetik)
        Finally
            Cn_Sitetik.Close()
        End Try

        Dim Vlera_Debi As Double
        Dim Vlera_Kredi As Double
        Vlera_Kredi = 0
        Vlera_Debi = 0
        If DG.Rows.Count > 0 Then
            For j As Integer = 0 To DtSitetik.Rows.Count - 1
                Vlera_Kredi = 0
                Vlera_Debi = 0
                '----------------------------------------
                If _kthe_Sintetik_Sum_Poc("POC", DtSitetik.Rows(j)(0), "D") = 0 And _kthe_Sintetik_Sum_Poc("POC", DtSitetik.Rows(j)(0), "P") = 0 _
                And _kthe_Sintetik_Sum_Poc("TEK", DtSitetik.Rows(j)(0), "D") = 0 And _kthe_Sintetik_Sum_Poc("TEK", DtSitetik.Rows(j)(0), "P") = 0 _
                And _kthe_Sintetik_Sum_Poc("VKUP", DtSitetik.Rows(j)(0), "D") = 0 And _kthe_Sintetik_Sum_Poc("VKUP", DtSitetik.Rows(j)(0), "P") = 0 _
                And _kthe_Sintetik_Sum_Poc("SALDO", DtSitetik.Rows(j)(0), "D") = 0 And _kthe_Sintetik_Sum_Poc("SALDO", DtSitetik.Rows(j)(0), "P") = 0 Then
                    GoTo VijoNeKontin
                End If

                DG2.Rows.Insert(i)
                ' Column 1 gets the two-character prefix that the group pass matches on, e.g. code
                ' 101 gives 10; a code shorter than two characters makes Substring throw
                ' ArgumentOutOfRangeException.
                DG2.Item(1, i).Value = DtSitetik.Rows(j)(0).ToString.Substring(0, 2)
                DG2.Item(2, i).Value = DtSitetik.Rows(j)(0)

                DG2.Item(5, i).Value = kthe_Emrin_sintetik(DtSitetik.Rows(j)(0))
                DG2.Item(6, i).Value = _kthe_Sintetik_Sum_Poc("POC", DtSitetik.Rows(j)(0), "D")
                DG2.Item(7, i).Value = _kthe_Sintetik_Sum_Poc("POC", DtSitetik.Rows(j)(0), "P")

                DG2.Item(8, i).Value = _kthe_Sintetik_Sum_Poc("TEK", DtSitetik.Rows(j)(0), "D")
                DG2.Item(9, i).Value = _kthe_Sintetik_Sum_Poc("TEK", DtSitetik.Rows(j)(0), "P")

                DG2.Item(10, i).Value = _kthe_Sintetik_Sum_Poc("VKUP", DtSitetik.Rows(j)(0), "D")
                DG2.Item(11, i).Value = _kthe_Sintetik_Sum_Poc("VKUP", DtSitetik.Rows(j)(0), "P")
                '------------------------------------------------------------
                If (DG2.Item(10, i).Value) - DG2.Item(11, i).Value > 0 Then
                    Vlera_Debi = DG2.Item(10, i).Value - DG2.Item(11, i).Value
                    Vlera_Kredi = 0
                ElseIf (DG2.Item(11, i).Value) - DG2.Item(10, i).Value > 0 Then
                    Vlera_Kredi = DG2.Item(11, i).Value - DG2.Item(10, i).Value
                    Vlera_Debi = 0
                End If
                DG2.Item(12, i).Value = Vlera_Debi
                DG2.Item(13, i).Value = Vlera_Kredi
                i += 1
VijoNeKontin:
            Next
            '-------------------------------------------------------------Mbush Grupa
            Dim Grupa_konto As String
            Dim DrGruaa As MySqlDataAdapter
            Dim CnGrupa As MySqlConnection
            Dim DtGruaa As DataTable

            sql = "SELECT " & _
              "konplan_grupa.Grupa_konto " & _
                         "FROM " & _
                           "konplan_grupa ORDER BY konplan_grupa.Grupa_konto ASC"

            ' The group list is read only after all synthetic rows exist, because the group
            ' headers are placed by searching those rows.
            CnGrupa = New MySqlConnection(My.Settings.DBConnStr)
            DtGruaa = New DataTable

            CnGrupa.Open()
            DtGruaa.Clear()

            DrGruaa = New MySqlDataAdapter(sql, CnGrupa)
            Try
                DrGruaa.Fill(DtGruaa)
            Finally
                CnGrupa.Close()
            End Try
            Grupa_konto = ""

            ' Groups whose code matches no prefix in column 1 get no header, and a group heads
            ' only the run that starts at its first matching row.
            For J = 0 To DtGruaa.Rows.Count - 1
                Grupa_konto = DtGruaa.Rows(J)(0)
                For k = 0 To DG2.Rows.Count - 1

                    ' Example: rows for 100, 101 and 120 carry 10, 10 and 12 in column 1; group 10
                    ' inserts its header at 0, shifting 120 to index 3, and group 12 then inserts
                    ' its header at 3, above 120.
                    If Grupa_konto = DG2.Item(1, k).Value Then

                        Vlera_Kredi = 0
                        Vlera_Debi = 0

                        ' The group header leaves column 2 empty and takes its name and sums from
                        ' the group helpers rather than the synthetic ones.
                        DG2.Rows.Insert(k)
                        DG2.Item(1, k).Value = Grupa_konto
                        DG2.Item(5, k).Value = kthe_Emrin_Grupa(DtGruaa.Rows(J)(0))

                        DG2.Item(6, k).Value = _kthe_Grupa_Sum_Poc("POC", DtGruaa.Rows(J)(0), "D")
                        DG2.Item(7, k).Value = _kthe_Grupa_Sum_Poc("POC", DtGruaa.Rows(J)(0), "P")

                        DG2.Item(8, k).Value = _kthe_Grupa_Sum_Poc("TEK", DtGruaa.Rows(J)(0), "D")
                        DG2.Item(9, k).Value = _kthe_Grupa_Sum_Poc("TEK", DtGruaa.Rows(J)(0), "P")

                        DG2.Item(10, k).Value = _kthe_Grupa_Sum_Poc("VKUP", DtGruaa.Rows(J)(0), "D")
                        DG2.Item(11, k).Value = _kthe_Grupa_Sum_Poc("VKUP", DtGruaa.Rows(J)(0), "P")
                        '------------------------------------------------------------
                        If (DG2.Item(10, k).Value) - DG2.Item(11, k).Value > 0 Then
                            Vlera_Debi = DG2.Item(10, k).Value - DG2.Item(11, k).Value
                            Vlera_Kredi = 0
                        ElseIf (DG2.Item(11, k).Value) - DG2.Item(10, k).Value > 0 Then
                            Vlera_Kredi = DG2.Item(11, k).Value - DG2.Item(10, k).Value
                            Vlera_Debi = 0
                        End If
                        DG2.Item(12, k).Value = Vlera_Debi
                        DG2.Item(13, k).Value = Vlera_Kredi
                        DG2.Rows(k).DefaultCellStyle.BackColor = Color.LightSalmon

                        Dim __bold_sint As System.Drawing.Font = _fontKokaSint

                        DG2.Rows(k).DefaultCellStyle.Font = __bold_sint

                        Exit For
                    End If
                Next
            Next
        End If
    End Sub

End Class
