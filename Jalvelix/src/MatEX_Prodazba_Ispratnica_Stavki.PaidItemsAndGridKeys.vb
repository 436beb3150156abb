' Prints a dispatch note, marks its items as invoiced in MySQL, asks for confirmation before
' closing without saving, and handles the item grid. Entering a row copies that article into the
' detail fields. In the grid, Delete removes a row and recalculates totals, F4 in column 4 opens
' the area dialog and then reads _Kol_M2 and _Opis_Art, and F11 acts only when Par_llojForme is
' "update". The print handler overrides a user setting only for the length of one print.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.Net.Mail


Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form


    Private Sub Btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Print.Click
        ' Keeps the stored setting so the checkbox value applies to this print only and the old
        ' value is written back at the end.
        Dim Print_Zaostanat_Dolg As Integer = My.Settings.Prg_Print_Text_ZaostanatDolg
        My.Settings.Prg_Print_Text_ZaostanatDolg = chk_zaostanatDolg.Checked

        ' A failed save or numbering stops the print here with its message, and the note stays
        ' open, as the save button's _Sinimi does.
        Try
            _print()
        Catch ex As Exception
            UseWaitCursor = False
            MsgBox(ex.ToString)
        End Try

        ' Runs whether printing succeeded or failed, and before the setting is restored.
        _Ispratnica_Edit_mode(Par_OldFID, 0)
        My.Settings.Prg_Print_Text_ZaostanatDolg = Print_Zaostanat_Dolg
    End Sub

    Sub Stavki_Plateno(ByVal FIDJA As String, ByVal Prodmest As String)

        Try
            Using TKonekcija As New MySqlConnection(My.Settings.DBConnStr)
            Using KomandaSql As New MySqlCommand
            Dim KomandaSqlStr As String


            ' Sets the flag to 1 on every item row that matches both the FID and the sales point.
            ' When no row matches, nothing changes and no error is raised.
            KomandaSqlStr = "UPDATE mat_stavki_isprat_out SET Mat_Isprat_Out_Faktura = 1 WHERE Mat_Isprat_Out_FID = @Mat_Isprat_Out_FID and Mat_Isprat_Out_ProdMesto = @Mat_Isprat_Out_ProdMesto ;"

            TKonekcija.Open()

            With KomandaSql
                .CommandText = KomandaSqlStr
                .Connection = TKonekcija
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", FIDJA)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdMesto", Prodmest)
                .ExecuteNonQuery()
            End With
            TKonekcija.Close()
            End Using
            End Using
        Catch myerror As Exception
            ' The error is only shown and not rethrown, so callers carry on as if the update
            ' succeeded.
            MsgBox(myerror.ToString())
        End Try

    End Sub

    Sub DILEXIT()
        Dim Pyetja As String = ""
        Dim Titulli As String = ""
        ' Any language code other than "sq" or "tr" gets the same Macedonian text as "mk".
        If _gjuha() = "mk" Then
            Pyetja = "Дали сте сигурни да излезете без снимање на податоците"
            Titulli = "ВНИМАНИЕ !!!"
        ElseIf _gjuha() = "sq" Then
            Pyetja = "Jeni të sigurtë që dëshironi të mbyllni."
            Titulli = "KUJDES !!!"
        ElseIf _gjuha() = "tr" Then
            Pyetja = "Verileri kaydetmeden çıkmak istediğinize eminmisiniz?"
            Titulli = "DIKKAT !!!"
        Else
            Pyetja = "Дали сте сигурни да излезете без снимање на податоците"
            Titulli = "ВНИМАНИЕ !!!"
        End If
        '-------------------------------------
        Dim Dyalogu As DialogResult
        Dyalogu = MessageBox.Show(Pyetja, Titulli, MessageBoxButtons.YesNo)
        '-------------------------------------
        If Dyalogu = DialogResult.Yes Then
            Me.Close()
        ElseIf Dyalogu = DialogResult.No Then
        End If
    End Sub

    Private Sub DG_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter
        Try
            ' The detail fields update only when column 0 is numeric and the code in column 1 has
            ' exactly six characters. For example, "000123" qualifies and "12345" does not. Any
            ' exception, such as having no current row, is ignored.
            If IsNumeric(DG.Item(0, DG.CurrentRow.Index).Value) = True Then
                If CStr(DG.Item(1, DG.CurrentRow.Index).Value).Length = 6 Then
                    Grup_Art_Change(DG.CurrentRow.Index)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Sub Grup_Art_Change(ByVal Row As Integer)
        If DG.Rows.Count > 0 Then
            Try
                ' Column mapping: 0 ordinal, 1 code, 16 barcode, 2 name, 17 purchase price, 9
                ' sales price. The margin is the sales price minus the purchase price, so 150 −
                ' 100 gives 50.
                A_rbr.Text = Convert.ToString(DG.Item(0, Row).Value)
                A_sifra.Text = Convert.ToString(DG.Item(1, Row).Value)
                A_barkod.Text = Convert.ToString(DG.Item(16, Row).Value)
                A_Naziv.Text = Convert.ToString(DG.Item(2, Row).Value)
                A_NabCena.Value = DG.Item(17, Row).Value
                A_ProdCena.Value = DG.Item(9, Row).Value
                A_Marza.Value = A_ProdCena.Value - A_NabCena.Value
            Catch ex As Exception

            End Try
        Else
            ' This branch has no Try, so any exception here reaches the caller.
            A_rbr.Text = DG.Item(0, Row).Value
            A_sifra.Text = DG.Item(1, Row).Value
            A_barkod.Text = DG.Item(16, Row).Value
            A_Naziv.Text = DG.Item(2, Row).Value
            A_NabCena.Value = DG.Item(17, Row).Value
            A_ProdCena.Value = DG.Item(9, Row).Value
            A_Marza.Value = A_ProdCena.Value - A_NabCena.Value
        End If
    End Sub
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        If DG.Rows.Count > 0 Then
            ' Every exception raised while handling a key is swallowed silently.
            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        '--------------------------
                        DG.Rows.Remove(DG.CurrentRow)
                        ' Recomputes the totals so they no longer include the removed row.
                        mat_Shumat_Gjithsej()
                        '--------------------------
                    Case Keys.F4
                        If DG.CurrentCellAddress.X = 4 Then
                            Dim Mat_Kalk_m2 As New Mat_Kalk_m2
                            Mat_Kalk_m2.ShowDialog()
                            ' After the dialog closes, an empty _Opis_Art means nothing is
                            ' written. Otherwise column 4 takes _Kol_M2, column 22 takes the
                            ' description, and Matematika_DDVMK_4 recalculates that row.
                            If _Opis_Art = "" Then

                            Else
                                DG.Item(4, DG.CurrentRow.Index).Value = _Kol_M2
                                DG.Item(22, DG.CurrentRow.Index).Value = _Opis_Art
                                Matematika_DDVMK_4(DG.CurrentRow.Index)
                            End If
                        End If
                    Case Keys.F11
                        If Par_llojForme = "update" Then
                            _F11_per_Kasen()
                        End If

                End Select

            Catch ex As Exception

            End Try
        End If

    End Sub

End Class
