Option Compare Text

''' <summary>
''' Annual-accounts step without sub-accounts: the margins that the closing entries book
''' (Bilans_MarzaDok633 for products, Bilans_MarzaDok660/663 for goods), proposed from the credit
''' balance of the margin accounts 639 and 6690 of the period and changeable.
''' </summary>
Partial Public Class Fin_Bilans_Marza
    Inherits System.Windows.Forms.Form

    Private Sub Fin_Bilans_Marza_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        t_633.Value = CDec(If(Bilans_MarzaDok633 <> 0, Bilans_MarzaDok633, Saldo_Pobaruva("639")))
        t_660.Value = CDec(If(Bilans_MarzaDok660 <> 0, Bilans_MarzaDok660, Saldo_Pobaruva("6690")))
        t_663.Value = CDec(Bilans_MarzaDok663)
    End Sub

    ''' <summary>Credit less debit of the period's postings on the accounts that start with konto.</summary>
    Friend Shared Function Saldo_Pobaruva(ByVal konto As String) As Double
        Dim Saldo As Double = 0
        For Each R As DataRow In Salda_Konti(konto).Rows
            Saldo -= CDbl(R("Салдо"))
        Next
        Return Saldo
    End Function

    Private Sub btn_Da_Click(sender As Object, e As EventArgs) Handles btn_Da.Click
        Bilans_MarzaDok633 = CDbl(t_633.Value)
        Bilans_MarzaDok660 = CDbl(t_660.Value)
        Bilans_MarzaDok663 = CDbl(t_663.Value)
    End Sub

End Class
