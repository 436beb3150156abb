' Writes the lines of a production document from the form's grids to the database. Incizo_BTN_F9
' walks the product grid DG row by row. For each product it writes one stock line through
' Insert_Incizo_Stavki, calls mbush_DG3 to load that product's components into DG3, and then
' writes one outgoing line per component through Insert_Incizo_Stavki_OUT. On Update the
' document's earlier lines are first removed by Stavki_FID and txt_Br_Kalk, then written again the
' same way. Option Compare Text makes the string matches on llojforme and TipDok case-insensitive,
' so "insert" selects the same branch as "Insert".
Option Compare Text
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports System.Math
Partial Public Class MatEX__Proizvod_Presm_Stavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Outcome flag of the most recent save, shared with the callers of Incizo_BTN_F9. It is
    ''' cleared at the start of each save and set only inside the catch blocks, so after a call it
    ''' shows whether that save stopped on an exception.
    ''' </summary>
    Private snimanje_Greska As Boolean

    ''' <summary>
    ''' Saves the grid lines of the current document: one stock line per product row in DG and one
    ''' outgoing line per component of that product. A line that cannot be written ends the save
    ''' after its message and sets snimanje_Greska, so the callers keep the form open.
    ''' </summary>
    Sub Incizo_BTN_F9()
        snimanje_Greska = False
        ' One id is taken per save and passed to every stock and outgoing line written below, in
        ' both Insert and Update, so all lines of this save carry the same value. On Update the
        ' old lines are deleted by Stavki_FID, not by this new id.
        NewFID = Krijo_FID()


        Dim save_time As String
        ' The time of day, e.g. "14:05:09", passed as the last argument of every insert.
        save_time = Format(Now, "HH:mm:ss")
        Dim Progress As New frm_progress
        ' The window stays open through the whole outer Select and is closed only after it,
        ' whichever path the save takes.
        Progress.Show()

        ' The bar's range is the DG row count. Each row later reports its own index i, whether it
        ' was written or skipped, so the last report is Count - 1.
        Progress.progress(0, Me.DG.Rows.Count)

        ' llojforme picks between a first save and a rewrite. Any other value writes nothing and
        ' goes straight to closing the progress window.
        Select Case llojforme

            Case Is = "Insert"
                Select Case TipDok
                    Case Is = "633001"
                        ' Both branches write the same kinds of lines and differ only in two
                        ' stock-line arguments. Here column 8 and column 8 raised by the column 10
                        ' percentage are passed; the other branch passes column 9 and the plain
                        ' column 8.
                        If My.Settings.Firma_EdbMK = 0 Then

                            If Me.DG.Rows.Count > 0 Then
                                For i = 0 To Me.DG.Rows.Count - 1
                                    ' A row is written only when its quantity cell (column 4) is
                                    ' numeric. Rows with a blank or text quantity are skipped
                                    ' without any message.
                                    If IsNumeric(Me.DG.Item(4, i).Value) Then
                                        ' VB's loose comparison with Nothing also treats an empty
                                        ' string as equal, so a row with an empty product cell is
                                        ' skipped as well.
                                        If Me.DG.Item(1, i).Value = Nothing Then
                                        Else
                                            ' A failure anywhere in this row shows the exception
                                            ' and ends the save: no later line is written, and the
                                            ' lines written before it stay.
                                            Try
                                                ' Gross values multiply a net cell by (rate / 100 +
                                                ' 1), with the rate taken from column 10. For
                                                ' example, a column 5 price of 100 with rate 18
                                                ' gives 100 * 1.18 = 118. Column 6 is multiplied by
                                                ' the column 4 quantity, so 2.5 per unit over 4
                                                ' units gives 10.
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Br_Kalk.Value, TipDok, txt_PR1_konto.Text, "П : " & txt_Br_Kalk.Text, 0, 0, 0, cmb_Data.Value, Me.DG.Item(0, i).Value, Me.DG.Item(1, i).Value, Me.DG.Item(3, i).Value, Me.DG.Item(4, i).Value, Me.DG.Item(5, i).Value, CDbl(Me.DG.Item(5, i).Value * ((Me.DG.Item(10, i).Value / 100) + 1)), 0, 0, Me.DG.Item(5, i).Value, (Me.DG.Item(6, i).Value * Me.DG.Item(4, i).Value), Me.DG.Item(7, i).Value, CDbl(Me.DG.Item(7, i).Value * ((Me.DG.Item(10, i).Value / 100) + 1)), Me.DG.Item(8, i).Value, CDbl(Me.DG.Item(8, i).Value * ((Me.DG.Item(10, i).Value / 100) + 1)), 0, 0, Me.DG.Item(10, i).Value, Me.DG.Item(11, i).Value, Me.DG.Item(12, i).Value, Me.DG.Item(13, i).Value, Me.DG.Item(14, i).Value, Me.DG.Item(15, i).Value, Me.DG.Item(16, i).Value, Me.DG.Item(17, i).Value, Me.DG.Item(18, i).Value, 0, NewFID, "V", My.Settings.App_user_id, Now, save_time)

                                                ' DG3 is reloaded for this row's product code. The
                                                ' loop below reads whatever this call has just put
                                                ' into DG3, so the call must come before it.
                                                mbush_DG3(DG.Item(1, i).Value)
                                                For i2 = 0 To Me.DG3.Rows.Count - 1
                                                    ' A component's quantity is the product quantity (DG
                                                    ' column 4) times its own column 2. For example, 5
                                                    ' products using 2 units each gives 10. The value is
                                                    ' that quantity times the column 3 price, 10 * 3 =
                                                    ' 30, and the gross value applies the column 8 rate,
                                                    ' 30 * 1.18 = 35.4. The line number passed is i2 +
                                                    ' 1, so components are numbered from 1 within each
                                                    ' product.
                                                    If IsNumeric(DG3.Item(2, i2).Value) Then
                                                        'Materiali
                                                        Insert_Incizo_Stavki_OUT(DG3.Item(6, i2).Value, txt_PR1_konto.Text, "633001", cmb_Data.Value, 0, cmb_Data.Value, txt_Br_Kalk.Value, "П. : " & txt_Br_Kalk.Value, 0, i2 + 1, DG3.Item(0, i2).Value, DG3.Item(1, i2).Value, DG3.Item(7, i2).Value, (DG.Item(4, i).Value * DG3.Item(2, i2).Value), DG3.Item(3, i2).Value, CDbl(DG3.Item(3, i2).Value * ((DG3.Item(8, i2).Value / 100) + 1)), 0, 0, DG3.Item(3, i2).Value, CDbl(DG3.Item(3, i2).Value * ((DG3.Item(8, i2).Value / 100) + 1)), (DG.Item(4, i).Value * DG3.Item(2, i2).Value * DG3.Item(3, i2).Value), (DG.Item(4, i).Value * DG3.Item(2, i2).Value * DG3.Item(3, i2).Value * ((DG3.Item(8, i2).Value / 100) + 1)), 0, 0, DG3.Item(8, i2).Value, NewFID, My.Settings.App_user_id, Now, save_time)

                                                    End If
                                                Next

                                            Catch ex As Exception
                                                ' ex.ToString shows the exception type, message and
                                                ' stack trace to the user.
                                                MsgBox(ex.ToString)
                                                snimanje_Greska = True
                                                ' Leaves the document's Select; the progress
                                                ' window is closed at the end.
                                                Exit Select
                                            End Try
                                        End If
                                    End If
                                    ' Reported after each row, including skipped ones, so the bar
                                    ' advances evenly over the whole grid.
                                    Progress.progress(i, Me.DG.Rows.Count)
                                Next
                            End If
                            'rasti se bleni me vler
                        Else

                            ' Same loop as the branch above. Only the two stock-line arguments
                            ' noted there differ.
                            If Me.DG.Rows.Count > 0 Then

                                For i = 0 To Me.DG.Rows.Count - 1
                                    If IsNumeric(Me.DG.Item(4, i).Value) Then
                                        If Me.DG.Item(1, i).Value = Nothing Then
                                        Else
                                            Try

                                                ' Column 9 goes where the other branch passes column
                                                ' 8, and column 8 goes in unchanged where the other
                                                ' branch passes its value grossed up by the column
                                                ' 10 rate. All other arguments match.
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Br_Kalk.Value, TipDok, txt_PR1_konto.Text, "П : " & txt_Br_Kalk.Text, 0, 0, 0, cmb_Data.Value, Me.DG.Item(0, i).Value, Me.DG.Item(1, i).Value, Me.DG.Item(3, i).Value, Me.DG.Item(4, i).Value, Me.DG.Item(5, i).Value, CDbl(Me.DG.Item(5, i).Value * ((Me.DG.Item(10, i).Value / 100) + 1)), 0, 0, Me.DG.Item(5, i).Value, (Me.DG.Item(6, i).Value * Me.DG.Item(4, i).Value), Me.DG.Item(7, i).Value, CDbl(Me.DG.Item(7, i).Value * ((Me.DG.Item(10, i).Value / 100) + 1)), Me.DG.Item(9, i).Value, Me.DG.Item(8, i).Value, 0, 0, (Me.DG.Item(10, i).Value), Me.DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, Me.DG.Item(14, i).Value, Me.DG.Item(15, i).Value, Me.DG.Item(16, i).Value, Me.DG.Item(17, i).Value, Me.DG.Item(18, i).Value, 0, NewFID, "V", My.Settings.App_user_id, Now, save_time)
                                                mbush_DG3(DG.Item(1, i).Value)


                                                For i2 = 0 To Me.DG3.Rows.Count - 1
                                                    If IsNumeric(DG3.Item(2, i2).Value) Then
                                                        ' The component line is built exactly as in the
                                                        ' other branch, with the quantity, value and gross
                                                        ' value from DG column 4 and DG3 columns 2, 3 and 8.
                                                        Insert_Incizo_Stavki_OUT(DG3.Item(6, i2).Value, txt_PR1_konto.Text, "633001", cmb_Data.Value, 0, cmb_Data.Value, txt_Br_Kalk.Value, "П. : " & txt_Br_Kalk.Value, 0, i2 + 1, DG3.Item(0, i2).Value, DG3.Item(1, i2).Value, DG3.Item(7, i2).Value, (DG.Item(4, i).Value * DG3.Item(2, i2).Value), DG3.Item(3, i2).Value, CDbl(DG3.Item(3, i2).Value * ((DG3.Item(8, i2).Value / 100) + 1)), 0, 0, DG3.Item(3, i2).Value, CDbl(DG3.Item(3, i2).Value * ((DG3.Item(8, i2).Value / 100) + 1)), (DG.Item(4, i).Value * DG3.Item(2, i2).Value * DG3.Item(3, i2).Value), (DG.Item(4, i).Value * DG3.Item(2, i2).Value * DG3.Item(3, i2).Value * ((DG3.Item(8, i2).Value / 100) + 1)), 0, 0, DG3.Item(8, i2).Value, NewFID, My.Settings.App_user_id, Now, save_time)

                                                    End If
                                                Next
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                snimanje_Greska = True
                                                Exit Select
                                            End Try
                                        End If
                                    End If
                                    Progress.progress(i, Me.DG.Rows.Count)
                                Next
                            End If
                        End If

                    Case Is = "002005"

                End Select
                'update
            Case Is = "Update"
                ' Update rewrites the document: the old stock and outgoing lines are deleted, and
                ' the current grid is then written as on Insert.
                Select Case TipDok
                    Case Is = "633001"

                        If My.Settings.Firma_EdbMK = 0 Then

                            ' The old lines are deleted only when DG has rows, so saving an empty
                            ' grid on Update leaves the previous lines in place.
                            If Me.DG.Rows.Count > 0 Then


                                'materiali
                                Delete_MatStavki_Old(Stavki_FID, txt_Br_Kalk.Value)
                                'komponentet
                                Delete_MatStavki_OUT_Old(Stavki_FID, txt_Br_Kalk.Value)

                                ' The deletes run once, before this loop and outside the Try. If a
                                ' row fails part-way, the old lines are already gone and only the
                                ' rows before the failing one have been written again.
                                For i = 0 To Me.DG.Rows.Count - 1
                                    If IsNumeric(Me.DG.Item(4, i).Value) Then
                                        If Me.DG.Item(1, i).Value = Nothing Then
                                        Else
                                            Try

                                                ' Same arguments as the Insert branch for this
                                                ' setting: column 8 and its value grossed up by the
                                                ' column 10 rate.
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Br_Kalk.Value, TipDok, txt_PR1_konto.Text, "П : " & txt_Br_Kalk.Text, 0, 0, 0, cmb_Data.Value, Me.DG.Item(0, i).Value, Me.DG.Item(1, i).Value, Me.DG.Item(3, i).Value, Me.DG.Item(4, i).Value, Me.DG.Item(5, i).Value, CDbl(Me.DG.Item(5, i).Value * ((Me.DG.Item(10, i).Value / 100) + 1)), 0, 0, Me.DG.Item(5, i).Value, (Me.DG.Item(6, i).Value * Me.DG.Item(4, i).Value), Me.DG.Item(7, i).Value, CDbl(Me.DG.Item(7, i).Value * ((Me.DG.Item(10, i).Value / 100) + 1)), Me.DG.Item(8, i).Value, CDbl(Me.DG.Item(8, i).Value * ((Me.DG.Item(10, i).Value / 100) + 1)), 0, 0, (Me.DG.Item(10, i).Value), Me.DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, Me.DG.Item(14, i).Value, Me.DG.Item(15, i).Value, Me.DG.Item(16, i).Value, Me.DG.Item(17, i).Value, Me.DG.Item(18, i).Value, 0, NewFID, "V", My.Settings.App_user_id, Now, save_time)
                                                mbush_DG3(Me.DG.Item(1, i).Value)

                                                For i2 = 0 To Me.DG3.Rows.Count - 1
                                                    If IsNumeric(DG3.Item(2, i2).Value) Then
                                                        'Materiali
                                                        Insert_Incizo_Stavki_OUT(DG3.Item(6, i2).Value, txt_PR1_konto.Text, "633001", cmb_Data.Value, 0, cmb_Data.Value, txt_Br_Kalk.Value, "П. : " & txt_Br_Kalk.Value, 0, i2 + 1, DG3.Item(0, i2).Value, DG3.Item(1, i2).Value, DG3.Item(7, i2).Value, (Me.DG.Item(4, i).Value * DG3.Item(2, i2).Value), DG3.Item(3, i2).Value, CDbl(DG3.Item(3, i2).Value * ((DG3.Item(8, i2).Value / 100) + 1)), 0, 0, DG3.Item(3, i2).Value, CDbl(DG3.Item(3, i2).Value * ((DG3.Item(8, i2).Value / 100) + 1)), (Me.DG.Item(4, i).Value * DG3.Item(2, i2).Value * DG3.Item(3, i2).Value), (Me.DG.Item(4, i).Value * DG3.Item(2, i2).Value * DG3.Item(3, i2).Value * ((DG3.Item(8, i2).Value / 100) + 1)), 0, 0, DG3.Item(8, i2).Value, NewFID, My.Settings.App_user_id, Now, save_time)

                                                    End If
                                                Next

                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                snimanje_Greska = True
                                                Exit Select
                                            End Try
                                        End If
                                    End If
                                    Progress.progress(i, Me.DG.Rows.Count)
                                Next

                            End If
                            'rasti se bleni me vler
                        Else
                            ' Same delete-then-rewrite as above, but with the column 9 and plain
                            ' column 8 arguments of the other setting.
                            If Me.DG.Rows.Count > 0 Then


                                Delete_MatStavki_Old(Stavki_FID, txt_Br_Kalk.Value)
                                Delete_MatStavki_OUT_Old(Stavki_FID, txt_Br_Kalk.Value)
                                For i = 0 To Me.DG.Rows.Count - 1
                                    ' The explicit = True gives the same result as the bare
                                    ' IsNumeric test used in the other branches.
                                    If IsNumeric(Me.DG.Item(4, i).Value) = True Then

                                        If Me.DG.Item(1, i).Value = Nothing Then
                                        Else
                                            Try

                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Br_Kalk.Value, TipDok, txt_PR1_konto.Text, "П : " & txt_Br_Kalk.Text, 0, 0, 0, cmb_Data.Value, Me.DG.Item(0, i).Value, Me.DG.Item(1, i).Value, Me.DG.Item(3, i).Value, Me.DG.Item(4, i).Value, Me.DG.Item(5, i).Value, CDbl(Me.DG.Item(5, i).Value * ((Me.DG.Item(10, i).Value / 100) + 1)), 0, 0, Me.DG.Item(5, i).Value, (Me.DG.Item(6, i).Value * Me.DG.Item(4, i).Value), Me.DG.Item(7, i).Value, CDbl(Me.DG.Item(7, i).Value * ((Me.DG.Item(10, i).Value / 100) + 1)), Me.DG.Item(9, i).Value, Me.DG.Item(8, i).Value, 0, 0, (Me.DG.Item(10, i).Value), Me.DG.Item(11, i).Value, DG.Item(12, i).Value, DG.Item(13, i).Value, Me.DG.Item(14, i).Value, Me.DG.Item(15, i).Value, Me.DG.Item(16, i).Value, Me.DG.Item(17, i).Value, Me.DG.Item(18, i).Value, 0, NewFID, "V", My.Settings.App_user_id, Now, save_time)
                                                mbush_DG3(Me.DG.Item(1, i).Value)


                                                ' Only this branch checks that DG3 has rows and
                                                ' yields with DoEvents before writing components.
                                                ' With no rows, the For loop below would run zero
                                                ' times anyway.
                                                If Me.DG3.RowCount > 0 Then
                                                    ' Lets the form and the progress window handle
                                                    ' pending messages, such as repaints, after DG3 has
                                                    ' been refilled.
                                                    System.Windows.Forms.Application.DoEvents()
                                                    For i2 = 0 To Me.DG3.Rows.Count - 1
                                                        If IsNumeric(DG3.Item(2, i2).Value) = True Then
                                                            ' Funkcionet_Perbashketa.NotNull gets 0 as its
                                                            ' fallback for column 1, for the column 8 rate and
                                                            ' for each factor of the value. With a rate of 0 the
                                                            ' factor is 0 / 100 + 1 = 1, so the gross value
                                                            ' equals the net value. The unit-price arguments
                                                            ' still read column 3 directly.
                                                            Insert_Incizo_Stavki_OUT(DG3.Item(6, i2).Value, txt_PR1_konto.Text, "633001", cmb_Data.Value, 0, cmb_Data.Value, txt_Br_Kalk.Value, "П. : " & txt_Br_Kalk.Value, 0, i2 + 1, DG3.Item(0, i2).Value, Funkcionet_Perbashketa.NotNull(DG3.Item(1, i2).Value, 0), DG3.Item(7, i2).Value, (DG.Item(4, i).Value * DG3.Item(2, i2).Value), DG3.Item(3, i2).Value, CDbl(DG3.Item(3, i2).Value * ((Funkcionet_Perbashketa.NotNull(DG3.Item(8, i2).Value, 0) / 100) + 1)), 0, 0, DG3.Item(3, i2).Value, CDbl(DG3.Item(3, i2).Value * ((Funkcionet_Perbashketa.NotNull(DG3.Item(8, i2).Value, 0) / 100) + 1)), Funkcionet_Perbashketa.NotNull(DG.Item(4, i).Value, 0) * Funkcionet_Perbashketa.NotNull(DG3.Item(2, i2).Value, 0) * Funkcionet_Perbashketa.NotNull(DG3.Item(3, i2).Value, 0), Funkcionet_Perbashketa.NotNull(DG.Item(4, i).Value, 0) * Funkcionet_Perbashketa.NotNull(DG3.Item(2, i2).Value, 0) * Funkcionet_Perbashketa.NotNull(DG3.Item(3, i2).Value, 0) * ((Funkcionet_Perbashketa.NotNull(DG3.Item(8, i2).Value, 0) / 100) + 1), 0, 0, DG3.Item(8, i2).Value, NewFID, My.Settings.App_user_id, Now, save_time)

                                                        End If
                                                    Next
                                                End If

                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                snimanje_Greska = True
                                                Exit Select
                                            End Try
                                        End If
                                    End If
                                    ' Progress is reported per row, as on Insert, while the
                                    ' deletes before the loop show no progress.
                                    Progress.progress(i, Me.DG.Rows.Count)
                                Next

                            End If
                        End If


                    Case Is = "002005"

                End Select
        End Select
        ' Reached on every path, including the Exit Select from a failed row, so the window closes
        ' whether the save finished or stopped.
        Progress.Close()
    End Sub

End Class
