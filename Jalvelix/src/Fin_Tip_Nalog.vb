Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the journal-entry types (fin_tip_nal) that Fin_NewLook_Nov_Par offers for adding, changing and removing rows in the grid;
''' Snimi writes the changes back (MySqlCommandBuilder, parameterised).
''' </summary>
Partial Public Class Fin_Tip_Nalog
    Inherits System.Windows.Forms.Form

    Dim DA As MySqlDataAdapter
    Dim DT As DataTable

    Private Sub Fin_Tip_Nalog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mbush()
    End Sub

    Private Sub Mbush()
        DT = New DataTable
        Try
            DA = New MySqlDataAdapter("SELECT Fin_tip_nal_ID, Fin_tip_nal_sifra, Fin_tip_nal_Emri FROM fin_tip_nal ORDER BY Fin_tip_nal_ID", My.Settings.DBConnStr)
            Dim CB As New MySqlCommandBuilder(DA)
            ' The type numbers are the user's (the code keeps 998 for the closing entries), so the
            ' insert writes the number as given rather than leaving it to AUTO_INCREMENT.
            DA.InsertCommand = New MySqlCommand("INSERT INTO fin_tip_nal (Fin_tip_nal_ID, Fin_tip_nal_sifra, Fin_tip_nal_Emri) VALUES (@id, @sifra, @emri)", DA.SelectCommand.Connection)
            DA.InsertCommand.Parameters.Add("@id", MySqlDbType.Int32, 0, "Fin_tip_nal_ID")
            DA.InsertCommand.Parameters.Add("@sifra", MySqlDbType.VarChar, 10, "Fin_tip_nal_sifra")
            DA.InsertCommand.Parameters.Add("@emri", MySqlDbType.VarChar, 255, "Fin_tip_nal_Emri")
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
        DG.Columns("Fin_tip_nal_ID").HeaderText = "Тип"
        DG.Columns("Fin_tip_nal_sifra").HeaderText = "Шифра"
        DG.Columns("Fin_tip_nal_Emri").HeaderText = "Назив"
    End Sub

    ''' <summary>Writes the grid's changes. A row without Fin_tip_nal_ID is refused with the message and nothing is written.</summary>
    Friend Function Snimi() As Boolean
        DG.EndEdit()
        For Each R As DataRow In DT.Rows
            If R.RowState <> DataRowState.Deleted AndAlso (IsDBNull(R("Fin_tip_nal_ID")) OrElse Trim(R("Fin_tip_nal_ID").ToString) = "") Then
                MsgBox("Ве молиме напишете тип на налог.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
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
