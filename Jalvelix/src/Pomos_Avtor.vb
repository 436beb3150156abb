''' <summary>
''' Help, About: the program, its version and edition, and the company and database it works on.
''' </summary>
Public Class Pomos_Avtor

    Private Sub Pomos_Avtor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_Programa.Text = Application.ProductName & "   " & My.Settings.Prg_Version & "   (" & Application.ProductVersion & ")"
        lbl_Tip.Text = My.Settings.Prg_llojProgrami
        lbl_Firma.Text = My.Settings.Firma_Emri
        lbl_Baza.Text = My.Settings.Prg_Server & "  /  " & My.Settings.Prg_Database
    End Sub

    Private Sub btn_Zatvori_Click(sender As Object, e As EventArgs) Handles btn_Zatvori.Click
        Me.Close()
    End Sub
End Class
