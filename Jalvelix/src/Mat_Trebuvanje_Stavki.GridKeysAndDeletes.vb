' Handles keys pressed in the DG grid and deletes document rows from two MySQL tables. Delete
' removes the current grid row and recomputes totals through mat_Shumat_Gjithsej. F12 opens a card
' browse dialog for the article code in column 1, limited to the working year and the konto text.
' The two delete methods each open their own connection, run one parameterized DELETE keyed by FID
' and document number, and show any error in a message box.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.Printing
Partial Public Class Mat_Trebuvanje_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing happens on an empty grid; any exception from either key is swallowed by the empty
    ''' Catch, so a failed removal or dialog gives no message.
    ''' </summary>
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DG.KeyDown
        If DG.Rows.Count > 0 Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        ' Removes only the grid row, not any database row; totals are recomputed
                        ' right after so they match the remaining rows.
                        DG.Rows.Remove(DG.CurrentRow)
                        Me.mat_Shumat_Gjithsej()

                    Case Keys.F12
                        ' A missing or empty article code in column 1 ends the handler without
                        ' opening the dialog.
                        If NotNull(DG.Item(1, DG.CurrentRow.Index).Value, "") = "" Then Exit Sub
                        Dim Kartica As New Mat_Materijalna_Kartica_Browse
                        Kartica.Par_Art = DG.Item(1, DG.CurrentRow.Index).Value
                        Kartica.Par_ProdMesto = txt_PR1_konto.Text
                        ' The dd.mm.yyyy range runs from 01.01 to 31.12 of the working year from
                        ' settings, so the card covers that whole year.
                        Kartica.Par_DataPrej = "01.01." & My.Settings.Prg_Rabotna_Godina
                        Kartica.Par_DataDeri = "31.12." & My.Settings.Prg_Rabotna_Godina
                        Kartica.ShowDialog()
                End Select
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Deletes every mat_stavki_isprat_out row matching both FID and document number; zero matches
    ''' is not an error.
    ''' </summary>
    Sub Delete_Isprat_Out(ByVal MatIsp_FID As String, ByVal brdok As Integer)
        Dim sqlText As String = " DELETE FROM mat_stavki_isprat_out  WHERE Mat_Isprat_Out_FID=@Mat_Isprat_Out_FID AND Mat_Isprat_Out_BrDok=@Mat_Isprat_Out_BrDok"
        Dim sqlCommand As New MySqlCommand
        Dim sqlConnection As MySqlConnection = Nothing

        Try
            sqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            sqlConnection.Open()
            With sqlCommand
                .CommandText = sqlText
                .Connection = sqlConnection
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", MatIsp_FID)
                .Parameters.AddWithValue("@Mat_Isprat_Out_BrDok", brdok)
                .ExecuteNonQuery()
            End With
            sqlConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' Dispose runs even when Open or the query throws, so the connection is released on
            ' every path.
            If sqlConnection IsNot Nothing Then sqlConnection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern against mat_stavki_out; the two deletes use separate connections and no
    ''' transaction, so one can succeed while the other fails.
    ''' </summary>
    Sub Delete_Stavki_Out(ByVal MatIsp_FID As String, ByVal brdok As Integer)
        Dim sqlText As String = " DELETE FROM mat_stavki_out  WHERE Mat_Stavki_Out_FID=@Mat_Stavki_Out_FID AND Mat_Stavki_Out_BrDok=@Mat_Stavki_Out_BrDok"
        Dim sqlCommand As New MySqlCommand
        Dim sqlConnection As MySqlConnection = Nothing

        Try
            sqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            sqlConnection.Open()
            With sqlCommand
                .CommandText = sqlText
                .Connection = sqlConnection
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", MatIsp_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", brdok)
                .ExecuteNonQuery()
            End With
            sqlConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If sqlConnection IsNot Nothing Then sqlConnection.Dispose()
        End Try
    End Sub
End Class
