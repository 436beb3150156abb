' Loads the period and unit defaults, then fills the grid of receipts. refreshGrid copies the
' query result into an unbound grid by column position. Its column 8 holds the mat_promet record
' ID that edit, delete and print all read. New, edit and delete each end with refreshGrid. Leaving
' the unit or either date field also reloads the grid.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' The ObveLix edition's cash receipts: the clients' payments of the monthly invoices (credits of
''' type 663556 in mat_promet) of one unit and period. A new or a chosen receipt opens in
''' MatEX_Financii_Kupuvaci_Par; Print prints the chosen receipt (MatEX_Prodazba_Print,
''' "KasaPrimiOBVELIX").
''' </summary>
Partial Public Class ObveLix_Kasa_Primi_Browse
    Inherits System.Windows.Forms.Form

    Private Sub ObveLix_Kasa_Primi_Browse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmb_OD.Value = _DataMin_Out()
        ' The period ends on 31 December of the current year, given as day.month.year text.
        cmb_Do.Value = "31.12." & Now.Year
        mbush_cmb_ProdMesto()
        ' The combo is filled first, so the default unit from the settings can match one of its
        ' rows.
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
        ' The unit account is hidden and serves only as the value; the description column is
        ' widened.
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Width = 350
    End Sub

    ''' <summary>
    ''' Lists the documents of the chosen unit (every unit when it is empty) and period, newest
    ''' first, one row per document.
    ''' </summary>
    Public Sub refreshGrid()
        ' The grid is not data-bound; every refresh empties it and adds the rows again.
        DG.Rows.Clear()
        If cmb_OD.Value Is Nothing Or cmb_Do.Value Is Nothing Then Exit Sub
        ' Only credits (Pobaruva > 0) of type 663556 are listed. The unit is matched as a prefix,
        ' so an empty unit lists all units. DATE() drops the time, and BETWEEN includes both
        ' bounds. Rows are newest first, with the higher ID first on the same date. LEFT JOIN with
        ' IFNULL keeps receipts whose client is missing from klient, showing an empty name.
        Dim SQLCmd As String = "SELECT mat_promet.MatProm_ProdMesto, mat_promet.MatProm_DataEvd, mat_promet.MatProm_TipDok, mat_promet.MatProm_Klient_ID, IFNULL(klient.Klient_Emri, ''), " & _
                " mat_promet.MatProm_Opis, mat_promet.MatProm_Pobaruva, mat_promet.MatProm_FID, mat_promet.MatProm_ID FROM mat_promet LEFT JOIN klient ON mat_promet.MatProm_Klient_ID = klient.Klient_ID " & _
                " WHERE mat_promet.MatProm_TipDok = '663556' AND mat_promet.MatProm_Pobaruva > 0 AND mat_promet.MatProm_ProdMesto LIKE CONCAT(@oe, '%') " & _
                " AND DATE(mat_promet.MatProm_DataEvd) BETWEEN @od AND @do ORDER BY mat_promet.MatProm_DataEvd DESC, mat_promet.MatProm_ID DESC"
        Try
            Dim conndb As New MySqlConnection(My.Settings.DBConnStr)
            Dim DT As New DataTable
            conndb.Open()
            Dim dataAdapter As New MySqlDataAdapter(SQLCmd, conndb)
            dataAdapter.SelectCommand.Parameters.AddWithValue("@oe", NotNull(cmb_ProdMesto.Value, ""))
            dataAdapter.SelectCommand.Parameters.AddWithValue("@od", Format(CDate(cmb_OD.Value), "yyyy-MM-dd"))
            dataAdapter.SelectCommand.Parameters.AddWithValue("@do", Format(CDate(cmb_Do.Value), "yyyy-MM-dd"))
            dataAdapter.Fill(DT)
            conndb.Close()
            ' Values go in by position, so the grid's columns must follow the SELECT order. Column
            ' 6 is the amount, 7 the FID and 8 the ID.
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
        Dim forma As New MatEX_Financii_Kupuvaci_Par
        forma.Par_llojforme = "Insert"
        ' The dialog's lists are filled before its values are set, so the unit and type set next
        ' can match list entries.
        forma.mbush_cmb_ProdaznoMesto()
        forma.mbush_cmb_Klient()
        forma.cmb_OE.Value = cmb_ProdMesto.Value
        forma.cmb_tip.Value = "663556"
        ' A new receipt starts with the browse's unit, type 663556, payment kind "G" and today's
        ' date.
        forma.cmb_vidplac.Value = "G"
        forma.cmb_data.Value = Today
        forma.ShowDialog()
        refreshGrid()
    End Sub

    ''' <summary>
    ''' A double click anywhere on the grid also opens the current row.
    ''' </summary>
    Private Sub btn_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_update.Click, DG.DoubleClick
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim r As Integer = DG.CurrentRow.Index
        Dim forma As New MatEX_Financii_Kupuvaci_Par
        forma.Par_llojforme = "Update"
        ' The dialog loads the receipt by the mat_promet ID in column 8.
        forma.Par_RecID = DG.Item(8, r).Value
        forma.ShowDialog()
        refreshGrid()
    End Sub

    Private Sub btn_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_delete.Click
        If DG.CurrentRow Is Nothing Then Exit Sub
        ' No is the default button, so pressing Enter does not delete.
        If MessageBox.Show("Дали сте сигурни дека сакате да го избришете документот ?", "ВНИМАНИЕ !!!!  /  KUJDES !!!!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Sub
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            ' Only the one mat_promet row with that ID is removed.
            Dim cmd As New MySqlCommand("DELETE FROM mat_promet WHERE MatProm_ID = @key", conn)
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
        ' The ID is converted to an integer before being joined into the report query, so only a
        ' number goes into the SQL text.
        Dim ID As Integer = CInt(DG.Item(8, DG.CurrentRow.Index).Value)
        Dim frm As New MatEX_Prodazba_Print
        frm.Par_llojPrint = "KasaPrimiOBVELIX"
        ' The aliases are the field names the print form receives for this receipt.
        frm.Par_RPT_SQL = "SELECT mat_promet.MatProm_DataEvd, klient.Klient_Emri AS Klienti, mat_promet.MatProm_Opis, mat_promet.MatProm_Pobaruva AS Iznos, " & _
                          " mat_promet.MatProm_ID AS Kasabr, mat_promet.MatProm_IntBr AS Mat_Stavki_Out_Rbr " & _
                          " FROM mat_promet LEFT JOIN klient ON mat_promet.MatProm_Klient_ID = klient.Klient_ID WHERE mat_promet.MatProm_ID = " & ID
        frm.Par_BrDOk = ID
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Leaving the unit or either date reapplies the filters at once.
    ''' </summary>
    Private Sub cmb_ProdMesto_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_ProdMesto.Leave, cmb_OD.Leave, cmb_Do.Leave
        refreshGrid()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
