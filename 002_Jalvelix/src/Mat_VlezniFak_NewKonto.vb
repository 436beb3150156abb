Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' A new analytical account (konplan_anal) typed in from the invoice and cost forms, whose account
''' lists are read again once it closes: a numeric account that does not exist yet and a name.
''' </summary>
Partial Public Class Mat_VlezniFak_NewKonto
    Inherits System.Windows.Forms.Form

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        Dim konto As String = Trim(t_Konto.Text)
        Dim emri As String = Trim(t_Emri.Text)
        If konto = "" Or Not IsNumeric(konto) Or emri = "" Then
            MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim chk As New MySqlCommand("SELECT COUNT(*) FROM konplan_anal WHERE Anal_konto = @konto", conn)
            chk.Parameters.AddWithValue("@konto", konto)
            If CInt(chk.ExecuteScalar()) > 0 Then
                conn.Close()
                MsgBox("Сметката " & konto & " веќе постои", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                Exit Sub
            End If
            Dim cmd As New MySqlCommand("INSERT INTO konplan_anal (Anal_konto, Anal_Emri, Anal_Delete, Anal_Sub) VALUES (@konto, @emri, 0, 0)", conn)
            cmd.Parameters.AddWithValue("@konto", konto)
            cmd.Parameters.AddWithValue("@emri", emri)
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        Me.Close()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
