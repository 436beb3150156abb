Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Annual-accounts step with sub-accounts: the margin rows (bilans_marza) that the closing entries
''' book per account and sub-account: the goods account (6) and its margin account (9), with the
''' margin of the documents (Za_Dok). Added, changed and removed in the grid; Сними writes them.
''' </summary>
Partial Public Class Fin_Bilans_Marza_Sub
    Inherits System.Windows.Forms.Form

    Dim DT As DataTable

    Private Sub Fin_Bilans_Marza_Sub_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DT = New DataTable
        Try
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                Dim DA As New MySqlDataAdapter("SELECT BilansMarza_6_Analitika, BilansMarza_6_Sub, BilansMarza_9_Analitika, BilansMarza_9_Sub, BilansMarza_Za_Dok FROM bilans_marza", CONN)
                DA.Fill(DT)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
    End Sub

    ''' <summary>bilans_marza has no key: its rows are replaced by the grid's.</summary>
    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        DG.EndEdit()
        Try
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                CONN.Open()
                Using TR As MySqlTransaction = CONN.BeginTransaction()
                    Dim CMD As New MySqlCommand("DELETE FROM bilans_marza", CONN, TR)
                    CMD.ExecuteNonQuery()
                    For Each R As DataRow In DT.Rows
                        If R.RowState = DataRowState.Deleted Then Continue For
                        Dim INS As New MySqlCommand("INSERT INTO bilans_marza (BilansMarza_6_Analitika, BilansMarza_6_Sub, BilansMarza_9_Analitika, BilansMarza_9_Sub, BilansMarza_Za_Dok) " &
                                                    "VALUES (@a6, @s6, @a9, @s9, @dok)", CONN, TR)
                        INS.Parameters.AddWithValue("@a6", NotNull(R(0), 0))
                        INS.Parameters.AddWithValue("@s6", NotNull(R(1), 0))
                        INS.Parameters.AddWithValue("@a9", NotNull(R(2), 0))
                        INS.Parameters.AddWithValue("@s9", NotNull(R(3), 0))
                        INS.Parameters.AddWithValue("@dok", NotNull(R(4), 0))
                        INS.ExecuteNonQuery()
                    Next
                    TR.Commit()
                End Using
            End Using
            Me.Close()
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
        End Try
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
