Option Compare Text

''' <summary>
''' Annual-accounts step: the stock accounts (310, 350, 630, 660, 663) can't have a credit balance. The list shows those accounts' postings of
''' the period; Да goes on (DialogResult Yes), Не stops to correct them.
''' </summary>
Partial Public Class Fin_Bilans_Zaliha
    Inherits System.Windows.Forms.Form

    Private Sub Fin_Bilans_Zaliha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_opis.Text = "Проверете ги залихите: сметките на залихи не смеат да имаат побарувачко салдо. Продолжи?"
        Try
            DG.DataSource = Salda_Konti("31", "35", "63", "66")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
    End Sub

End Class
