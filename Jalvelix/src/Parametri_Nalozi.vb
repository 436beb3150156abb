Option Compare Text

''' <summary>
''' How far the printed payment orders move on the bank's form (mm right and down), kept in
''' Nalozi.ini for Pecati_Nalog.
''' </summary>
Partial Public Class Parametri_Nalozi
    Inherits System.Windows.Forms.Form

    Private Sub Parametri_Nalozi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        t_x.Value = CDec(Val(Nalozi_Vrednost("Pecatenje", "X", "0")))
        t_y.Value = CDec(Val(Nalozi_Vrednost("Pecatenje", "Y", "0")))
    End Sub

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        Dim Ini As IniFile = Nalozi_Ini()
        Ini.SetKeyValue("Pecatenje", "X", Str(t_x.Value).Trim)
        Ini.SetKeyValue("Pecatenje", "Y", Str(t_y.Value).Trim)
        Ini.Save(Nalozi_Pateka())
        Me.Close()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
