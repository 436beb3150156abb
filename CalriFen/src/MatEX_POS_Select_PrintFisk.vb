''' <summary>
''' Lets the user pick a print mode by setting the shared Nacin_Print code and closing the form.
''' Load presets "X", so closing without a button leaves "X". The buttons store "I", "F", "IF" or
''' "FIS", and B_OTKAZI stores "XX". The caller reads Nacin_Print once the form has closed.
''' </summary>
Public Class MatEX_POS_Select_PrintFisk

    Private Sub Btn_Snimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Ispratnica.Click
        Nacin_Print = "I"
        Me.Close()
    End Sub



    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_Faktura.Click
        Nacin_Print = "F"
        Me.Close()
    End Sub

    Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_IspratFiskalna.Click
        Nacin_Print = "IF"
        Me.Close()
    End Sub

    Private Sub UltraButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_Fiskalna.Click
        Nacin_Print = "FIS"
        Me.Close()
    End Sub

    Private Sub MatEX_POS_Select_PrintFisk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Nacin_Print = "X"
    End Sub

    Private Sub B_OTKAZI_Click(sender As Object, e As EventArgs) Handles B_OTKAZI.Click
        Nacin_Print = "XX"
        Me.Close()
    End Sub
End Class
