' Keeps three annex grids (DG_Zal, DG_IPDO, DG_IPDO_P) consistent while the user edits them, and
' saves the declaration with its annexes. After each cell edit, typed columns are coerced to a
' number or a date, and mbushshumat is called. Entering a row renumbers column 0, and Delete
' removes the current row. Button6 writes the formula text from controls f1..f32 into fin_formula
' and then reloads the form. Button2 saves the header through Snimi_Insert or Update_Insert, and
' only if the shared snimiInsertUspeh flag is True does it replace the annex rows for the FID and
' close.
Option Compare Text

Imports System.Windows.Forms.Form
Imports IniFile
Imports System.Management
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.ReportViewer.WinForms
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Excel
Imports System.Drawing.Color
Imports Telerik.WinControls.UI

Partial Public Class fin_DDV_prijava
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Success flag for the last header save. Snimi_Insert clears it before trying and sets it only
    ''' after the insert succeeds. Button2 reads it after Snimi_Insert and after Update_Insert to
    ''' decide whether to touch the annex rows.
    ''' </summary>
    Private snimiInsertUspeh As Boolean

    ''' <summary>
    ''' Only the column being edited is normalized. Columns 1 and 2 are left as typed. Columns 3 and
    ''' 4 become Double, or 0 when not numeric, and column 5 becomes a Date or is cleared. For
    ''' example, "12.5" in column 3 is stored as 12.5, and "abc" is stored as 0.
    ''' </summary>
    Private Sub DG_Zal_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Zal.CellEndEdit
        Select Case DG_Zal.CurrentCell.ColumnIndex()
            Case 1

            Case 2

            Case 3
                If IsNumeric(DG_Zal.Item(3, DG_Zal.CurrentRow.Index).Value) Then
                    ' Writing the converted value back replaces the typed string with a real
                    ' Double, so later readers of the cell get a number and not text.
                    Dim t3 As Double = CType(DG_Zal.Item(3, DG_Zal.CurrentRow.Index).Value, Double)
                    DG_Zal.Item(3, DG_Zal.CurrentRow.Index).Value = t3
                Else
                    DG_Zal.Item(3, DG_Zal.CurrentRow.Index).Value = 0
                End If
            Case 4
                If IsNumeric(DG_Zal.Item(4, DG_Zal.CurrentRow.Index).Value) Then
                    Dim t4 As Double = CType(DG_Zal.Item(4, DG_Zal.CurrentRow.Index).Value, Double)
                    DG_Zal.Item(4, DG_Zal.CurrentRow.Index).Value = t4
                Else
                    DG_Zal.Item(4, DG_Zal.CurrentRow.Index).Value = 0
                End If
            Case 5
                If IsDate(DG_Zal.Item(5, DG_Zal.CurrentRow.Index).Value) Then
                    Dim t5 As Date = CType(DG_Zal.Item(5, DG_Zal.CurrentRow.Index).Value, Date)
                    DG_Zal.Item(5, DG_Zal.CurrentRow.Index).Value = t5
                Else
                    ' An unparseable date is cleared instead of being zeroed, so the cell ends up
                    ' empty.
                    DG_Zal.Item(5, DG_Zal.CurrentRow.Index).Value = Nothing
                End If
        End Select
        ' Runs after every edit, including edits to the pass-through columns 1 and 2.
        mbushshumat()

    End Sub

    ''' <summary>
    ''' Delete removes the current row. Any exception from Remove, for example when no row is
    ''' current or the current row is the uncommitted new row, is discarded silently.
    ''' </summary>
    Private Sub DG_Zal_KeyDown(sender As Object, e As KeyEventArgs) Handles DG_Zal.KeyDown
        If DG_Zal.Rows.Count() > 0 Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        DG_Zal.Rows.Remove(DG_Zal.CurrentRow)
                End Select
            Catch ex As Exception
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Renumbers every row 1..n in column 0 each time any row is entered, so numbering only catches
    ''' up after a deletion when a row is next entered. When the grid allows adding rows, Rows.Count
    ''' includes the new-row placeholder, which also gets a number.
    ''' </summary>
    Private Sub DG_Zal_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Zal.RowEnter
        For i As Integer = 0 To DG_Zal.Rows.Count - 1 Step +1
            DG_Zal.Item(0, i).Value = i + 1
        Next

    End Sub

    ''' <summary>
    ''' Same pattern as DG_Zal, but columns 1 to 3 pass through unchanged, column 4 is a date
    ''' (cleared when invalid) and column 5 is numeric (0 when invalid).
    ''' </summary>
    Private Sub DG_IPDO_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DG_IPDO.CellEndEdit
        Select Case DG_IPDO.CurrentCell.ColumnIndex()
            Case 1

            Case 2

            Case 3

            Case 4
                If IsDate(DG_IPDO.Item(4, DG_IPDO.CurrentRow.Index).Value) Then
                    Dim t3 As Date = CType(DG_IPDO.Item(4, DG_IPDO.CurrentRow.Index).Value, Date)
                    DG_IPDO.Item(4, DG_IPDO.CurrentRow.Index).Value = t3
                Else
                    DG_IPDO.Item(4, DG_IPDO.CurrentRow.Index).Value = Nothing
                End If
            Case 5
                If IsNumeric(DG_IPDO.Item(5, DG_IPDO.CurrentRow.Index).Value) Then
                    Dim t5 As Double = CType(DG_IPDO.Item(5, DG_IPDO.CurrentRow.Index).Value, Double)
                    DG_IPDO.Item(5, DG_IPDO.CurrentRow.Index).Value = t5
                Else
                    DG_IPDO.Item(5, DG_IPDO.CurrentRow.Index).Value = 0
                End If
        End Select
        ' Called after every edit, regardless of which column changed.
        mbushshumat()

    End Sub

    ''' <summary>
    ''' Same Delete handling as DG_Zal; failures of Remove are swallowed.
    ''' </summary>
    Private Sub DG_IPDO_KeyDown(sender As Object, e As KeyEventArgs) Handles DG_IPDO.KeyDown
        If DG_IPDO.Rows.Count() > 0 Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        DG_IPDO.Rows.Remove(DG_IPDO.CurrentRow)
                End Select
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the 1-based sequence in column 0 for all rows on every row entry.
    ''' </summary>
    Private Sub DG_IPDO_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG_IPDO.RowEnter
        For i As Integer = 0 To DG_IPDO.Rows.Count - 1 Step +1
            DG_IPDO.Item(0, i).Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Column 4 is a date, and columns 5 and 6 are both numeric with a fallback of 0. Columns 1 to
    ''' 3 are kept as typed.
    ''' </summary>
    Private Sub DG_IPDO_P_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DG_IPDO_P.CellEndEdit
        Select Case DG_IPDO_P.CurrentCell.ColumnIndex()
            Case 1

            Case 2

            Case 3

            Case 4
                If IsDate(DG_IPDO_P.Item(4, DG_IPDO_P.CurrentRow.Index).Value) Then
                    Dim t3 As Date = CType(DG_IPDO_P.Item(4, DG_IPDO_P.CurrentRow.Index).Value, Date)
                    DG_IPDO_P.Item(4, DG_IPDO_P.CurrentRow.Index).Value = t3
                Else
                    DG_IPDO_P.Item(4, DG_IPDO_P.CurrentRow.Index).Value = Nothing
                End If
            Case 5
                If IsNumeric(DG_IPDO_P.Item(5, DG_IPDO_P.CurrentRow.Index).Value) Then
                    Dim t5 As Double = CType(DG_IPDO_P.Item(5, DG_IPDO_P.CurrentRow.Index).Value, Double)
                    DG_IPDO_P.Item(5, DG_IPDO_P.CurrentRow.Index).Value = t5
                Else
                    DG_IPDO_P.Item(5, DG_IPDO_P.CurrentRow.Index).Value = 0
                End If
            Case 6
                If IsNumeric(DG_IPDO_P.Item(6, DG_IPDO_P.CurrentRow.Index).Value) Then
                    Dim t6 As Double = CType(DG_IPDO_P.Item(6, DG_IPDO_P.CurrentRow.Index).Value, Double)
                    DG_IPDO_P.Item(6, DG_IPDO_P.CurrentRow.Index).Value = t6
                Else
                    DG_IPDO_P.Item(6, DG_IPDO_P.CurrentRow.Index).Value = 0
                End If
        End Select
        ' Called after every edit, as in the other two grids.
        mbushshumat()

    End Sub

    Private Sub DG_IPDO_P_KeyDown(sender As Object, e As KeyEventArgs) Handles DG_IPDO_P.KeyDown
        If DG_IPDO_P.Rows.Count() > 0 Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        DG_IPDO_P.Rows.Remove(DG_IPDO_P.CurrentRow)
                End Select
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub DG_IPDO_P_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG_IPDO_P.RowEnter
        For i As Integer = 0 To DG_IPDO_P.Rows.Count - 1 Step +1
            DG_IPDO_P.Item(0, i).Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' For AOP 1 to 32, a recursive Controls.Find looks through nested containers for a control
    ''' named "f" plus the number. A formula is stored only when exactly one such control exists. A
    ''' match that is not an UltraTextEditor throws InvalidCastException on the cast.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        For aop As Integer = 1 To 32 Step +1
            If Controls.Find("f" & aop, True).Count() = 1 Then
                Dim txt As UltraTextEditor = CType(Controls.Find("f" & aop, True)(0), UltraTextEditor)
                ' Each call opens and closes its own connection, so a full pass is up to 32
                ' separate updates with no transaction around them.
                _Update_Formula(aop, txt.Text)
            End If
        Next
        ' Reloads only after all formulas are written, then returns both tab controls to their
        ' first tab.
        Refresh_TeDhenat()
        UltraTabControl1.SelectedTab = UltraTabControl1.Tabs(0)
        utab2.SelectedTab = utab2.Tabs(0)
    End Sub
    ''' <summary>
    ''' Updates the formula of the DDV row whose For_AOP matches. If no row matches, nothing changes
    ''' and no error is raised. Failures are shown in a message box and not rethrown, so the loop in
    ''' Button6 carries on with the next AOP.
    ''' </summary>
    Public Sub _Update_Formula(ByVal AOP As Integer, ByVal Formula As String)
        Dim MyConn5 As MySqlConnection = Nothing
        Try
            Dim MyCmd5 As MySqlCommand
            MyConn5 = New MySqlConnection(My.Settings.DBConnStr)
            MyCmd5 = New MySqlCommand
            Dim sqlQuery As String = "UPDATE fin_formula SET For_Formula = @For_Formula WHERE For_TIP='DDV' AND For_AOP=@For_AOP"
            MyConn5.Open()
            With MyCmd5
                .CommandText = sqlQuery
                .Connection = MyConn5
                .Parameters.AddWithValue("@For_Formula", Formula)
                .Parameters.AddWithValue("@For_AOP", AOP)
                .ExecuteNonQuery()
            End With
            MyConn5.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' Dispose in Finally releases the connection on the error path too, where the Close
            ' above was skipped.
            If MyConn5 IsNot Nothing Then MyConn5.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Order matters: first the header, then the annex rows for the FID are deleted, then the three
    ''' grids are rewritten under that FID. Deleting first keeps repeated saves from duplicating
    ''' annex rows. Inserts use newfid, and updates use Par_OLDFID.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Under Option Compare Text this comparison ignores case, so "Insert" and "INSERT" also
        ' take the insert branch.
        If Par_Llojforme = "insert" Then
            ' Snimi_Insert shows its own errors and returns normally; after a failed insert the
            ' schedule steps and Close are skipped.
            Snimi_Insert()
            If Not snimiInsertUspeh Then Exit Sub
            Brishi_shtojc_sipas_FID(newfid)
            snimi_zaliha_shtojc(newfid)
            snimi_IPDO_shtojc(newfid)
            snimi_IPDOP_shtojc(newfid)
            Close()
        Else
            Update_Insert(Par_DokID)
            ' Relies on the flag left by Update_Insert; when it is False, the annexes stay
            ' untouched and the form stays open.
            If Not snimiInsertUspeh Then Exit Sub
            Brishi_shtojc_sipas_FID(Par_OLDFID)
            snimi_zaliha_shtojc(Par_OLDFID)
            snimi_IPDO_shtojc(Par_OLDFID)
            snimi_IPDOP_shtojc(Par_OLDFID)
            Close()
        End If
    End Sub
    ''' <summary>
    ''' Inserts one fin_ddv_prijavi row from the form fields. The checkboxes are sent as 1 or 0, the
    ''' dates as text, the 32 amounts a1..a32 and p1..p8 through rumb, and the accountant fields
    ''' from application settings.
    ''' </summary>
    Public Sub Snimi_Insert()
        Dim c31int As Integer
        If c31.Checked Then
            c31int = 1
        Else
            c31int = 0
        End If
        Dim c32int As Integer
        If c32.Checked Then
            c32int = 1
        Else
            c32int = 0
        End If
        Dim MyConn As MySqlConnection = Nothing
        ' Clearing the flag before the attempt keeps a True from an earlier save from letting a
        ' failed insert through.
        snimiInsertUspeh = False
        Try
            Dim MyCmd As MySqlCommand
            MyConn = New MySqlConnection(My.Settings.DBConnStr)
            MyCmd = New MySqlCommand
            ' The statement has 53 columns and 53 placeholders in matching order. Parameters are
            ' bound by name, so the AddWithValue order below does not matter, but every
            ' placeholder needs a parameter with exactly that name.
            Dim sqlQuery As String = "INSERT INTO fin_ddv_prijavi (ddv_EDB,ddv_OD,ddv_DO,ddv_Rok,ddv_Datum,ddv_kvartal,ddv_fid,ddv_1,ddv_2,ddv_3,ddv_4,ddv_5,ddv_6,ddv_7,ddv_8,ddv_9,ddv_10,ddv_11,ddv_12,ddv_13,ddv_14,ddv_15,ddv_16,ddv_17,ddv_18,ddv_19,ddv_20,ddv_21,ddv_22,ddv_23,ddv_24,ddv_25,ddv_26,ddv_27,ddv_28,ddv_29,ddv_30,ddv_31,ddv_32,ddv_31c,ddv_32c,ddv_p1,ddv_p2,ddv_p3,ddv_p4,ddv_p5,ddv_p6,ddv_p7,ddv_p8, ddv_smet_ime, ddv_smet_Prezime, ddv_smet_EMBG, ddv_smet_svojstvo) " & _
                                     " VALUES (@ddv_EDB,@ddv_OD,@ddv_DO,@ddv_Rok,@ddv_Datum,@ddv_kvartal,@ddv_fid,@ddv_1,@ddv_2,@ddv_3,@ddv_4,@ddv_5,@ddv_6,@ddv_7,@ddv_8,@ddv_9,@ddv_10,@ddv_11,@ddv_12,@ddv_13,@ddv_14,@ddv_15,@ddv_16,@ddv_17,@ddv_18,@ddv_19,@ddv_20,@ddv_21,@ddv_22,@ddv_23,@ddv_24,@ddv_25,@ddv_26,@ddv_27,@ddv_28,@ddv_29,@ddv_30,@ddv_31,@ddv_32,@ddv_31c,@ddv_32c,@ddv_p1,@ddv_p2,@ddv_p3,@ddv_p4,@ddv_p5,@ddv_p6,@ddv_p7,@ddv_p8, @ddv_smet_ime, @ddv_smet_Prezime, @ddv_smet_EMBG, @ddv_smet_svojstvo)"
            MyConn.Open()
            With MyCmd
                .CommandText = sqlQuery
                .Connection = MyConn
                .Parameters.AddWithValue("@ddv_EDB", My.Settings.Firma_EDB)
                ' Dates are sent as yyyy-MM-dd text, so the value does not depend on the machine's
                ' regional date format.
                .Parameters.AddWithValue("@ddv_OD", Format(cmb_OD.Value, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@ddv_DO", Format(cmb_Do.Value, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@ddv_Rok", Format(cmb_rok.Value, "yyyy-MM-dd"))
                ' The save timestamp is the local clock at the moment of insert, formatted down to
                ' seconds.
                .Parameters.AddWithValue("@ddv_Datum", Format(Now(), "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@ddv_kvartal", Par_Kvartal)
                ' The FID written here is the same newfid that Button2 then uses to delete and
                ' re-save the annex rows, which links header and annexes.
                .Parameters.AddWithValue("@ddv_fid", newfid)
                .Parameters.AddWithValue("@ddv_1", rumb(a1.Value)) '1
                .Parameters.AddWithValue("@ddv_2", rumb(a2.Value)) '2
                .Parameters.AddWithValue("@ddv_3", rumb(a3.Value)) '3
                .Parameters.AddWithValue("@ddv_4", rumb(a4.Value)) '4
                .Parameters.AddWithValue("@ddv_5", rumb(a5.Value)) '5
                .Parameters.AddWithValue("@ddv_6", rumb(a6.Value))
                .Parameters.AddWithValue("@ddv_7", rumb(a7.Value))
                .Parameters.AddWithValue("@ddv_8", rumb(a8.Value))
                .Parameters.AddWithValue("@ddv_9", rumb(a9.Value))
                .Parameters.AddWithValue("@ddv_10", rumb(a10.Value))
                .Parameters.AddWithValue("@ddv_11", rumb(a11.Value))
                .Parameters.AddWithValue("@ddv_12", rumb(a12.Value))
                .Parameters.AddWithValue("@ddv_13", rumb(a13.Value))
                .Parameters.AddWithValue("@ddv_14", rumb(a14.Value))
                .Parameters.AddWithValue("@ddv_15", rumb(a15.Value))
                .Parameters.AddWithValue("@ddv_16", rumb(a16.Value))
                .Parameters.AddWithValue("@ddv_17", rumb(a17.Value))
                .Parameters.AddWithValue("@ddv_18", rumb(a18.Value))
                .Parameters.AddWithValue("@ddv_19", rumb(a19.Value))
                .Parameters.AddWithValue("@ddv_20", rumb(a20.Value))
                .Parameters.AddWithValue("@ddv_21", rumb(a21.Value))
                .Parameters.AddWithValue("@ddv_22", rumb(a22.Value))
                .Parameters.AddWithValue("@ddv_23", rumb(a23.Value))
                .Parameters.AddWithValue("@ddv_24", rumb(a24.Value))
                .Parameters.AddWithValue("@ddv_25", rumb(a25.Value))
                .Parameters.AddWithValue("@ddv_26", rumb(a26.Value))
                .Parameters.AddWithValue("@ddv_27", rumb(a27.Value))
                .Parameters.AddWithValue("@ddv_28", rumb(a28.Value))
                .Parameters.AddWithValue("@ddv_29", rumb(a29.Value))
                .Parameters.AddWithValue("@ddv_30", rumb(a30.Value))
                .Parameters.AddWithValue("@ddv_31", rumb(a31.Value))
                .Parameters.AddWithValue("@ddv_32", rumb(a32.Value))
                ' Checkbox states as integers: a checked c31 stores 1 and an unchecked one stores
                ' 0.
                .Parameters.AddWithValue("@ddv_31c", c31int)
                .Parameters.AddWithValue("@ddv_32c", c32int)
                .Parameters.AddWithValue("@ddv_p1", rumb(p1.Value))
                .Parameters.AddWithValue("@ddv_p2", rumb(p2.Value))
                .Parameters.AddWithValue("@ddv_p3", rumb(p3.Value))
                .Parameters.AddWithValue("@ddv_p4", rumb(p4.Value))
                .Parameters.AddWithValue("@ddv_p5", rumb(p5.Value))
                .Parameters.AddWithValue("@ddv_p6", rumb(p6.Value))
                .Parameters.AddWithValue("@ddv_p7", rumb(p7.Value))
                .Parameters.AddWithValue("@ddv_p8", rumb(p8.Value))
                .Parameters.AddWithValue("@ddv_smet_ime", My.Settings.Firma_Smet_Ime)
                .Parameters.AddWithValue("@ddv_smet_Prezime", My.Settings.Firma_Smet_Prezime)
                .Parameters.AddWithValue("@ddv_smet_EMBG", My.Settings.Firma_Smet_EMBG)
                .Parameters.AddWithValue("@ddv_smet_svojstvo", My.Settings.Firma_Smet_Svojstvo)
                .ExecuteNonQuery()
            End With
            MyConn.Close()
            ' Set only after ExecuteNonQuery and Close complete. If either throws, the flag stays
            ' False, the error is shown, and Button2 exits without saving annexes or closing.
            snimiInsertUspeh = True
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If MyConn IsNot Nothing Then MyConn.Dispose()
        End Try
    End Sub

End Class
