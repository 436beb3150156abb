Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The person responsible for an invoice: the users (prg_user); the chosen one becomes the session
''' user (My.Settings.App_user_id) whose name and signature the invoice print carries. The invoice
''' forms keep the user and level from before the dialog and set them back after the print.
''' </summary>
Partial Public Class Mat_Izlezni_Fakturi_Odgov_Lice
    Inherits System.Windows.Forms.Form

    Private Sub Mat_Izlezni_Fakturi_Odgov_Lice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DT As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter("SELECT User_ID, CONCAT(User_Emri, ' ', User_Mbiemri), User_Level FROM prg_user ORDER BY User_Emri", conn)
            da.Fill(DT)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        For Each r As DataRow In DT.Rows
            DG.Rows.Add(r.ItemArray)
            If NotNull(r.Item(0), 0) = My.Settings.App_user_id Then
                DG.CurrentCell = DG.Item(0, DG.Rows.Count - 1)
            End If
        Next
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click, DG.DoubleClick
        If DG.CurrentRow Is Nothing Then Exit Sub
        My.Settings.App_user_id = CInt(DG.Item(0, DG.CurrentRow.Index).Value)
        Me.Close()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
