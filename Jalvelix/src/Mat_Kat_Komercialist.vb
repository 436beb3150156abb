Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the sales reps (komerc) that the sales documents name, for adding, changing and removing rows in the grid;
''' Snimi writes the changes back (MySqlCommandBuilder, parameterised).
''' </summary>
Partial Public Class Mat_Kat_Komercialist
    Inherits System.Windows.Forms.Form

    Dim DA As MySqlDataAdapter
    Dim DT As DataTable

    Private Sub Mat_Kat_Komercialist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Nov_Red_Kopce(DG, btn_Snimi)
        Mbush()
    End Sub

    Private Sub Mbush()
        DT = New DataTable
        Try
            DA = New MySqlDataAdapter("SELECT Komerc_ID, Komerc_Emri, Komerc_Mbiemri, Komerc_Tel, Komerc_delete FROM komerc ORDER BY Komerc_ID", My.Settings.DBConnStr)
            Dim CB As New MySqlCommandBuilder(DA)
            DA.Fill(DT)
            ' a row added in the grid is not deleted (the table's default), not NULL: the program lists only the
            ' sales reps with Komerc_delete = 0
            DT.Columns("Komerc_delete").DefaultValue = 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
        DG.Columns("Komerc_ID").HeaderText = "Шифра"
        DG.Columns("Komerc_Emri").HeaderText = "Име"
        DG.Columns("Komerc_Mbiemri").HeaderText = "Презиме"
        DG.Columns("Komerc_Tel").HeaderText = "Телефон"
        DG.Columns("Komerc_delete").HeaderText = "Избришан"
    End Sub

    ''' <summary>Writes the grid's changes. A row without Komerc_Emri is refused with the message and nothing is written.</summary>
    Friend Function Snimi() As Boolean
        DG.EndEdit()
        Me.BindingContext(DT).EndCurrentEdit()
        For Each R As DataRow In DT.Rows
            If R.RowState <> DataRowState.Deleted AndAlso (IsDBNull(R("Komerc_Emri")) OrElse Trim(R("Komerc_Emri").ToString) = "") Then
                MsgBox("Ве молиме напишете име на комерцијалистот.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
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
