Option Compare Text

''' <summary>
''' How the calculation is saved and printed. Each button leaves its code in Nacin_Print for
''' MatEX_PLT_Stavki: P save and print, S save only, PFS / PFB save, print and the article labels (on
''' the label printer or over Bluetooth), FS / FB save and the labels, close cancel (nothing is saved).
''' Closing the window keeps the code the caller preset in Par_llojForme.
''' </summary>
Partial Public Class MatEx_PLT_Print_mode
    Inherits System.Windows.Forms.Form

    Public Property Par_llojForme As String

    Private Sub MatEx_PLT_Print_mode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Nacin_Print = Par_llojForme
    End Sub

    Private Sub Izberi(ByVal Nacin As String)
        Nacin_Print = Nacin
        Me.Close()
    End Sub

    Private Sub b_Pecati_Click(sender As Object, e As EventArgs) Handles b_Pecati.Click
        Izberi("P")
    End Sub
    Private Sub b_Snimi_Click(sender As Object, e As EventArgs) Handles b_Snimi.Click
        Izberi("S")
    End Sub
    Private Sub b_PecatiTiketS_Click(sender As Object, e As EventArgs) Handles b_PecatiTiketS.Click
        Izberi("PFS")
    End Sub
    Private Sub b_PecatiTiketB_Click(sender As Object, e As EventArgs) Handles b_PecatiTiketB.Click
        Izberi("PFB")
    End Sub
    Private Sub b_TiketS_Click(sender As Object, e As EventArgs) Handles b_TiketS.Click
        Izberi("FS")
    End Sub
    Private Sub b_TiketB_Click(sender As Object, e As EventArgs) Handles b_TiketB.Click
        Izberi("FB")
    End Sub
    Private Sub b_Otkazi_Click(sender As Object, e As EventArgs) Handles b_Otkazi.Click
        Izberi("close")
    End Sub

End Class
