Option Compare Text
''' <summary>
''' How an invoice or delivery note is saved and printed. Each button leaves its code in
''' Nacin_Print for the caller (P print, S save only, PF print and fiscal receipt, F fiscal
''' receipt, Copy, PD and D in foreign currency, BEZCENI without prices, SODEVIZI with currency
''' reference, PP30 and PP30BLANCO payment orders, close cancel). Closing the window leaves the "X"
''' the caller preset. Par_llojdokumenti is set only by the delivery note, which offers the
''' print without prices and not the filled-in PP30.
''' </summary>
Public Class MatEX_Prodazba_Select_PrintFisk
    Public Property Par_llojForme As String
    Public Property Par_llojdokumenti As String

    Private Sub MatEX_Prodazba_Select_PrintFisk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Ispratnica As Boolean = Not String.IsNullOrEmpty(Par_llojdokumenti)
        b_PP30.Visible = Not Ispratnica
        If Not Ispratnica Then b_bez_Ceni.Visible = False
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
    Private Sub b_PecatiFiskalna_Click(sender As Object, e As EventArgs) Handles b_PecatiFiskalna.Click
        Izberi("PF")
    End Sub
    Private Sub b_Fiskalna_Click(sender As Object, e As EventArgs) Handles b_Fiskalna.Click
        Izberi("F")
    End Sub
    Private Sub b_Kopija_Click(sender As Object, e As EventArgs) Handles b_Kopija.Click
        Izberi("Copy")
    End Sub
    Private Sub b_PecatiDeviza_Click(sender As Object, e As EventArgs) Handles b_PecatiDeviza.Click
        Izberi("PD")
    End Sub
    Private Sub b_Deviza_Click(sender As Object, e As EventArgs) Handles b_Deviza.Click
        Izberi("D")
    End Sub
    Private Sub b_bez_Ceni_Click(sender As Object, e As EventArgs) Handles b_bez_Ceni.Click
        Izberi("BEZCENI")
    End Sub
    Private Sub b_devRef_Click(sender As Object, e As EventArgs) Handles b_devRef.Click
        Izberi("SODEVIZI")
    End Sub
    Private Sub b_PP30_Click(sender As Object, e As EventArgs) Handles b_PP30.Click
        Izberi("PP30")
    End Sub
    Private Sub b_PP30Blanco_Click(sender As Object, e As EventArgs) Handles b_PP30Blanco.Click
        Izberi("PP30BLANCO")
    End Sub
    Private Sub b_Otkazi_Click(sender As Object, e As EventArgs) Handles b_Otkazi.Click
        Izberi("close")
    End Sub
End Class
