Option Compare Text

''' <summary>
''' Annual-accounts step: the salaries (gross pay 420, contributions 421, liabilities to employees 240) must be closed: a credit balance left on 240 is pay not yet paid out. The list shows those accounts' postings of
''' the period; Да goes on (DialogResult Yes), Не stops to correct them.
''' </summary>
Partial Public Class Fin_Bilans_Plata
    Inherits System.Windows.Forms.Form

    Private Sub Fin_Bilans_Plata_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_opis.Text = "Проверете ги платите: салдото на 240 треба да е затворено. Продолжи?"
        Try
            DG.DataSource = Salda_Konti("42", "240")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
    End Sub

End Class
