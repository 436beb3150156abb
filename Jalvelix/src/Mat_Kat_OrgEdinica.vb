' Shows the organisational units in DG by code and opens the card dialog to add or change one.
' After either dialog closes, the list is read again from the database. The first column, the
' code, is what the edit path passes to the card as Par_ID.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the organisational units (njesia_pune) and opens Mat_Kat_OrgEdinica_Par for a new unit or the chosen one.
''' </summary>
Partial Public Class Mat_Kat_OrgEdinica
    Inherits System.Windows.Forms.Form



    Private Sub Mat_Kat_OrgEdinica_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mbush()
    End Sub

    Friend Sub Mbush()
        ' A fresh table per load. No adapter is kept, so nothing typed into the grid is written
        ' back.
        Dim DT As New DataTable
        Try
            ' The connection is handed over closed; the adapter's Fill opens and closes it itself.
            Dim Cmd As New MySqlCommand("SELECT NjesiaPune_Konto AS Шифра, NjesiaPune_Emri AS Назив, NjesiaPune_Adresa AS Адреса, NjesiaPune_Vendi AS Место, NjesiaPune_Tel AS Телефон FROM njesia_pune ORDER BY NjesiaPune_Konto", New MySqlConnection(My.Settings.DBConnStr))

            Dim DA As New MySqlDataAdapter(Cmd)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
    End Sub

    Private Sub btn_Nov_Click(sender As Object, e As EventArgs) Handles btn_Nov.Click
        Dim frm As New Mat_Kat_OrgEdinica_Par
        frm.Lloj_Forme = "Insert"
        frm.ShowDialog()
        ' Reloads whether the card saved or was cancelled.
        Mbush()
    End Sub

    Private Sub btn_Izmeni_Click(sender As Object, e As EventArgs) Handles btn_Izmeni.Click
        If DG.CurrentRow Is Nothing Then
            MsgBox("Ве молиме одберете ред.", MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!!!")
            Exit Sub
        End If
        Dim R As DataGridViewRow = DG.CurrentRow
        Dim frm As New Mat_Kat_OrgEdinica_Par
        frm.Lloj_Forme = "Update"
        ' Cells(0) is Шифра only because it is first in the SELECT. Reordering the columns would
        ' pass a different value as the key.
        frm.Par_ID = R.Cells(0).Value.ToString
        frm.ShowDialog()
        Mbush()
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        ' Header clicks have RowIndex -1 and are ignored.
        If e.RowIndex >= 0 Then btn_Izmeni.PerformClick()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
