' Loads inbound documents of five fixed type codes from mat_stavki_in into the DG grid, one line
' per document, and opens the selected document in an edit dialog. mbush_DG_Filter runs the query,
' colours each row by how much of its total has been paid and keeps only the payment state asked
' for. krijo_Shumat_Posht totals any grid column afterwards. The update path reads the type,
' number and FID columns of the current row, shows a modal dialog, then reloads the grid through
' refreshGrid. The SELECT column order, the grid column indexes and these readers all depend on
' each other. Option Compare Text makes the string comparisons below case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX_PLT_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reloads the grid from the database. pr1, dob and tipnal are prefix filters, and
    ''' dataprej..dataderi is an inclusive day range. PLateni chooses which payment state to keep
    ''' whenever cmb_plateno.Value is not "0". Any exception, including one raised partway through
    ''' filling, is shown in a message box, and the grid keeps whatever rows were added before it.
    ''' </summary>
    Public Sub mbush_DG_Filter(ByVal pr1 As String, ByVal dob As String, ByVal tipnal As String, ByVal dataprej As Date, ByVal dataderi As Date, ByVal PLateni As String)
        ' The grid is cleared before the query runs, so a failed query leaves the grid empty
        ' rather than showing stale rows.
        DG.Rows.Clear()

        Dim SqlStr As String
        Dim da As MySqlDataAdapter
        Dim Cn As MySqlConnection
        Dim ds As DataSet
        Dim i As Integer
        Dim CMD As MySqlCommand
        Dim j As Integer

        ' The two queries return the same 18 columns and differ only in where column 5, the
        ' supplier name, comes from. With the setting at 0 it comes from an inner join on
        ' konplan_anal, which drops documents with no matching account. Otherwise it comes from a
        ' klient subquery, which keeps such documents and gives a null name.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            ' Result columns by index: 0 Pr1, 1 date, 2 type, 3 number, 4 supplier, 5 name, 6
            ' invoice, 7 due, 8–14 summed amounts, 15 FID, 16 Edit flag, 17 paid amount. Kol is
            ' not grouped, so each IF flips the sign of a whole sum based on the one Kol value
            ' MySQL takes for the group. For example, a group whose Kol is -2 at price 10 gives a
            ' sum of -20, and the IF shows it as 20.
            SqlStr = "SELECT mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Datum, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Dobavuvac, konplan_anal.Anal_Emri, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_RokPlac, Sum( mat_stavki_in.Mat_ST_IN_KIznosBezDDV ), Sum( mat_stavki_in.Mat_ST_IN_KIznosSoDDV ), Sum( mat_stavki_in.Mat_ST_IN_KIznosDDVVlez ),  IF(mat_stavki_in.Mat_ST_IN_Kol < 0, Sum( mat_stavki_in.Mat_ST_IN_MarzaDen * mat_stavki_in.Mat_ST_IN_Kol) *-1, Sum( mat_stavki_in.Mat_ST_IN_MarzaDen * mat_stavki_in.Mat_ST_IN_Kol)), IF(mat_stavki_in.Mat_ST_IN_Kol < 0, Sum(( mat_stavki_in.Mat_ST_IN_PCenaBezDDV) * (mat_stavki_in.Mat_ST_IN_Kol)) *-1 , Sum(( mat_stavki_in.Mat_ST_IN_PCenaBezDDV) * (mat_stavki_in.Mat_ST_IN_Kol))), IF(mat_stavki_in.Mat_ST_IN_Kol < 0, Sum(( mat_stavki_in.Mat_ST_IN_PCenaSoDDV) * (mat_stavki_in.Mat_ST_IN_Kol)) *-1, Sum(( mat_stavki_in.Mat_ST_IN_PCenaSoDDV) * (mat_stavki_in.Mat_ST_IN_Kol))),  Sum( mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez ), mat_stavki_in.Mat_ST_IN_FID, Mat_ST_IN_Edit, Mat_ST_IN_PlatenoIznos FROM mat_stavki_in, konplan_anal WHERE mat_stavki_in.Mat_ST_IN_Dobavuvac = konplan_anal.Anal_konto  AND mat_stavki_in.Mat_ST_IN_TipDok LIKE @tipnal AND mat_stavki_in.Mat_ST_IN_Dobavuvac LIKE @dob AND mat_stavki_in.Mat_ST_IN_Pr1 LIKE @pr1 AND (mat_stavki_in.Mat_ST_IN_TipDok = '663001' OR mat_stavki_in.Mat_ST_IN_TipDok = '663201' or mat_stavki_in.Mat_ST_IN_TipDok = '663010'  OR mat_stavki_in.Mat_ST_IN_TipDok = '663020'  OR mat_stavki_in.Mat_ST_IN_TipDok = '663130' )  AND DATE(mat_stavki_in.Mat_ST_IN_Datum) BETWEEN '" + Format(dataprej, "yyyy-MM-dd") + "' AND '" + Format(dataderi, "yyyy-MM-dd") + "'  GROUP BY 	mat_stavki_in.Mat_ST_IN_BrDok, 	mat_stavki_in.Mat_ST_IN_TipDok, 	mat_stavki_in.Mat_ST_IN_FID ORDER BY 	mat_stavki_in.Mat_ST_IN_BrDok DESC;"
        Else
            ' DATE() strips the time part, so a row stamped late on the last day of the range is
            ' still included. The dates are inlined as yyyy-MM-dd text, while the three LIKE
            ' filters are bound as parameters.
            SqlStr = "SELECT mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Datum, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Dobavuvac,(SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_in.Mat_ST_IN_Dobavuvac) , mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_RokPlac, Sum( mat_stavki_in.Mat_ST_IN_KIznosBezDDV ), Sum( mat_stavki_in.Mat_ST_IN_KIznosSoDDV ), Sum( mat_stavki_in.Mat_ST_IN_KIznosDDVVlez ),  IF(mat_stavki_in.Mat_ST_IN_Kol < 0, Sum( mat_stavki_in.Mat_ST_IN_MarzaDen * mat_stavki_in.Mat_ST_IN_Kol) *-1, Sum( mat_stavki_in.Mat_ST_IN_MarzaDen * mat_stavki_in.Mat_ST_IN_Kol)), IF(mat_stavki_in.Mat_ST_IN_Kol < 0, Sum(( mat_stavki_in.Mat_ST_IN_PCenaBezDDV) * (mat_stavki_in.Mat_ST_IN_Kol)) *-1 , Sum(( mat_stavki_in.Mat_ST_IN_PCenaBezDDV) * (mat_stavki_in.Mat_ST_IN_Kol))), IF(mat_stavki_in.Mat_ST_IN_Kol < 0, Sum(( mat_stavki_in.Mat_ST_IN_PCenaSoDDV) * (mat_stavki_in.Mat_ST_IN_Kol)) *-1, Sum(( mat_stavki_in.Mat_ST_IN_PCenaSoDDV) * (mat_stavki_in.Mat_ST_IN_Kol))),  Sum( mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez ), mat_stavki_in.Mat_ST_IN_FID, Mat_ST_IN_Edit, Mat_ST_IN_PlatenoIznos " + " FROM mat_stavki_in WHERE   mat_stavki_in.Mat_ST_IN_TipDok LIKE @tipnal AND mat_stavki_in.Mat_ST_IN_Dobavuvac LIKE @dob AND mat_stavki_in.Mat_ST_IN_Pr1 LIKE @pr1 AND (mat_stavki_in.Mat_ST_IN_TipDok = '663001' OR mat_stavki_in.Mat_ST_IN_TipDok = '663201' or mat_stavki_in.Mat_ST_IN_TipDok = '663010'  OR mat_stavki_in.Mat_ST_IN_TipDok = '663020' OR mat_stavki_in.Mat_ST_IN_TipDok = '663130')  AND DATE(mat_stavki_in.Mat_ST_IN_Datum) BETWEEN '" + Format(dataprej, "yyyy-MM-dd") + "' AND '" + Format(dataderi, "yyyy-MM-dd") + "'  GROUP BY 	mat_stavki_in.Mat_ST_IN_BrDok, 	mat_stavki_in.Mat_ST_IN_TipDok, 	mat_stavki_in.Mat_ST_IN_FID ORDER BY 	mat_stavki_in.Mat_ST_IN_BrDok DESC;"
        End If

        Try
            Cn = New MySqlConnection(My.Settings.DBConnStr)
            ds = New DataSet
            Cn.Open()
            ds.Clear()
            CMD = New MySqlCommand
            da = New MySqlDataAdapter(SqlStr, Cn)
            ' Appending % makes each filter a prefix match. An empty tipnal becomes "%" and
            ' matches every non-null type. Because the fixed type list is also in the WHERE
            ' clause, the result never goes beyond those five codes.
            da.SelectCommand.Parameters.AddWithValue("@tipnal", tipnal & "%")
            da.SelectCommand.Parameters.AddWithValue("@dob", dob & "%")
            da.SelectCommand.Parameters.AddWithValue("@pr1", pr1 & "%")
            da.Fill(ds, "Nalogu")
            ' The connection is closed straight after Fill. Everything below reads the in-memory
            ' DataSet, not the database.
            Cn.Close()
            ' j counts the rows added in the filtered modes. Inserting at j appends each new row,
            ' which keeps the query's descending document-number order.
            j = 0

            If ds.Tables(0).Rows.Count > 0 Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' When cmb_plateno.Value is "0", every fetched row is shown at its own index
                    ' i, and PLateni is ignored.
                    If cmb_plateno.Value = "0" Then
                        DG.Rows.Insert(i)
                        ' Colour rule, repeated in each branch: White when the paid amount (17) is
                        ' 0, LightGreen when NUmDec2 of the paid amount equals NUmDec2 of the
                        ' gross total (9), and Khaki otherwise.
                        If ds.Tables(0).Rows(i).Item(17) = 0 Then
                            DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                        ElseIf NUmDec2(ds.Tables(0).Rows(i).Item(17), 0) = NUmDec2(ds.Tables(0).Rows(i).Item(9), 0) Then
                            DG.Rows(i).DefaultCellStyle.BackColor = Color.LightGreen
                        Else
                            DG.Rows(i).DefaultCellStyle.BackColor = Color.Khaki
                        End If
                        ' Only columns 0–16 are copied. The paid amount in column 17 affects the
                        ' colour and the filter but is never shown.
                        DG.Item(0, i).Value = ds.Tables(0).Rows(i).Item(0)
                        DG.Item(1, i).Value = ds.Tables(0).Rows(i).Item(1)
                        DG.Item(2, i).Value = ds.Tables(0).Rows(i).Item(2)
                        DG.Item(3, i).Value = ds.Tables(0).Rows(i).Item(3)
                        DG.Item(4, i).Value = ds.Tables(0).Rows(i).Item(4)
                        DG.Item(5, i).Value = ds.Tables(0).Rows(i).Item(5)
                        DG.Item(6, i).Value = ds.Tables(0).Rows(i).Item(6)
                        DG.Item(7, i).Value = ds.Tables(0).Rows(i).Item(7)
                        DG.Item(8, i).Value = ds.Tables(0).Rows(i).Item(8)
                        DG.Item(9, i).Value = ds.Tables(0).Rows(i).Item(9)
                        DG.Item(10, i).Value = ds.Tables(0).Rows(i).Item(10)
                        DG.Item(11, i).Value = ds.Tables(0).Rows(i).Item(11)
                        DG.Item(12, i).Value = ds.Tables(0).Rows(i).Item(12)
                        DG.Item(13, i).Value = ds.Tables(0).Rows(i).Item(13)
                        DG.Item(14, i).Value = ds.Tables(0).Rows(i).Item(14)
                        DG.Item(15, i).Value = ds.Tables(0).Rows(i).Item(15)
                        DG.Item(16, i).Value = ds.Tables(0).Rows(i).Item(16)
                    ElseIf PLateni = "1" Then
                        If ds.Tables(0).Rows(i).Item(17) = 0 Then
                            DG.Rows.Insert(j)
                            If ds.Tables(0).Rows(i).Item(17) = 0 Then
                                DG.Rows(j).DefaultCellStyle.BackColor = Color.White
                            ElseIf NUmDec2(ds.Tables(0).Rows(i).Item(17), 0) = NUmDec2(ds.Tables(0).Rows(i).Item(9), 0) Then
                                DG.Rows(j).DefaultCellStyle.BackColor = Color.LightGreen
                            Else
                                DG.Rows(j).DefaultCellStyle.BackColor = Color.Khaki
                            End If
                            DG.Item(0, j).Value = ds.Tables(0).Rows(i).Item(0)
                            DG.Item(1, j).Value = ds.Tables(0).Rows(i).Item(1)
                            DG.Item(2, j).Value = ds.Tables(0).Rows(i).Item(2)
                            DG.Item(3, j).Value = ds.Tables(0).Rows(i).Item(3)
                            DG.Item(4, j).Value = ds.Tables(0).Rows(i).Item(4)
                            DG.Item(5, j).Value = ds.Tables(0).Rows(i).Item(5)
                            DG.Item(6, j).Value = ds.Tables(0).Rows(i).Item(6)
                            DG.Item(7, j).Value = ds.Tables(0).Rows(i).Item(7)
                            DG.Item(8, j).Value = ds.Tables(0).Rows(i).Item(8)
                            DG.Item(9, j).Value = ds.Tables(0).Rows(i).Item(9)
                            DG.Item(10, j).Value = ds.Tables(0).Rows(i).Item(10)
                            DG.Item(11, j).Value = ds.Tables(0).Rows(i).Item(11)
                            DG.Item(12, j).Value = ds.Tables(0).Rows(i).Item(12)
                            DG.Item(13, j).Value = ds.Tables(0).Rows(i).Item(13)
                            DG.Item(14, j).Value = ds.Tables(0).Rows(i).Item(14)
                            DG.Item(15, j).Value = ds.Tables(0).Rows(i).Item(15)
                            DG.Item(16, j).Value = ds.Tables(0).Rows(i).Item(16)
                            j = j + 1
                        End If
                    ElseIf PLateni = "2" Then
                        ' Mode "2" keeps rows whose NUmDec2 paid amount is neither equal to the
                        ' total nor 0. This excludes the LightGreen case, so these rows cannot be
                        ' green.
                        If Not (NUmDec2(ds.Tables(0).Rows(i).Item(17), 0) = NUmDec2(ds.Tables(0).Rows(i).Item(9), 0)) And Not (NUmDec2(ds.Tables(0).Rows(i).Item(17), 0) = 0) Then
                            DG.Rows.Insert(j)
                            If ds.Tables(0).Rows(i).Item(17) = 0 Then
                                DG.Rows(j).DefaultCellStyle.BackColor = Color.White
                            ElseIf NUmDec2(ds.Tables(0).Rows(i).Item(17), 0) = NUmDec2(ds.Tables(0).Rows(i).Item(9), 0) Then
                                DG.Rows(j).DefaultCellStyle.BackColor = Color.LightGreen
                            Else
                                DG.Rows(j).DefaultCellStyle.BackColor = Color.Khaki
                            End If
                            DG.Item(0, j).Value = ds.Tables(0).Rows(i).Item(0)
                            DG.Item(1, j).Value = ds.Tables(0).Rows(i).Item(1)
                            DG.Item(2, j).Value = ds.Tables(0).Rows(i).Item(2)
                            DG.Item(3, j).Value = ds.Tables(0).Rows(i).Item(3)
                            DG.Item(4, j).Value = ds.Tables(0).Rows(i).Item(4)
                            DG.Item(5, j).Value = ds.Tables(0).Rows(i).Item(5)
                            DG.Item(6, j).Value = ds.Tables(0).Rows(i).Item(6)
                            DG.Item(7, j).Value = ds.Tables(0).Rows(i).Item(7)
                            DG.Item(8, j).Value = ds.Tables(0).Rows(i).Item(8)
                            DG.Item(9, j).Value = ds.Tables(0).Rows(i).Item(9)
                            DG.Item(10, j).Value = ds.Tables(0).Rows(i).Item(10)
                            DG.Item(11, j).Value = ds.Tables(0).Rows(i).Item(11)
                            DG.Item(12, j).Value = ds.Tables(0).Rows(i).Item(12)
                            DG.Item(13, j).Value = ds.Tables(0).Rows(i).Item(13)
                            DG.Item(14, j).Value = ds.Tables(0).Rows(i).Item(14)
                            DG.Item(15, j).Value = ds.Tables(0).Rows(i).Item(15)
                            DG.Item(16, j).Value = ds.Tables(0).Rows(i).Item(16)
                            j = j + 1
                        End If
                    ElseIf PLateni = "3" Then
                        ' Mode "3" keeps rows whose NUmDec2 paid amount equals the total, so they
                        ' show LightGreen. They show White only when the raw paid amount is
                        ' exactly 0, for example when a document's total is also 0.
                        If NUmDec2(ds.Tables(0).Rows(i).Item(17), 0) = NUmDec2(ds.Tables(0).Rows(i).Item(9), 0) Then
                            DG.Rows.Insert(j)
                            If ds.Tables(0).Rows(i).Item(17) = 0 Then
                                DG.Rows(j).DefaultCellStyle.BackColor = Color.White
                            ElseIf NUmDec2(ds.Tables(0).Rows(i).Item(17), 0) = NUmDec2(ds.Tables(0).Rows(i).Item(9), 0) Then
                                DG.Rows(j).DefaultCellStyle.BackColor = Color.LightGreen
                            Else
                                DG.Rows(j).DefaultCellStyle.BackColor = Color.Khaki
                            End If

                            DG.Item(0, j).Value = ds.Tables(0).Rows(i).Item(0)
                            DG.Item(1, j).Value = ds.Tables(0).Rows(i).Item(1)
                            DG.Item(2, j).Value = ds.Tables(0).Rows(i).Item(2)
                            DG.Item(3, j).Value = ds.Tables(0).Rows(i).Item(3)
                            DG.Item(4, j).Value = ds.Tables(0).Rows(i).Item(4)
                            DG.Item(5, j).Value = ds.Tables(0).Rows(i).Item(5)
                            DG.Item(6, j).Value = ds.Tables(0).Rows(i).Item(6)
                            DG.Item(7, j).Value = ds.Tables(0).Rows(i).Item(7)
                            DG.Item(8, j).Value = ds.Tables(0).Rows(i).Item(8)
                            DG.Item(9, j).Value = ds.Tables(0).Rows(i).Item(9)
                            DG.Item(10, j).Value = ds.Tables(0).Rows(i).Item(10)
                            DG.Item(11, j).Value = ds.Tables(0).Rows(i).Item(11)
                            DG.Item(12, j).Value = ds.Tables(0).Rows(i).Item(12)
                            DG.Item(13, j).Value = ds.Tables(0).Rows(i).Item(13)
                            DG.Item(14, j).Value = ds.Tables(0).Rows(i).Item(14)
                            DG.Item(15, j).Value = ds.Tables(0).Rows(i).Item(15)
                            DG.Item(16, j).Value = ds.Tables(0).Rows(i).Item(16)
                            j = j + 1
                        End If
                    End If
                Next
            End If
            ' Focus returns to the grid so keyboard navigation works right after a reload.
            DG.Focus()
        Catch ex As Exception
            ' Cn can still be Nothing if the connection constructor itself failed, so it is
            ' checked before Close.
            If Cn IsNot Nothing Then Cn.Close()
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Adds up the given column over every grid row and skips cells that IsNumeric rejects. For
    ''' example, cells 10.5, empty and 4 give 14.5, and an empty grid gives 0.
    ''' </summary>
    Public Function krijo_Shumat_Posht(ByVal kolona_Index As Integer) As Double
        Dim pom As Double = 0
        For i = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Item(kolona_Index, i).Value) Then
                pom = pom + DG.Item(kolona_Index, i).Value
            End If
        Next
        Return pom
    End Function

    ''' <summary>
    ''' Blocks opening a document whose Edit flag (column 16) is 1, in the language returned by
    ''' _gjuha(). Any language other than sq or tr gets the same Macedonian text as mk. Key_Update
    ''' itself does not check this flag.
    ''' </summary>
    Private Sub btn_update_Click(sender As Object, e As EventArgs) Handles btn_update.Click
        ' The check on DG.CurrentRow must come first, because the flag lookup below indexes by the
        ' current row.
        If DG.CurrentRow Is Nothing Then Exit Sub
        If DG.Item(16, DG.CurrentRow.Index).Value = 1 Then
            If _gjuha() = "mk" Then
                MsgBox(" На овој документ веќе некој работи, неможе повеќе корисници на ист документ да работи.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Në këtë dokument ndonjëtjetër shfrytëzues punon për momentin, nuk mund në të njejtin dokument të punojnë më shumë shfrytëzues.", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Birisi zaten bu belge üzerinde çalışıyor, daha fazla kullanıcı aynı belge üzerinde çalışamaz.", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox(" На овој документ веќе некој работи, неможе повеќе корисници на ист документ да работи", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
        Else
            Key_Update()
        End If
    End Sub

    ''' <summary>
    ''' Opens the current row's document for editing, but only for the five type codes the query
    ''' fetches. When rows exist, DG.CurrentRow is expected to be set.
    ''' </summary>
    Public Sub Key_Update()
        If DG.Rows.Count > 0 Then
            If DG.Item(2, DG.CurrentRow.Index).Value = "663001" Or DG.Item(2, DG.CurrentRow.Index).Value = "663201" Or DG.Item(2, DG.CurrentRow.Index).Value = "663010" Or DG.Item(2, DG.CurrentRow.Index).Value = "663020" Or DG.Item(2, DG.CurrentRow.Index).Value = "663130" Then
                ' Firma_Ist_Knig = 1 chooses the matex_PLT_Knig_par dialog, and any other value
                ' chooses MatEX_PLT_Par. Both dialogs get the same four parameters.
                If My.Settings.Firma_Ist_Knig = 1 Then
                    Dim MatEx_PLTFormKnig As New matex_PLT_Knig_par
                    MatEx_PLTFormKnig.Par_llojforme = "Update"
                    ' The FID in column 15, together with the number (3) and type (2), identifies
                    ' the grouped document row, matching the GROUP BY in the query.
                    MatEx_PLTFormKnig.Par_OldFID = DG.Item(15, DG.CurrentRow.Index).Value
                    MatEx_PLTFormKnig.Par_BrDOk = DG.Item(3, DG.CurrentRow.Index).Value
                    MatEx_PLTFormKnig.Par_TipDok = DG.Item(2, DG.CurrentRow.Index).Value
                    ' ShowDialog is modal, so refreshGrid runs only after the dialog closes and
                    ' then picks up any saved changes.
                    MatEx_PLTFormKnig.ShowDialog()
                    refreshGrid()
                Else
                    Dim MatEx_PLTForm As New MatEX_PLT_Par

                    MatEx_PLTForm.Par_llojforme = "Update"
                    MatEx_PLTForm.Par_OldFID = DG.Item(15, DG.CurrentRow.Index).Value
                    MatEx_PLTForm.Par_BrDOk = DG.Item(3, DG.CurrentRow.Index).Value
                    MatEx_PLTForm.Par_TipDok = DG.Item(2, DG.CurrentRow.Index).Value
                    MatEx_PLTForm.ShowDialog()
                    refreshGrid()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletion goes straight to Key_Delete. This handler runs no Edit-flag check of its own,
    ''' unlike the update button.
    ''' </summary>
    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        Key_Delete()
    End Sub

End Class
