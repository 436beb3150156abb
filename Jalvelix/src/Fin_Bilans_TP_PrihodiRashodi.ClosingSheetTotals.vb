Option Compare Text

Partial Public Class Fin_Bilans_TP_PrihodiRashodi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Totals of the income-expense form: 1 = 2..5 (income), 6 = 7..22 (expenses), their difference
    ''' as profit (23) or loss (24), 25 = 26..30 (means of work) and 31 = 32..34 (inventories).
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
        d25.Value = d26.Value + d27.Value + d28.Value + d29.Value + d30.Value
        d31.Value = d32.Value + d33.Value + d34.Value
    End Sub

    ''' <summary>
    ''' The result of the closing (Hap 7): each line takes the accounts that its label names from the closing sheet,
    ''' the income as the period's credit turnover (TP), the expenses as its debit turnover (TD), the means of work
    ''' and the stock as their debit balance (SD); then the totals, the activity and the tax block follow.
    ''' </summary>
    Private Sub Fin_Bilans_TP_PrihodiRashodi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        d02.Value = Shuma("TP", "740 744 745")
        d03.Value = Shuma("TP", "743")
        d04.Value = Shuma("TP", "741 746 747 748")
        d05.Value = Shuma("TP", "749-779")
        d07.Value = Shuma("TD", "400 401 404-409")
        d08.Value = Shuma("TD", "701")
        d09.Value = Shuma("TD", "402 403")
        d10.Value = Shuma("TD", "414")
        d11.Value = Shuma("TD", "446 410-419")
        d12.Value = Shuma("TD", "430")
        d13.Value = Shuma("TD", "470")
        d14.Value = Shuma("TD", "420")
        d15.Value = Shuma("TD", "421")
        d16.Value = Shuma("TD", "230")
        d17.Value = Shuma("TD", "233 447")
        d18.Value = Shuma("TD", "445")
        d19.Value = Shuma("TD", "449")
        d20.Value = Shuma("TD", "440-445 447 448 422")
        d21.Value = Shuma("TD", "450-479")
        d22.Value = Shuma("TD", "431-439")
        d26.Value = Shuma("SD", "010")
        d27.Value = Shuma("SD", "011")
        d28.Value = Shuma("SD", "012 013") - Shuma("SP", "019")
        d29.Value = Shuma("SD", "351")
        d32.Value = Shuma("SD", "310")
        d33.Value = Shuma("SD", "630")
        d34.Value = Shuma("SD", "663")
        mblidhisumat()
        mbush_SPD()
        a23_ValueChanged(sender, e)
    End Sub

    ''' <summary>One column (PD ... SP) of the closing sheet summed over the accounts listed; 410-419 is a range.</summary>
    Private Function Shuma(ByVal kodi As String, ByVal kontata As String) As Double
        For Each k As String In kontata.Split(" "c)
            Dim kufi() As String = k.Split("-"c)
            For g As Integer = CInt(kufi(0)) To CInt(kufi(kufi.Length - 1))
                Shuma += rumb(ShumaPTS(Format(g, New String("0"c, kufi(0).Length)), kodi))
            Next
        Next
    End Function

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
