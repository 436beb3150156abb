Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the document kinds (llojdokumenti) that the documents name by Dok_Sifra, for adding, changing and removing
''' rows in the grid; Snimi writes the changes back (MySqlCommandBuilder, parameterised).
''' </summary>
Partial Public Class Mat_Kat_VidDok
    Inherits System.Windows.Forms.Form

    Dim DA As MySqlDataAdapter
    Dim DT As DataTable

    Private Sub Mat_Kat_VidDok_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Nov_Red_Kopce(DG, btn_Snimi)
        Mbush()
    End Sub

    Private Sub Mbush()
        DT = New DataTable
        Try
            DA = New MySqlDataAdapter("SELECT Dok_Sifra, Dok_Emri, Dok_Pershkrim, Dok_Delete FROM llojdokumenti ORDER BY Dok_Sifra", My.Settings.DBConnStr)
            Dim CB As New MySqlCommandBuilder(DA)
            DA.Fill(DT)
            ' a row added in the grid is not deleted (the table's default), not NULL: the program lists only the
            ' document kinds with Dok_Delete = 0
            DT.Columns("Dok_Delete").DefaultValue = 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
        DG.Columns("Dok_Sifra").HeaderText = "Шифра"
        DG.Columns("Dok_Emri").HeaderText = "Назив"
        DG.Columns("Dok_Pershkrim").HeaderText = "Опис"
        DG.Columns("Dok_Delete").HeaderText = "Избришан"
    End Sub

    ''' <summary>Writes the grid's changes. A row without Dok_Sifra is refused with the message and nothing is written.</summary>
    Friend Function Snimi() As Boolean
        DG.EndEdit()
        Me.BindingContext(DT).EndCurrentEdit()
        For Each R As DataRow In DT.Rows
            If R.RowState <> DataRowState.Deleted AndAlso (IsDBNull(R("Dok_Sifra")) OrElse Trim(R("Dok_Sifra").ToString) = "") Then
                MsgBox("Ве молиме напишете шифра на документот.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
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
