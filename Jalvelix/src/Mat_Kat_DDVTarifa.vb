Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the VAT rates (llojtatimesh) that the articles take through Art_Tatim_ID, for adding, changing and removing
''' rows in the grid; Snimi writes the changes back (MySqlCommandBuilder, parameterised).
''' </summary>
Partial Public Class Mat_Kat_DDVTarifa
    Inherits System.Windows.Forms.Form

    Dim DA As MySqlDataAdapter
    Dim DT As DataTable

    Private Sub Mat_Kat_DDVTarifa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Nov_Red_Kopce(DG, btn_Snimi)
        Mbush()
    End Sub

    Private Sub Mbush()
        DT = New DataTable
        Try
            DA = New MySqlDataAdapter("SELECT Tatim_ID, Tatim_Emri, Tatim_Perqin FROM llojtatimesh ORDER BY Tatim_ID", My.Settings.DBConnStr)
            Dim CB As New MySqlCommandBuilder(DA)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
        DG.Columns("Tatim_ID").HeaderText = "Тарифа"
        DG.Columns("Tatim_Emri").HeaderText = "Назив"
        DG.Columns("Tatim_Perqin").HeaderText = "Стапка %"
    End Sub

    ''' <summary>Writes the grid's changes. A row without Tatim_Emri is refused with the message and nothing is written.</summary>
    Friend Function Snimi() As Boolean
        DG.EndEdit()
        Me.BindingContext(DT).EndCurrentEdit()
        For Each R As DataRow In DT.Rows
            If R.RowState <> DataRowState.Deleted AndAlso (IsDBNull(R("Tatim_Emri")) OrElse Trim(R("Tatim_Emri").ToString) = "") Then
                MsgBox("Ве молиме напишете назив на тарифата.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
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
