' Deletes one row from plt_firma in the jalvelix_system MySQL database once the user confirms. The
' button handler shows a Yes/No prompt, reads the ID from t_sifra, passes it to Delete_Firma, then
' calls mbush_DG.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Plt_Buxhet_Firma
    Inherits System.Windows.Forms.Form

    Public Sub Delete_Firma(ID As Integer)
        Dim query As String = " DELETE FROM plt_firma WHERE Firma_ID=@Firma_ID"

        Dim cmd As MySqlCommand = New MySqlCommand()
        Dim connetionString As String
        Dim connection As MySqlConnection = Nothing

        ' Credentials come from application settings and are read again on every call.
        connetionString = "server=" & My.Settings.Prg_Server & ";User Id=" _
        & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

        Try
            connection = New MySqlConnection(connetionString)
            connection.Open()

            With cmd
                .CommandText = query
                .Connection = connection
                .Parameters.AddWithValue("@Firma_ID", ID)

                ' The affected-row count is ignored, so an ID with no matching row deletes nothing
                ' and raises no error.
                .ExecuteNonQuery()
            End With

            connection.Close()

        Catch ex As Exception
            ' Errors are only shown, not rethrown, so the click handler still runs mbush_DG
            ' afterwards.
            MsgBox(ex.ToString)
        Finally
            ' Runs even when Open or the delete throws.
            If connection IsNot Nothing Then connection.Dispose()
        End Try
    End Sub

    Private Sub btn_Brisi_Click(sender As System.Object, e As System.EventArgs) Handles btn_Brisi.Click
        Dim response As Integer

        response = MessageBox.Show("Дали сте сигурни дека сакате да избришете фирма", "Внимание", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If response = DialogResult.No Then
        ElseIf response = DialogResult.Yes Then
            ' The Text is parsed to Integer here; empty or non-numeric text skips the delete.
            Dim firmaId As Integer
            If Integer.TryParse(t_sifra.Text, firmaId) Then
                Delete_Firma(firmaId)
                mbush_DG()
            End If
        End If
    End Sub

End Class
