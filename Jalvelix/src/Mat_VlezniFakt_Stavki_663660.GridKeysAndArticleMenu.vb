' Handles key and menu actions on the grid DG. Delete removes the current row and then calls
' mat_Shumat_Gjithsej, and any exception is ignored. Entering a row rewrites column 0 of every row
' as a 1-based sequence number. The menu action looks up the column 1 value in art by Art_NrIntern
' and opens Mat_Kat_Art_NewPar in Update mode on a single match. It then calls ArtID_Kerko while
' keeping the row's column 4 and 6 values.
Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

    Private Sub DG_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        If (DG.Rows.Count > 0) Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        DG.Rows.Remove(DG.CurrentRow)
                        mat_Shumat_Gjithsej()
                End Select
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub DG_RowEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter
        Dim cnt As Integer
        ' This renumbers every row, so after row 2 of 3 is deleted the rest read 1 and 2. An empty
        ' grid skips the loop.
        For cnt = 0 To DG.Rows.Count - 1
            DG.Item(0, cnt).Value = cnt + 1
        Next

    End Sub

    Private Sub ПромениДеталиНаАртикалToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ПромениДеталиНаАртикалToolStripMenuItem.Click
        If DG.RowCount > 0 Then
            ' A non-numeric column 1 value makes the click do nothing.
            If IsNumeric(DG.Item(1, DG.CurrentRow.Index).Value) Then
                Dim DT_Kontrolle As New DataTable
                Dim StrKom As String
                Dim db As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
                Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
                Dim da As MySql.Data.MySqlClient.MySqlDataAdapter = Nothing
                Try
                db.Open()
                DT_Kontrolle.Clear()
                StrKom = "SELECT Art_ID FROM art WHERE Art_NrIntern = @Art_NrIntern;"
                cmd.Connection = db
                cmd.CommandText = StrKom
                cmd.Parameters.AddWithValue("@Art_NrIntern", CStr(DG.Item(1, DG.CurrentRow.Index).Value))
                da = New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
                da.Fill(DT_Kontrolle)
                Finally
                db.Close()
                    If da IsNot Nothing Then da.Dispose()
                    cmd.Dispose()
                    db.Dispose()
                End Try

                Dim Art_Nr As String
                Dim Sasia As Double = 1
                Dim Cmim_Pa_Armatim As Double = 0

                Art_Nr = DG.Item(1, DG.CurrentRow.Index).Value
                Sasia = DG.Item(4, DG.CurrentRow.Index).Value
                Cmim_Pa_Armatim = DG.Item(6, DG.CurrentRow.Index).Value

                ' With zero or several matches there is no dialog, but the row is still passed to
                ' ArtID_Kerko below.
                If DT_Kontrolle.Rows.Count = 1 Then

                    Dim Forma_Nedryshimi As New Mat_Kat_Art_NewPar()
                    Forma_Nedryshimi.Lloj_Forme = "Update"
                    Forma_Nedryshimi.Art_ID = DT_Kontrolle.Rows(0)(0)
                    Forma_Nedryshimi.ShowDialog()

                End If

                ArtID_Kerko(Art_Nr)

                ' This writes back the values read before ArtID_Kerko, so columns 4 and 6 keep
                ' what the row held.
                DG.Item(4, DG.CurrentRow.Index).Value = Sasia
                DG.Item(6, DG.CurrentRow.Index).Value = Cmim_Pa_Armatim

                ' Matematika_DDVMK_4_7 runs on the row before mat_Shumat_Gjithsej is called.
                Matematika_DDVMK_4_7(DG.CurrentRow.Index)

                mat_Shumat_Gjithsej()
            End If
        End If
    End Sub

End Class
