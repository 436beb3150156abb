Option Compare Text

''' <summary>
''' The area calculator of the invoice and delivery-note lines (F4 in the quantity column): length
''' times width times pieces gives the square metres, handed back in _Kol_M2 with the line's
''' description ("length x width x pieces") in _Opis_Art; cancelling hands back an empty
''' description, and the line stays as it was.
''' </summary>
Partial Public Class Mat_Kalk_m2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 2.5 m by 1.2 m, 3 pieces: 9 m2.
    ''' </summary>
    Public Shared Function Presmetaj(ByVal dolzina As Double, ByVal sirina As Double, ByVal parcinja As Double) As Double
        Return Math.Round(dolzina * sirina * parcinja, 4)
    End Function

    Private Sub Mat_Kalk_m2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _Opis_Art = ""
        _Kol_M2 = 0
        t_Parcinja.Value = 1
    End Sub

    Private Sub t_Dolzina_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_Dolzina.ValueChanged, t_Sirina.ValueChanged, t_Parcinja.ValueChanged
        t_Vkupno.Value = Presmetaj(NotNull(t_Dolzina.Value, 0.0), NotNull(t_Sirina.Value, 0.0), NotNull(t_Parcinja.Value, 0.0))
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim d As Double = NotNull(t_Dolzina.Value, 0.0)
        Dim s As Double = NotNull(t_Sirina.Value, 0.0)
        Dim p As Double = NotNull(t_Parcinja.Value, 0.0)
        If d <= 0 Or s <= 0 Or p <= 0 Then
            MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        _Kol_M2 = Presmetaj(d, s, p)
        _Opis_Art = d & " x " & s & " x " & p
        Me.Close()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        _Opis_Art = ""
        Me.Close()
    End Sub

End Class
