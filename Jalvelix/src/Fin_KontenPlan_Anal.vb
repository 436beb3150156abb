Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the analytic accounts that the journal entries post to (konplan_anal) for adding, changing and removing rows in the grid;
''' Snimi writes the changes back (MySqlCommandBuilder, parameterised).
''' </summary>
Partial Public Class Fin_KontenPlan_Anal
    Inherits System.Windows.Forms.Form

    Dim DA As MySqlDataAdapter
    Dim DT As DataTable

    Private Sub Fin_KontenPlan_Anal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mbush()
    End Sub

    Private Sub Mbush()
        DT = New DataTable
        Try
            DA = New MySqlDataAdapter("SELECT Anal_konto, Anal_Emri, Anal_Sub, Anal_Delete FROM konplan_anal ORDER BY Anal_konto", My.Settings.DBConnStr)
            Dim CB As New MySqlCommandBuilder(DA)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
        DG.Columns("Anal_konto").HeaderText = "Конто"
        DG.Columns("Anal_Emri").HeaderText = "Назив"
        DG.Columns("Anal_Sub").HeaderText = "Субаналитика (1)"
        DG.Columns("Anal_Delete").HeaderText = "Неактивен"
    End Sub

    ''' <summary>Writes the grid's changes. A row without Anal_konto is refused with the message and nothing is written.</summary>
    Friend Function Snimi() As Boolean
        DG.EndEdit()
        For Each R As DataRow In DT.Rows
            If R.RowState <> DataRowState.Deleted AndAlso (IsDBNull(R("Anal_konto")) OrElse Trim(R("Anal_konto").ToString) = "") Then
                MsgBox("Ве молиме напишете валиден Конто број од контен План.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
                Return False
            End If
        Next
        Try
            DA.Update(DT)
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
            Return False
        End Try
        Mbush()
        Return True
    End Function

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        Snimi()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
