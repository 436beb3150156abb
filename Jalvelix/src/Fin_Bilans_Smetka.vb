Option Compare Text

''' <summary>
''' Annual-accounts step: the cash and bank accounts (100 to 105) can't have a credit balance. The list shows those accounts' postings of
''' the period; Да goes on (DialogResult Yes), Не stops to correct them.
''' </summary>
Partial Public Class Fin_Bilans_Smetka
    Inherits System.Windows.Forms.Form

    Private Sub Fin_Bilans_Smetka_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_opis.Text = "Проверете ги паричните средства: сметките 100-105 не смеат да имаат побарувачко салдо. Продолжи?"
        Try
            DG.DataSource = Salda_Konti("10")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
    End Sub

End Class
