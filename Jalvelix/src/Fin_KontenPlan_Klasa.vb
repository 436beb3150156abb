Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the account classes (konplan_klasa, one digit) for adding, changing and removing rows in the grid;
''' Snimi writes the changes back (MySqlCommandBuilder, parameterised).
''' </summary>
Partial Public Class Fin_KontenPlan_Klasa
    Inherits System.Windows.Forms.Form

    Dim DA As MySqlDataAdapter
    Dim DT As DataTable

    Private Sub Fin_KontenPlan_Klasa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mbush()
    End Sub

    Private Sub Mbush()
        DT = New DataTable
        Try
            DA = New MySqlDataAdapter("SELECT Klasa_Konto, Klasa_Emri FROM konplan_klasa ORDER BY Klasa_Konto", My.Settings.DBConnStr)
            Dim CB As New MySqlCommandBuilder(DA)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
        DG.Columns("Klasa_Konto").HeaderText = "Класа"
        DG.Columns("Klasa_Emri").HeaderText = "Назив"
    End Sub

    ''' <summary>Writes the grid's changes. A row without Klasa_Konto is refused with the message and nothing is written.</summary>
    Friend Function Snimi() As Boolean
        DG.EndEdit()
        For Each R As DataRow In DT.Rows
            If R.RowState <> DataRowState.Deleted AndAlso (IsDBNull(R("Klasa_Konto")) OrElse Trim(R("Klasa_Konto").ToString) = "") Then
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
