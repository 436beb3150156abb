' Implements a PIN-style login dialog: the digit buttons and the clear and backspace buttons edit
' the password text box, and Enter or the login button runs logini. logini looks the password up
' in MySQL, copies the matching user's fields into My.Settings, saves them and ends the dialog
' with Yes. A failed match only empties the box, so the user can retry. Closing the form or
' clicking the picture ends the dialog with No.
Option Compare Text
Imports MySql.Data.MySqlClient
Public Class Jalvelix_Start_Login
    ''' <summary>
    ''' Working copy of the text box contents; each handler reloads it from t_Pass first, so
    ''' characters typed directly into the box are kept.
    ''' </summary>
    Dim pass As String = ""
    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        ' Appends this button's digit to the current text, e.g. "12" becomes "123"; the other
        ' digit handlers follow the same pattern.
        pass = t_Pass.Text

        pass &= "1"
        t_Pass.Text = pass
        pass = t_Pass.Text
    End Sub

    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
        pass = t_Pass.Text
        pass &= "2"
        t_Pass.Text = pass
        pass = t_Pass.Text
    End Sub

    Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b3.Click
        pass = t_Pass.Text
        pass &= "3"
        t_Pass.Text = pass
        pass = t_Pass.Text

    End Sub

    Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b4.Click
        pass = t_Pass.Text
        pass &= "4"
        t_Pass.Text = pass
        pass = t_Pass.Text
    End Sub

    Private Sub b5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b5.Click
        pass = t_Pass.Text
        pass &= "5"
        t_Pass.Text = pass
        pass = t_Pass.Text
    End Sub

    Private Sub b6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b6.Click
        pass = t_Pass.Text
        pass &= "6"
        t_Pass.Text = pass
        pass = t_Pass.Text
    End Sub

    Private Sub b7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b7.Click
        pass = t_Pass.Text
        pass &= "7"
        t_Pass.Text = pass
        pass = t_Pass.Text
    End Sub

    Private Sub b8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b8.Click
        pass = t_Pass.Text
        pass &= "8"
        t_Pass.Text = pass
        pass = t_Pass.Text
    End Sub

    Private Sub b9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b9.Click
        pass = t_Pass.Text
        pass &= "9"
        t_Pass.Text = pass
        pass = t_Pass.Text
    End Sub

    Private Sub b0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b0.Click
        pass = t_Pass.Text
        pass &= "0"
        t_Pass.Text = pass
        pass = t_Pass.Text
    End Sub

    Private Sub b_shprazet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_shprazet.Click
        pass = t_Pass.Text
        ' Clears the whole entry, unlike b_fshejnjo, which removes one character.
        pass = ""
        t_Pass.Text = pass
        pass = t_Pass.Text
    End Sub

    Private Sub b_fshejnjo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_fshejnjo.Click
        Try
            pass = t_Pass.Text
            If pass.Length < 0 Then
                Exit Sub
            End If
            ' Drops the last character, e.g. "123" becomes "12"; on an empty box Substring throws
            ' and the empty Catch leaves the text unchanged.
            Dim s As String = pass.Substring(0, pass.Length - 1)
            pass = s
            t_Pass.Text = pass
            pass = t_Pass.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub t_Pass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_Pass.KeyDown
        ' KeyData includes modifiers, so only a plain Enter matches, not Shift+Enter.
        Select Case e.KeyData
            Case Keys.Enter
                b_login.PerformClick()
        End Select
    End Sub

    Private Sub b_login_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_login.Click
        logini()
    End Sub

    Sub logini()
        ' Column order matters below: 0 id, 1 first name, 2 surname, 3 level, 4 edit flag, 5
        ' User_OE; the password is passed as a parameter, not concatenated.
        Dim sql As String = " SELECT prg_user.User_ID, prg_user.User_Emri, prg_user.User_Mbiemri " & _
                            ", prg_user.User_Level, prg_user.User_Edit, User_OE " & _
                            "FROM prg_user WHERE prg_user.User_Pass = @pass;"

        Dim table As New DataTable

        Try
            Using conn2 As New MySqlConnection(My.Settings.DBConnStr)
                conn2.Open()

                Dim cmd52 As New MySqlCommand

                table.Clear()
                Using adp As New MySqlDataAdapter(sql, conn2)
                    ' Uses the box text directly rather than the pass field.
                    adp.SelectCommand.Parameters.AddWithValue("@pass", t_Pass.Text)
                    adp.Fill(table)
                End Using
                conn2.Close()
            End Using
        Catch ex As System.Exception
            ' Connection or query errors are shown and end the attempt without touching the
            ' settings.
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' No matching row means a wrong password, so the box is emptied for a retry.
        If table.Rows.Count = 0 Then
            t_Pass.Text = ""
        Else

            ' Only the first row is used if several users share the password; NotNull turns a
            ' missing User_OE into "".
            Dim firma As String = NotNull(table.Rows(0)(5), "")
            If firma = "" Then
                My.Settings.Firma_NjesiPune = ""
            Else
                My.Settings.Firma_NjesiPune = table.Rows(0)(5)
            End If


            My.Settings.App_user_id = table.Rows(0)(0)
            My.Settings.App_User_login = table.Rows(0)(1) & " " & table.Rows(0)(2)
            ' CByte needs the level in 0–255, otherwise the conversion throws here.
            My.Settings.Prg_Nivo = CByte(table.Rows(0)(3))
            ' An edit flag of 1 stores "DA"; any other value stores "NE".
            If table.Rows(0)(4) = 1 Then
                My.Settings.Prg_Prom_Cena = "DA"
            Else
                My.Settings.Prg_Prom_Cena = "NE"
            End If
            ' Persists the user fields so later code can read them from My.Settings.
            My.Settings.Save()
            Me.Close()
            Me.DialogResult = Windows.Forms.DialogResult.Yes
        End If

    End Sub

    Private Sub Jalvelix_Start_Login_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Marks every close as a cancelled login unless another result is set.
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub



    Private Sub UltraPictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraPictureBox1.Click

        ' The picture click acts as a cancel button.
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub
End Class
