Option Compare Text

''' <summary>
''' Asks for one charge (date, reason, amount) that Kooperant_main books as a deduction for every cooperant of the
''' chosen year, month and article. Prodolzi hands it back through _Datum, _Obrazlozenie and _Iznos (Mod_Kat_Vrednosti);
''' Otkazi leaves them as the caller reset them, so nothing is booked.
''' </summary>
Partial Public Class Kooperant_Shto_shpenzime_all
    Inherits System.Windows.Forms.Form

    Public Property Par_Godina As Integer
    Public Property Par_Mesec As Integer
    Public Property Par_Artikal As String

    Private Sub Kooperant_Shto_shpenzime_all_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        c_art.Items.Clear()
        c_art.Items.Add(Par_Artikal)
        c_art.SelectedIndex = 0
        lbl_Period.Text = Format(Par_Mesec, "00") & "." & Par_Godina
        dtp_Data.Value = Now.Date
    End Sub

    Private Sub BTN_PRODOLZI_Click(sender As Object, e As EventArgs) Handles BTN_PRODOLZI.Click
        Dim Iznos As Double
        If Trim(t_Obrazlozenie.Text) = "" OrElse Not Double.TryParse(t_Iznos.Text, Iznos) OrElse Iznos <= 0 Then
            MsgBox("Проверете ги полињата... ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Exit Sub
        End If
        _Datum = dtp_Data.Value.Date
        _Obrazlozenie = Trim(t_Obrazlozenie.Text)
        _Iznos = Iznos
        Me.Close()
    End Sub

    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub
End Class
