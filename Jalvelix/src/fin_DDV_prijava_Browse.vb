' Option Compare Text makes string comparisons in this file case-insensitive. On load, the year
' and quarter pickers are set from today and Mbush fills the grid. Both btn_Nova and Otvori set up
' a fin_DDV_prijava, show it modally and then call Mbush, so the grid shows whatever the return
' saved.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the saved VAT returns (fin_ddv_prijavi) and opens fin_DDV_prijava on a new one for the
''' chosen year and quarter ("insert") or on the chosen one ("update"); the list is read again when
''' the return closes.
''' </summary>
Partial Public Class fin_DDV_prijava_Browse
    Inherits System.Windows.Forms.Form

    Private Sub fin_DDV_prijava_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        t_godina.Value = Today.Year
        cmb_kvartal.Items.AddRange(New Object() {"1", "2", "3", "4"})
        ' The quarter index comes from the month. May gives (5 - 1) \ 3 = 1, which selects item
        ' "2".
        cmb_kvartal.SelectedIndex = (Today.Month - 1) \ 3
        Mbush()
    End Sub

    Friend Sub Mbush()
        Dim DT As New DataTable
        Try
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                Dim DA As New MySqlDataAdapter("SELECT ddv_id AS ID, ddv_kvartal AS Квартал, ddv_OD AS Од, ddv_DO AS До, ddv_Datum AS Датум, ddv_fid FROM fin_ddv_prijavi ORDER BY ddv_OD DESC, ddv_id DESC", CONN)
                DA.Fill(DT)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
        ' If the query failed, DT has no columns, and this check avoids touching a missing column.
        ' When the query succeeds, ddv_fid stays in the data for Otvori even though it is hidden.
        If DG.Columns.Contains("ddv_fid") Then DG.Columns("ddv_fid").Visible = False
    End Sub

    ''' <summary>First and last day of quarter kvartal of year godina.</summary>
    Friend Shared Function Periudha(ByVal godina As Integer, ByVal kvartal As Integer) As Date()
        ' Quarter 2 starts in month (2 - 1) * 3 + 1 = 4 and ends one day before three months
        ' later, on 30 June. A quarter outside 1 to 4 gives an invalid month, and the Date
        ' constructor throws.
        Dim od As New Date(godina, (kvartal - 1) * 3 + 1, 1)
        Return New Date() {od, od.AddMonths(3).AddDays(-1)}
    End Function

    Private Sub btn_Nova_Click(sender As Object, e As EventArgs) Handles btn_Nova.Click
        Dim p() As Date = Periudha(CInt(t_godina.Value), cmb_kvartal.SelectedIndex + 1)
        Dim F As New fin_DDV_prijava
        F.Par_Llojforme = "insert"
        F.Par_Godina = CStr(t_godina.Value)
        F.Par_Kvartal = CStr(cmb_kvartal.SelectedIndex + 1)
        F.cmb_OD.Value = p(0)
        F.cmb_Do.Value = p(1)
        ' The due date is 25 days after the period end, so 30 June gives 25 July.
        F.cmb_rok.Value = p(1).AddDays(25)
        F.ShowDialog()
        Mbush()
    End Sub

    Private Sub Otvori()
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim F As New fin_DDV_prijava
        F.Par_Llojforme = "update"
        ' The cells are read through the aliases set in Mbush (ID, ddv_fid, Квартал, Од, До), so
        ' renaming an alias there breaks these lookups.
        F.Par_DokID = CInt(DG.CurrentRow.Cells("ID").Value)
        F.Par_OLDFID = DG.CurrentRow.Cells("ddv_fid").Value.ToString
        F.Par_Kvartal = DG.CurrentRow.Cells("Квартал").Value.ToString
        F.cmb_OD.Value = CDate(DG.CurrentRow.Cells("Од").Value)
        F.cmb_Do.Value = CDate(DG.CurrentRow.Cells("До").Value)
        F.ShowDialog()
        Mbush()
    End Sub

    Private Sub btn_Otvori_Click(sender As Object, e As EventArgs) Handles btn_Otvori.Click
        Otvori()
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        ' Clicks on the header have RowIndex -1 and are ignored.
        If e.RowIndex >= 0 Then Otvori()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
