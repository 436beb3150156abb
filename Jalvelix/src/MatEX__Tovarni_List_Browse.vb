' Lists waybills grouped per unit and number from the stored line rows, filtered by unit and
' loading-date range. Load sets the filters and fills the unit combo before the first refreshGrid,
' and leaving any filter refreshes the list again. New, Update and double-click open the edit form
' as a dialog and refresh after it closes. Delete removes every line of the chosen waybill, and
' Print passes the waybill's unit, number, FID and transfer flag to the print form. The buttons
' read grid cells by position, so the order of the SELECT columns is what ties them together.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Waybills (mat_tovarenlist, one row per line): one row per waybill of the unit and loading
''' period; new and chosen waybills open in MatEX__Tovarni_List_Par, Print prints the chosen one.
''' </summary>
Partial Public Class MatEX__Tovarni_List_Browse
    Inherits System.Windows.Forms.Form

    Private Sub MatEX__Tovarni_List_Browse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmb_OD.Value = _DataMin_Out()
        ' The end date is the last day of the current year, set as text in day.month.year form.
        cmb_Do.Value = "31.12." & Now.Year
        mbush_cmb_ProdMesto()
        ' Starting on the configured unit means the first list shows only that unit's waybills.
        cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune
        refreshGrid()
    End Sub

    Sub mbush_cmb_ProdMesto()
        Dim DT1 As New DataSet
        Dim cmdsel As String = " SELECT njesia_pune.NjesiaPune_Konto, CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune"
        Try
            Dim conndb As New MySqlConnection(My.Settings.DBConnStr)
            conndb.Open()
            Dim dataAdapter As New MySqlDataAdapter(cmdsel, conndb)
            dataAdapter.Fill(DT1, "TABELA")
            conndb.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb_ProdMesto.DataSource = DT1
        cmb_ProdMesto.DataMember = ""
        cmb_ProdMesto.ValueMember = "NjesiaPune_Konto"
        cmb_ProdMesto.DisplayMember = "EMRI"
        ' The account column is hidden, so the list shows only the joined text, while Value still
        ' returns the account used as the @oe filter.
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Width = 350
    End Sub

    ''' <summary>
    ''' Lists the documents of the chosen unit (every unit when it is empty) and period, newest
    ''' first, one row per document.
    ''' </summary>
    Public Sub refreshGrid()
        ' The grid is emptied before the date check, so a cleared date leaves an empty list rather
        ' than the old rows.
        DG.Rows.Clear()
        If cmb_OD.Value Is Nothing Or cmb_Do.Value Is Nothing Then Exit Sub
        ' Columns by position: 0 unit, 1 loading date, 2 number, 3 invoice, 4 receiver, 5 carrier,
        ' 6 plate, 7 line count, 8 the unit/number key, 9 largest FID, 10 transfer flag (1 when no
        ' line holds a customer ID). The receiver is the customer found by ID, else the unit whose
        ' account is stored. Header fields come from the group's lines, which save writes with the
        ' same values.
        Dim SQLCmd As String = "SELECT mat_tovlist_OE, mat_tovlist_DataUtovar, mat_tovlist_brdok, mat_tovlist_brfak, " & _
                " IFNULL((SELECT Klient_Emri FROM klient WHERE Klient_ID = mat_tovlist_klient_ID LIMIT 1), (SELECT NjesiaPune_Emri FROM njesia_pune WHERE NjesiaPune_Konto = mat_tovlist_Klient LIMIT 1)), " & _
                " IFNULL((SELECT Trans_Ime FROM kat_trans WHERE Trans_ID = mat_tovlist_Transport LIMIT 1), ''), mat_tovlist_regtab, COUNT(*), CONCAT(mat_tovlist_OE, '/', mat_tovlist_brdok), MAX(mat_tovlist_FID), IF(MAX(IFNULL(mat_tovlist_klient_ID, 0)) = 0, 1, 0) " & _
                " FROM mat_tovarenlist WHERE mat_tovlist_OE LIKE CONCAT(@oe, '%') AND mat_tovlist_DataUtovar BETWEEN @od AND @do " & _
                " GROUP BY mat_tovlist_OE, mat_tovlist_brdok ORDER BY mat_tovlist_DataUtovar DESC, mat_tovlist_brdok DESC"
        Try
            Dim conndb As New MySqlConnection(My.Settings.DBConnStr)
            Dim DT As New DataTable
            conndb.Open()
            Dim dataAdapter As New MySqlDataAdapter(SQLCmd, conndb)
            ' LIKE with a trailing % makes an empty unit match all units, and a unit code also
            ' matches longer codes that start with it.
            dataAdapter.SelectCommand.Parameters.AddWithValue("@oe", NotNull(cmb_ProdMesto.Value, ""))
            ' Dates go as yyyy-MM-dd and BETWEEN includes both ends, so a waybill loaded on the
            ' end date is listed.
            dataAdapter.SelectCommand.Parameters.AddWithValue("@od", Format(CDate(cmb_OD.Value), "yyyy-MM-dd"))
            dataAdapter.SelectCommand.Parameters.AddWithValue("@do", Format(CDate(cmb_Do.Value), "yyyy-MM-dd"))
            dataAdapter.Fill(DT)
            conndb.Close()
            ' Values are copied cell by cell by position, so the grid needs at least as many
            ' columns as the query returns.
            For i As Integer = 0 To DT.Rows.Count - 1
                DG.Rows.Add()
                For k As Integer = 0 To DT.Columns.Count - 1
                    DG.Item(k, i).Value = DT.Rows(i).Item(k)
                Next
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub btn_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_new.Click
        Dim forma As New MatEX__Tovarni_List_Par
        forma.Par_llojforme = "Insert"
        forma.ShowDialog()
        refreshGrid()
    End Sub

    Private Sub btn_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_update.Click, DG.DoubleClick
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim r As Integer = DG.CurrentRow.Index
        Dim forma As New MatEX__Tovarni_List_Par
        forma.Par_llojforme = "Update"
        forma.Par_OE = DG.Item(0, r).Value
        forma.Par_BrDOk = DG.Item(2, r).Value
        ' The transfer flag from column 10 must be set before ShowDialog, because the edit form
        ' reads it in Load to choose where the receiver comes from.
        forma.Par_OdDoORGED = NotNull(DG.Item(10, r).Value, 0)
        forma.ShowDialog()
        refreshGrid()
    End Sub

    Private Sub btn_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_delete.Click
        If DG.CurrentRow Is Nothing Then Exit Sub
        ' Button2 makes No the default, so pressing Enter cancels the delete.
        If MessageBox.Show("Дали сте сигурни дека сакате да го избришете документот ?", "ВНИМАНИЕ !!!!  /  KUJDES !!!!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Sub
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            ' Matching on the joined unit/number key from column 8 deletes all line rows of the
            ' waybill at once.
            Dim cmd As New MySqlCommand("DELETE FROM mat_tovarenlist WHERE CONCAT(mat_tovlist_OE, '/', mat_tovlist_brdok) = @key", conn)
            cmd.Parameters.AddWithValue("@key", DG.Item(8, DG.CurrentRow.Index).Value)
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        refreshGrid()
    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim frm As New MatEX_Prodazba_Print
        frm.Par_llojPrint = "TovarenList"
        frm.Par_OE = DG.Item(0, DG.CurrentRow.Index).Value
        frm.Par_BrDOk = DG.Item(2, DG.CurrentRow.Index).Value
        ' Column 9 is the largest FID among the waybill's lines; a missing one is sent as empty
        ' text.
        frm.Par_FID = NotNull(DG.Item(9, DG.CurrentRow.Index).Value, "")
        frm.par_OdDO_OrgED = NotNull(DG.Item(10, DG.CurrentRow.Index).Value, 0)
        frm.ShowDialog()
    End Sub

    Private Sub cmb_ProdMesto_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_ProdMesto.Leave, cmb_OD.Leave, cmb_Do.Leave
        refreshGrid()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
