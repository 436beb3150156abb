Option Compare Text

''' <summary>
''' Annual-accounts step for a producing firm: the margin on products (account 639) that the
''' closing entries book (Bilans_MarzaDok633), proposed from the period's credit balance of 639.
''' </summary>
Partial Public Class Fin_Bilans_Marza_639
    Inherits System.Windows.Forms.Form

    Private Sub Fin_Bilans_Marza_639_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        t_639.Value = CDec(If(Bilans_MarzaDok633 <> 0, Bilans_MarzaDok633, Fin_Bilans_Marza.Saldo_Pobaruva("639")))
    End Sub

    Private Sub btn_Da_Click(sender As Object, e As EventArgs) Handles btn_Da.Click
        Bilans_MarzaDok633 = CDbl(t_639.Value)
    End Sub

End Class
