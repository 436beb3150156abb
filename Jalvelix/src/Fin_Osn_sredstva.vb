' Shows the fixed assets in a grid and keeps it current. Loading the form and closing either edit
' dialog both call Mbush, which refills the grid from the shared Fin_Kat_OsnSred.SQL_Sredstva
' query. Adding and opening use the same modal dialog, told apart by a mode string and, for
' changes, the selected row's ID. The reload after ShowDialog therefore shows whatever the dialog
' saved.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting

''' <summary>
''' The fixed-asset register: the assets (amortizim) with their accounts, opened for change in
''' Fin_Kat_OsnSred_Par, and printed as rpt_Fin_Osn_srestva.
''' </summary>
Partial Public Class Fin_Osn_sredstva
    Inherits System.Windows.Forms.Form

    Private Sub Fin_Osn_sredstva_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mbush()
    End Sub

    Friend Sub Mbush()
        ' A fresh table is made on each call. If the query fails, the message is shown and the
        ' grid is bound to this empty table rather than keeping the old rows.
        Dim DT As New DataTable
        Try
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                Dim DA As New MySqlDataAdapter(Fin_Kat_OsnSred.SQL_Sredstva, CONN)
                DA.Fill(DT)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
    End Sub

    Private Sub btn_Nov_Click(sender As Object, e As EventArgs) Handles btn_Nov.Click
        Dim F As New Fin_Kat_OsnSred_Par
        F.Par_Lloj_Forme = "Insert"
        F.ShowDialog()
        Mbush()
    End Sub

    Private Sub Otvori()
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim F As New Fin_Kat_OsnSred_Par
        F.Par_Lloj_Forme = "Update"
        ' The ID is taken from the grid's first column, so the query's column order decides which
        ' record the dialog loads.
        F.Par_ID = CInt(DG.CurrentRow.Cells(0).Value)
        F.ShowDialog()
        Mbush()
    End Sub

    Private Sub btn_Otvori_Click(sender As Object, e As EventArgs) Handles btn_Otvori.Click
        Otvori()
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        ' Header cells give RowIndex -1, so double-clicking a header doesn't open a dialog.
        If e.RowIndex >= 0 Then Otvori()
    End Sub

    Private Sub btn_Pecati_Click(sender As Object, e As EventArgs) Handles btn_Pecati.Click
        Dim Rpt As New rpt_Fin_Osn_srestva
        Rpt.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        Rpt.RptSQL.ConnectionString = My.Settings.DBConnStr
        Rpt.RptSQL.SelectCommandType = SqlDataSourceCommandType.Text
        Rpt.RptSQL.SelectCommand = "SELECT Amort_ID, Amort_Konto, Amort_Konto_Emri, Amort_Konto_Pop, Amort_Kto_Grupa, Amort_Data_Furn, Amort_Data_Pun, Amort_CmimiFurn, Amort_Perqind_Amort FROM amortizim ORDER BY Amort_ID"
        For Each P As ReportParameter In Rpt.ReportParameters
            If P.Name = "par_EmriFirme" Then P.Value = My.Settings.Firma_Emri
        Next
        Dim Print As New FRM_Report_Print
        Print.Par_Report = Rpt
        Print.ShowDialog()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
