Option Compare Text

Partial Public Class Fin_Bilans_TP_PrihodiRashodi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Totals of the income-expense form: 1 = 2..5 (income), 6 = 7..22 (expenses), their difference
    ''' as profit (23) or loss (24), and 31 = 32..34 (inventories).
    ''' </summary>
    Sub mblidhisumat()
        d01.Value = d02.Value + d03.Value + d04.Value + d05.Value
        d06.Value = d07.Value + d08.Value + d09.Value + d10.Value + d11.Value + d12.Value + d13.Value + d14.Value + d15.Value + d16.Value _
                    + d17.Value + d18.Value + d19.Value + d20.Value + d21.Value + d22.Value
        If d01.Value - d06.Value >= 0 Then
            d23.Value = d01.Value - d06.Value
            d24.Value = 0
        Else
            d23.Value = 0
            d24.Value = d06.Value - d01.Value
        End If
        d31.Value = d32.Value + d33.Value + d34.Value
    End Sub

    ''' <summary>Leaving an entered field of the tax block recomputes the block, as a change of a23 does.</summary>
    Private Sub a_Leave(sender As Object, e As EventArgs) Handles a04.Leave, a05.Leave, a06.Leave, a07.Leave, a08.Leave, a09.Leave, a10.Leave, a11.Leave, a12.Leave, a13.Leave, a14.Leave, a15.Leave, a16.Leave, a17.Leave, a18.Leave, a19.Leave, a20.Leave, a21.Leave, a22.Leave, a22a.Leave, a24.Leave, a25.Leave, a26.Leave, a27.Leave, a28.Leave, a29.Leave, a30.Leave, a32.Leave
        a23_ValueChanged(sender, e)
    End Sub

    'Откажи
    Private Sub UltraButton2_Click(sender As Object, e As EventArgs) Handles UltraButton2.Click
        Me.Close()
    End Sub

    'Закл. лист
    Private Sub UltraButton3_Click(sender As Object, e As EventArgs) Handles UltraButton3.Click
        Dim Zaklucen As New Fin_Zaklucen_List_par
        Zaklucen.ShowDialog()
    End Sub

End Class
