' Lists each account posted in fin_bilans that has no row in konplan_anal, with its summed debit
' and credit. The load handler fills the grid from SQL_Konti, and the Да handler then blocks the
' step while that grid still holds rows.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Annual-accounts step: the accounts posted in the period (fin_bilans) that the chart of
''' accounts (konplan_anal) doesn't hold. Да goes on only when there are none.
''' </summary>
Partial Public Class Fin_Bilans_Konti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grouping gives one row per missing account, ordered by account number, so an account posted
    ''' many times appears once.
    ''' </summary>
    Friend Const SQL_Konti As String = "SELECT Bilans_Konto AS Конто, SUM(Bilans_Dolzi) AS Должи, SUM(Bilans_Pobaruva) AS Побарува FROM fin_bilans " &
        "WHERE Bilans_Konto NOT IN (SELECT Anal_konto FROM konplan_anal) GROUP BY Bilans_Konto ORDER BY Bilans_Konto"

    Private Sub Fin_Bilans_Konti_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_opis.Text = "Конта од налозите кои ги нема во контниот план:"
        Dim DT As New DataTable
        Try
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                Dim DA As New MySqlDataAdapter(SQL_Konti, CONN)
                DA.Fill(DT)
            End Using
        Catch ex As Exception
            ' After a failed query, DT stays empty.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
        If DT.Rows.Count = 0 Then lbl_opis.Text = "Сите конта од налозите се во контниот план."
    End Sub

    Private Sub btn_Da_Click(sender As Object, e As EventArgs) Handles btn_Da.Click
        If DG.Rows.Count > 0 Then
            MsgBox("Проверете Аналитички конта, имате користено аналитичко конто кое нее во согласност со Контниот План.", MsgBoxStyle.Critical, "ГРЕШКА !!!!")
            ' Resetting DialogResult to None keeps the modal dialog open for this click.
            Me.DialogResult = DialogResult.None
        End If
    End Sub

End Class
