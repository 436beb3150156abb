' Writes the rows of grid DG as stored lines of one document through Insert_Incizo_Stavki and, for
' some document types and accounts, a ledger entry through PRG_Incizo_Mat_Knig_ETU. Control runs
' from the mode and type choice, through numbering on insert or removal of old data on update,
' into a per-row loop. Where a branch has a ledger step, the branch ends with it. A progress form
' tracks the loop, while form fields such as txt_Br_Kalk, NewFID, V_Vkupno and the Par_ values are
' the shared state every branch reads. Option Compare Text makes the string matches here ignore
' case, so a mode of "insert" picks the same branch as "Insert".
Option Compare Text

Imports Telerik.WinControls.UI
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports DunaComputers.Fiscal.Razvigorec

Partial Public Class MatEX_PLT_Stavki
    Inherits Form

    ''' <summary>
    ''' Saves the grid rows as lines of the current document. Par_llojforme picks insert or update
    ''' and Par_TipDok picks the document type. Each pair has its own branch with its own sign and
    ''' ledger rules, so a change to one branch does not carry over to the others. New lines and
    ''' ledger entries are filed under NewFID. Removal of old lines and ledger entries goes by
    ''' Stavki_FID.
    ''' </summary>
    Public Sub Incizo_BTN_F9()
        ' V_Datumi is never reassigned. Each Insert_Incizo_Stavki call in every branch therefore
        ' receives it as an empty string in second position, whatever the grid or header holds.
        Dim V_Datumi As String = ""
        ' V_Komentar_Stavka is also fixed at an empty string and goes third to each line call, so
        ' no per-row comment text reaches the stored lines from this method.
        Dim V_Komentar_Stavka As String = ""
        ' mylinija holds 0 for the whole save and is passed unchanged to every line. It is not
        ' advanced per row, so ten saved rows all carry 0 in that argument.
        Dim mylinija As Byte = 0
        ' The form is closed at the very end, also when a failing row ends the save or something
        ' outside the per-row Try blocks throws.
        Dim f As New frm_progress
        ' Show returns at once rather than waiting like ShowDialog, so the save carries on while
        ' the form stays on screen.
        f.Show()
        ' This Try has a Finally and no Catch. An exception outside the per-row handlers, such as
        ' one from numbering, Substring or a delete call, still reaches the caller after the form
        ' is closed.
        Try
        ' The total given here is the full row count, skipped rows included, so the bar measures
        ' rows looked at, not rows saved. With an empty grid the call gets 0 and 0, and no loop
        ' call follows.
        f.progress(0, DG.Rows.Count)

        ' This is read once so every line of this save carries the same time string, in 24-hour
        ' form such as 14:05:09. The Now() passed for each row is read again per line, so it can
        ' differ between lines.
        Dim V_hh_mm_ss As String = Format(Now(), "HH:mm:ss")
        ' Only "Insert" and "Update" save anything. Any other mode, or a Par_TipDok outside the
        ' five handled types, just shows and closes the progress form.
        Select Case Par_llojforme
            ' Every insert branch asks for a new document number before writing anything.
            ' txt_Br_Kalk therefore shows the new number even when the grid is empty or a row
            ' fails and the save stops.
            Case "Insert"
                ' There is no Case Else. A type code other than the five listed leaves
                ' txt_Br_Kalk, the stored lines and the ledger untouched, and the method falls
                ' through to Finally.
                Select Case Par_TipDok
                    ' Type 663001 keeps the grid signs on its lines. For 663 or 633 accounts it
                    ' files the ledger entry with the plain invoice number as text, without the
                    ' "PR.: " or "STOR.: " prefix used by other types.
                    Case "663001"
                        ' A new document gets its number before any line is saved, and every line
                        ' carries that number. When Prg_Fin_Nalozi is 0 the number comes from
                        ' Par_Pr1 and Par_Datanal. Otherwise it comes from the account in
                        ' txt_PR1_konto.
                        If My.Settings.Prg_Fin_Nalozi = 0 Then
                            ' The result is written to the control, not to a local. Every later
                            ' call in this save reads the number back through txt_Br_Kalk.Value,
                            ' so the lines and the ledger entry share it.
                            txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_BrojDok_IN(Par_TipDok, Par_Pr1, Par_Datanal)
                        Else
                            ' This path passes the account text instead of Par_Pr1 and
                            ' Par_Datanal, so the number depends on what txt_PR1_konto holds at
                            ' save time. The same switch recurs in the other insert branches.
                            txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_FinDok_BrojDok_IN(Par_TipDok, txt_PR1_konto.Text)
                        End If

                        ' Both Firma_EdbMK branches make the same calls here. A change to one must
                        ' be copied to the other.
                        If My.Settings.Firma_EdbMK = 0 Then
                            ' With an empty grid no lines are written, yet the ledger step below
                            ' still runs. It deletes under Stavki_FID and, for a 663 or 633
                            ' account, writes a new entry from the header totals alone.
                            If DG.Rows.Count > 0 Then
                                ' The first index of DG is the column and kk is the row, so DG(4,
                                ' kk) reads column 4 of the current row. Rows are taken top to
                                ' bottom in grid order.
                                For kk As Integer = 0 To DG.Rows.Count - 1
                                    ' A row is saved only if column 4 holds a number and column 1
                                    ' is set. VB compares Nothing as an empty string, so a blank
                                    ' column 1 also skips the row. Skipped rows raise no message.
                                    If IsNumeric(DG(4, kk).Value) Then
                                        ' Both tests must pass. IsNumeric accepts numeric values
                                        ' and also text that parses as a number, so a column 4
                                        ' cell holding 3 or the text "3" passes, while "abc" or an
                                        ' empty cell does not.
                                        If DG(1, kk).Value <> Nothing Then
                                            ' The Try covers the whole call, so the NotNull and
                                            ' Kthe_Osnovica_IN calls in the argument list are
                                            ' evaluated inside it. A failure in any of them ends
                                            ' the save with a message, just as a failing insert
                                            ' does.
                                            Try
                                                ' Each saved row becomes one stored line. Column 3
                                                ' is passed twice: once as it is, and once with
                                                ' Nothing replaced by an empty string. Columns 37,
                                                ' 38, 40 and 41 default to 0 when empty. Column 2 is
                                                ' not passed.
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                            Catch ex As Exception
                                                ' A failing row is reported and the save stops
                                                ' there: the rows after it and the ledger entry
                                                ' below are not written. The rows saved before it
                                                ' stay, as nothing here undoes them.
                                                MsgBox(ex.ToString)
                                                ' The method returns normally from here, so a caller
                                                ' cannot tell a stopped save from a finished one.
                                                ' Only the message box shows it.
                                                Exit Sub
                                            End Try
                                        End If
                                    End If
                                    ' Each row reports its own index after it is handled, whether
                                    ' saved or skipped. With 10 rows the reported values run from
                                    ' 0 to 9 against a total of 10.
                                    f.progress(kk, DG.Rows.Count)
                                Next
                            End If
                            ' This runs even for a new document and clears any ledger entry filed
                            ' under Stavki_FID. The new entry is then filed under NewFID, the same
                            ' id the lines carry.
                            PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                            ' Only accounts whose first three characters are 663 or 633 get a
                            ' ledger entry. txt_PR1_konto must hold at least three characters.
                            ' Otherwise Substring throws outside the per-row Try blocks and the
                            ' method stops.
                            Select Case txt_PR1_konto.Text.Substring(0, 3)
                                Case "663", "633"
                                    ' On insert for 663001 there is no zero-total check, so the
                                    ' entry is written even when V_Vkupno is 0. The update branch
                                    ' for the same type skips a zero total.
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(V_Vkupno.Value), 0, "", 0, 0, 0, NewFID, 0)
                            End Select
                        Else
                            ' The non-zero Firma_EdbMK path handles an empty grid the same way as
                            ' the zero path: no lines are written, but the delete and the possible
                            ' new ledger entry below still run.
                            If DG.Rows.Count > 0 Then
                                For kk As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG(4, kk).Value) Then
                                        If DG(1, kk).Value <> Nothing Then
                                            Try
                                                ' Kthe_Osnovica_IN(5) and Kthe_Osnovica_IN(18) take
                                                ' no row index, yet they are evaluated anew for each
                                                ' saved row. Ten saved rows mean twenty calls.
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                            Catch ex As Exception
                                                ' ex.ToString gives the exception type, its message
                                                ' and the stack trace, so the box shows more than
                                                ' the message text alone.
                                                MsgBox(ex.ToString)
                                                Exit Sub
                                            End Try
                                        End If
                                    End If
                                    ' DG.Rows.Count is read again on each call. The loop bound was
                                    ' fixed when the For began, so the two agree only while no row
                                    ' is added or removed during the save.
                                    f.progress(kk, DG.Rows.Count)
                                Next
                            End If
                            ' Removal goes by Stavki_FID only. Nothing here deletes under NewFID,
                            ' so an entry already filed under NewFID stays beside the one written
                            ' below.
                            PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                            ' Substring(0, 3) keeps the first three characters. An account "6330"
                            ' gives "633" and gets an entry, "6011" gives "601" and gets none, and
                            ' "63" throws ArgumentOutOfRangeException.
                            Select Case txt_PR1_konto.Text.Substring(0, 3)
                                Case "663", "633"
                                    ' The date from cmb_Data is passed in both date positions.
                                    ' rumb is applied to txt_Iznos_Faktura_SoDDB and to V_Vkupno
                                    ' before they are passed, and the remaining arguments are
                                    ' fixed zeros and an empty string.
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(V_Vkupno.Value), 0, "", 0, 0, 0, NewFID, 0)
                            End Select
                        End If
                    ' Type 663010 saves lines only. On insert it neither deletes nor writes a
                    ' ledger entry.
                    Case "663010"
                        ' Type 663010 takes its number through the same Prg_Fin_Nalozi switch as
                        ' 663001. Par_TipDok is passed, so the number is requested for 663010
                        ' itself.
                        If My.Settings.Prg_Fin_Nalozi = 0 Then
                            txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_BrojDok_IN(Par_TipDok, Par_Pr1, Par_Datanal)
                        Else
                            txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_FinDok_BrojDok_IN(Par_TipDok, txt_PR1_konto.Text)
                        End If

                        ' Both Firma_EdbMK paths below make identical calls and neither touches
                        ' the ledger, so for this type the setting changes nothing in the result.
                        If My.Settings.Firma_EdbMK = 0 Then
                            ' An empty grid writes nothing for 663010, but the number taken above
                            ' has already been placed in txt_Br_Kalk and stays there.
                            If DG.Rows.Count > 0 Then
                                For kk As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG(4, kk).Value) Then
                                        If DG(1, kk).Value <> Nothing Then
                                            Try
                                                ' Signs stay as entered for 663010. Type 663020
                                                ' passes the same columns with their sign flipped.
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Exit Sub
                                            End Try
                                        End If
                                    End If
                                    f.progress(kk, DG.Rows.Count)
                                Next
                            End If
                        Else
                            If DG.Rows.Count > 0 Then
                                For kk As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG(4, kk).Value) Then
                                        If DG(1, kk).Value <> Nothing Then
                                            Try
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Exit Sub
                                            End Try
                                        End If
                                    End If
                                    f.progress(kk, DG.Rows.Count)
                                Next
                            End If
                        End If

                    ' Type 663201 uses the same numbering switch with its own code passed, so a
                    ' 663201 document gets a fresh number before any of its lines are written.
                    Case "663201"
                        If My.Settings.Prg_Fin_Nalozi = 0 Then
                            txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_BrojDok_IN(Par_TipDok, Par_Pr1, Par_Datanal)
                        Else
                            txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_FinDok_BrojDok_IN(Par_TipDok, txt_PR1_konto.Text)
                        End If
                        ' Unlike 663001, every step after numbering sits inside this row check,
                        ' the ledger delete and write included.
                        If DG.Rows.Count > 0 Then
                            For kk As Integer = 0 To DG.Rows.Count - 1
                                If IsNumeric(DG(4, kk).Value) Then
                                    If DG(1, kk).Value <> Nothing Then
                                        ' Only column 4 was checked with IsNumeric. Columns 5 to
                                        ' 22 are multiplied unchecked, so text there that does not
                                        ' parse as a number, an empty string among it, throws
                                        ' InvalidCastException. The Catch below reports it and
                                        ' ends the save.
                                        Try
                                            ' Type 663201 stores every amount column from 4 to 22
                                            ' negated except column 15, which passes through
                                            ' unchanged. A row with 3 in column 4 is saved as -3.
                                            ' Columns 0, 1 and 3 and all the trailing arguments
                                            ' keep their sign. The same pattern is repeated for
                                            ' 663020 and in both update branches, so a change to
                                            ' which columns flip must be made in all four places.
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                             DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value * (-1), DG(5, kk).Value * (-1), DG(6, kk).Value * (-1), DG(7, kk).Value * (-1), _
                                             DG(8, kk).Value * (-1), DG(9, kk).Value * (-1), DG(10, kk).Value * (-1), DG(11, kk).Value * (-1), DG(12, kk).Value * (-1), DG(13, kk).Value * (-1), DG(14, kk).Value * (-1), DG(15, kk).Value, DG(16, kk).Value * (-1), DG(17, kk).Value * (-1), _
                                             DG(18, kk).Value * (-1), DG(19, kk).Value * (-1), DG(20, kk).Value * (-1), DG(21, kk).Value * (-1), DG(22, kk).Value * (-1), NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                             txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            Exit Sub
                                        End Try
                                    End If
                                End If
                                f.progress(kk, DG.Rows.Count)
                            Next
                            ' For this type the delete sits inside the row-count check. A 663201
                            ' document with an empty grid keeps any ledger entry under Stavki_FID
                            ' and gets no new one.
                            PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                            ' The prefix test runs only after all rows are written and the old
                            ' entry is deleted. A short account text therefore leaves the lines
                            ' saved and the old entry gone, then throws here before any new entry
                            ' is written.
                            Select Case txt_PR1_konto.Text.Substring(0, 3)
                                Case "663", "633"
                                    ' A zero total writes no ledger entry. The delete just above
                                    ' has already run, so the document is left with none.
                                    If V_Vkupno.Value = 0 Then Exit Select
                                    ' The ledger entry for 663201 mirrors a normal one. The
                                    ' description is "STOR.: " plus the invoice number, so invoice
                                    ' 123 gives "STOR.: 123". Both rumb results are negated, so
                                    ' 250 becomes -250.
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, "STOR.: " & txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value) * (-1), rumb(V_Vkupno.Value) * (-1), 0, "", 0, 0, 0, NewFID, 0)
                            End Select
                        End If

                    ' Type 663020 negates amounts like 663201 but writes no ledger entry, so
                    ' V_Vkupno and the invoice total play no part here.
                    Case "663020"
                        ' Type 663020 still numbers through the same switch, even though it writes
                        ' no ledger entry.
                        If My.Settings.Prg_Fin_Nalozi = 0 Then
                            txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_BrojDok_IN(Par_TipDok, Par_Pr1, Par_Datanal)
                        Else
                            txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_FinDok_BrojDok_IN(Par_TipDok, txt_PR1_konto.Text)
                        End If
                        ' With an empty grid 663020 saves nothing and touches no ledger entry, yet
                        ' keeps the number just placed in txt_Br_Kalk.
                        If DG.Rows.Count > 0 Then
                            For kk As Integer = 0 To DG.Rows.Count - 1
                                If IsNumeric(DG(4, kk).Value) Then
                                    If DG(1, kk).Value <> Nothing Then
                                        ' Worked example: a row with 10 in column 4 and 4 in
                                        ' column 15 is stored with -10 and 4, since column 15 is
                                        ' the one amount column passed as it stands.
                                        Try
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                             DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value * (-1), DG(5, kk).Value * (-1), DG(6, kk).Value * (-1), DG(7, kk).Value * (-1), _
                                             DG(8, kk).Value * (-1), DG(9, kk).Value * (-1), DG(10, kk).Value * (-1), DG(11, kk).Value * (-1), DG(12, kk).Value * (-1), DG(13, kk).Value * (-1), DG(14, kk).Value * (-1), DG(15, kk).Value, DG(16, kk).Value * (-1), DG(17, kk).Value * (-1), _
                                             DG(18, kk).Value * (-1), DG(19, kk).Value * (-1), DG(20, kk).Value * (-1), DG(21, kk).Value * (-1), DG(22, kk).Value * (-1), NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                             txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            Exit Sub
                                        End Try
                                    End If
                                End If
                                f.progress(kk, DG.Rows.Count)
                            Next
                        End If

                    ' Inside this case Par_TipDok is always "663400", so this type always numbers
                    ' from Par_Pr1 and Par_Datanal, whatever Prg_Fin_Nalozi holds.
                    Case "663400"
                        If Par_TipDok = "663400" Then
                            txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_BrojDok_IN(Par_TipDok, Par_Pr1, Par_Datanal)
                        Else
                            If My.Settings.Prg_Fin_Nalozi = 0 Then
                                txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_BrojDok_IN(Par_TipDok, Par_Pr1, Par_Datanal)
                            Else
                                txt_Br_Kalk.Value = Funkcionet_Perbashketa.Krijo_FinDok_BrojDok_IN(Par_TipDok, txt_PR1_konto.Text)
                            End If
                        End If

                        ' Both Firma_EdbMK paths of 663400 match call for call. Each ends in a
                        ' delete and a possible "PR.: " ledger entry.
                        If My.Settings.Firma_EdbMK = 0 Then
                            ' As with 663001 on insert, the delete and ledger step sit outside
                            ' this row check. An empty grid therefore still clears the entry under
                            ' Stavki_FID and may write a new one.
                            If DG.Rows.Count > 0 Then
                                For kk As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG(4, kk).Value) Then
                                        If DG(1, kk).Value <> Nothing Then
                                            Try
                                                ' Amounts keep their grid signs for 663400. It
                                                ' differs from 663001 on insert only in the ledger
                                                ' text prefix and the zero-total check.
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Exit Sub
                                            End Try
                                        End If
                                    End If
                                    f.progress(kk, DG.Rows.Count)
                                Next
                            End If
                            ' The delete comes after the loop. When a row fails and the save
                            ' stops, the entry under Stavki_FID from before is still in place.
                            PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                            ' Accounts starting with 663 and 633 take the same path. Any other
                            ' prefix keeps the delete above but gets no new entry.
                            Select Case txt_PR1_konto.Text.Substring(0, 3)
                                Case "663", "633"
                                    ' A zero total writes no ledger entry. The delete above has
                                    ' already removed the old one.
                                    If V_Vkupno.Value = 0 Then Exit Select
                                    ' "PR.: " is put before the invoice number, so invoice 123 is
                                    ' filed as "PR.: 123". The totals keep their positive sign,
                                    ' unlike the storno entry of 663201.
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, "PR.: " & txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(V_Vkupno.Value), 0, "", 0, 0, 0, NewFID, 0)

                            End Select
                        Else
                            ' The zero and non-zero Firma_EdbMK paths differ in nothing here, the
                            ' delete after the loop included.
                            If DG.Rows.Count > 0 Then
                                For kk As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG(4, kk).Value) Then
                                        If DG(1, kk).Value <> Nothing Then
                                            Try
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Exit Sub
                                            End Try
                                        End If
                                    End If
                                    f.progress(kk, DG.Rows.Count)
                                Next
                            End If
                            PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                            Select Case txt_PR1_konto.Text.Substring(0, 3)
                                Case "663", "633"
                                    ' The test compares the value after conversion, so 0 or 0.00
                                    ' skips the entry while 0.01 writes it. A negative total is
                                    ' still written.
                                    If V_Vkupno.Value = 0 Then Exit Select
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, "PR.: " & txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(V_Vkupno.Value), 0, "", 0, 0, 0, NewFID, 0)

                            End Select
                        End If

                End Select
            ' Update does not renumber: txt_Br_Kalk keeps the number already shown. Every update
            ' branch deletes the old lines before inserting the new ones.
            Case "Update"
                ' Update deletes by Stavki_FID but files the rewritten lines and entry under
                ' NewFID. If the two ids differ, the new lines land under another id than the ones
                ' removed.
                Select Case Par_TipDok
                    Case "663001"
                        'UPDATE!
                        If My.Settings.Firma_EdbMK = 0 Then

                            If DG.Rows.Count > 0 Then
                                ' Old lines and the ledger entry are removed before any new line
                                ' is written, and nothing here restores them. A row that throws in
                                ' the loop below ends the save, so it and the rows after it are
                                ' missing from the document afterwards, and no ledger entry is
                                ' written. With an empty grid nothing is deleted and the stored
                                ' lines stay as they were.
                                Delete_MatStavki_Old(Stavki_FID)
                                ' Here the ledger delete sits inside the row check, unlike the
                                ' 663001 insert path, where it runs even for an empty grid.
                                PRG_Delete_Mat_Knig_ETU(Stavki_FID)

                                For kk As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG(4, kk).Value) Then
                                        If DG(1, kk).Value <> Nothing Then
                                            Try

                                                ' Rows are checked and passed exactly as on insert,
                                                ' with signs kept. The number already in txt_Br_Kalk
                                                ' is used rather than a new one.
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Exit Sub
                                            End Try
                                        End If
                                    End If
                                    f.progress(kk, DG.Rows.Count)
                                Next
                            End If

                            ' This test sits outside the row check, so it runs even for an empty
                            ' grid. In that case nothing was deleted, and a nonzero total for a
                            ' 663 or 633 account adds an entry under NewFID while the one under
                            ' Stavki_FID stays.
                            Select Case txt_PR1_konto.Text.Substring(0, 3)
                                Case "663", "633"
                                    ' A zero total leaves the document without a ledger entry,
                                    ' because the old one was removed above whenever the grid had
                                    ' rows.
                                    If V_Vkupno.Value = 0 Then Exit Select
                                    ' The entry reuses the number shown in txt_Br_Kalk and is
                                    ' filed under NewFID.
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(V_Vkupno.Value), 0, "", 0, 0, 0, NewFID, 0)
                            End Select

                        Else
                            ' The non-zero Firma_EdbMK path repeats the zero path. That includes
                            ' the empty-grid case, where no delete runs but the ledger step below
                            ' can still write.
                            If DG.Rows.Count > 0 Then
                                Delete_MatStavki_Old(Stavki_FID)
                                PRG_Delete_Mat_Knig_ETU(Stavki_FID)

                                For kk As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG(4, kk).Value) Then
                                        If DG(1, kk).Value <> Nothing Then
                                            Try

                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Exit Sub
                                            End Try
                                        End If
                                    End If
                                    f.progress(kk, DG.Rows.Count)
                                Next
                            End If
                            Select Case txt_PR1_konto.Text.Substring(0, 3)
                                Case "663", "633"
                                    If V_Vkupno.Value = 0 Then Exit Select
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(V_Vkupno.Value), 0, "", 0, 0, 0, NewFID, 0)

                            End Select
                        End If

                    ' On update 663010 rewrites lines only. Both Firma_EdbMK paths do the same,
                    ' and an empty grid leaves lines and ledger as they were.
                    Case "663010"

                        If My.Settings.Firma_EdbMK = 0 Then
                            If DG.Rows.Count > 0 Then
                                ' Old lines are cleared before the first new line is written, as
                                ' in every update path that has rows.
                                Delete_MatStavki_Old(Stavki_FID)
                                ' On update, type 663010 removes the ledger entry under Stavki_FID
                                ' and writes no new one. Its insert branch writes none either.
                                PRG_Delete_Mat_Knig_ETU(Stavki_FID)

                                For kk As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG(4, kk).Value) Then
                                        If DG(1, kk).Value <> Nothing Then
                                            Try

                                                ' Signs are kept for 663010 on update, as on insert.
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Exit Sub
                                            End Try
                                        End If
                                    End If
                                    f.progress(kk, DG.Rows.Count)
                                Next
                            End If

                        Else
                            If DG.Rows.Count > 0 Then
                                Delete_MatStavki_Old(Stavki_FID)
                                PRG_Delete_Mat_Knig_ETU(Stavki_FID)

                                For kk As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG(4, kk).Value) Then
                                        If DG(1, kk).Value <> Nothing Then
                                            Try

                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Exit Sub
                                            End Try
                                        End If
                                    End If
                                    f.progress(kk, DG.Rows.Count)
                                Next
                            End If


                        End If

                    ' Types 663201 and 663020 have no Firma_EdbMK split, on insert or on update.
                    Case "663201"
                        ' For 663201 on update, the ledger delete by Stavki_FID runs twice: here
                        ' before the loop and again after it.
                        If DG.Rows.Count > 0 Then
                            Delete_MatStavki_Old(Stavki_FID)
                            PRG_Delete_Mat_Knig_ETU(Stavki_FID)

                            ' The loop is the same as on insert for 663201. Only the deletes
                            ' around it differ.
                            For kk As Integer = 0 To DG.Rows.Count - 1
                                If IsNumeric(DG(4, kk).Value) Then
                                    If DG(1, kk).Value <> Nothing Then
                                        Try

                                            ' The negation is the same as on insert: columns 4 to
                                            ' 22 are flipped and column 15 is kept.
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                              DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value * (-1), DG(5, kk).Value * (-1), DG(6, kk).Value * (-1), DG(7, kk).Value * (-1), _
                                              DG(8, kk).Value * (-1), DG(9, kk).Value * (-1), DG(10, kk).Value * (-1), DG(11, kk).Value * (-1), DG(12, kk).Value * (-1), DG(13, kk).Value * (-1), DG(14, kk).Value * (-1), DG(15, kk).Value, DG(16, kk).Value * (-1), DG(17, kk).Value * (-1), _
                                              DG(18, kk).Value * (-1), DG(19, kk).Value * (-1), DG(20, kk).Value * (-1), DG(21, kk).Value * (-1), DG(22, kk).Value * (-1), NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                              txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)

                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            Exit Sub
                                        End Try
                                    End If
                                End If
                                f.progress(kk, DG.Rows.Count)
                            Next
                            ' This second delete by Stavki_FID runs after the lines are rewritten
                            ' and before the storno entry is written under NewFID.
                            PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                            ' A row that fails exits before this point. Since the first delete has
                            ' already run, the document is then left with neither its old entry
                            ' nor a new one.
                            Select Case txt_PR1_konto.Text.Substring(0, 3)
                                Case "663", "633"
                                    ' The zero test reads V_Vkupno itself, while the stored amount
                                    ' is rumb of it, negated. A total of 250 passes the test and
                                    ' is stored as the negation of rumb(250).
                                    If V_Vkupno.Value = 0 Then Exit Select
                                    ' This uses the same storno form as on insert: the "STOR.: "
                                    ' prefix and negated totals. It is written only for 663 and
                                    ' 633 accounts with a nonzero total.
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, "STOR.: " & txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value) * (-1), rumb(V_Vkupno.Value) * (-1), 0, "", 0, 0, 0, NewFID, 0)
                            End Select
                        End If
                    ' With an empty grid, 663020 on update leaves the stored lines and any ledger
                    ' entry as they were, since both deletes sit inside the row check.
                    Case "663020"
                        If DG.Rows.Count > 0 Then
                            Delete_MatStavki_Old(Stavki_FID)
                            ' On update, type 663020 also removes the ledger entry and writes none
                            ' in its place.
                            PRG_Delete_Mat_Knig_ETU(Stavki_FID)

                            ' Rows are negated as on insert, and the number already in txt_Br_Kalk
                            ' is reused.
                            For kk As Integer = 0 To DG.Rows.Count - 1
                                If IsNumeric(DG(4, kk).Value) Then
                                    If DG(1, kk).Value <> Nothing Then
                                        Try
                                            ' The negation is the same as for 663201, column 15
                                            ' excepted.
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                     DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value * (-1), DG(5, kk).Value * (-1), DG(6, kk).Value * (-1), DG(7, kk).Value * (-1), _
                                     DG(8, kk).Value * (-1), DG(9, kk).Value * (-1), DG(10, kk).Value * (-1), DG(11, kk).Value * (-1), DG(12, kk).Value * (-1), DG(13, kk).Value * (-1), DG(14, kk).Value * (-1), DG(15, kk).Value, DG(16, kk).Value * (-1), DG(17, kk).Value * (-1), _
                                     DG(18, kk).Value * (-1), DG(19, kk).Value * (-1), DG(20, kk).Value * (-1), DG(21, kk).Value * (-1), DG(22, kk).Value * (-1), NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                    txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            Exit Sub
                                        End Try
                                    End If
                                End If
                                f.progress(kk, DG.Rows.Count)
                            Next
                        End If

                    ' 663400 keeps its Firma_EdbMK split on update. Both paths delete inside the
                    ' row check and run the ledger step outside it.
                    Case "663400"
                        If My.Settings.Firma_EdbMK = 0 Then
                            If DG.Rows.Count > 0 Then
                                ' Old lines and the entry under Stavki_FID go before any new line
                                ' is written. A failing row therefore leaves the document with
                                ' fewer lines and no entry.
                                Delete_MatStavki_Old(Stavki_FID)
                                PRG_Delete_Mat_Knig_ETU(Stavki_FID)

                                For kk As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG(4, kk).Value) Then
                                        If DG(1, kk).Value <> Nothing Then
                                            Try

                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Exit Sub
                                            End Try
                                        End If
                                    End If
                                    f.progress(kk, DG.Rows.Count)
                                Next
                            End If

                            ' As for 663001 on update, this runs even with an empty grid, when no
                            ' delete has happened above. A nonzero total then adds an entry under
                            ' NewFID while any entry under Stavki_FID stays.
                            Select Case txt_PR1_konto.Text.Substring(0, 3)
                                Case "663", "633"
                                    If V_Vkupno.Value = 0 Then Exit Select
                                    ' This is written only for 663 and 633 accounts with a nonzero
                                    ' V_Vkupno, with the same "PR.: " prefix and positive totals
                                    ' as on insert.
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, "PR.: " & txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(V_Vkupno.Value), 0, "", 0, 0, 0, NewFID, 0)
                            End Select
                        Else
                            ' The non-zero Firma_EdbMK path repeats the zero path, the "PR.: "
                            ' prefix and the empty-grid behaviour included.
                            If DG.Rows.Count > 0 Then
                                Delete_MatStavki_Old(Stavki_FID)
                                PRG_Delete_Mat_Knig_ETU(Stavki_FID)

                                For kk As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG(4, kk).Value) Then
                                        If DG(1, kk).Value <> Nothing Then
                                            Try

                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, V_Datumi, V_Komentar_Stavka, txt_Br_Kalk.Value, Par_TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, _
                                            DG(0, kk).Value, DG(1, kk).Value, DG(3, kk).Value, DG(4, kk).Value, DG(5, kk).Value, DG(6, kk).Value, DG(7, kk).Value, _
                                            DG(8, kk).Value, DG(9, kk).Value, DG(10, kk).Value, DG(11, kk).Value, DG(12, kk).Value, DG(13, kk).Value, DG(14, kk).Value, DG(15, kk).Value, DG(16, kk).Value, DG(17, kk).Value, _
                                            DG(18, kk).Value, DG(19, kk).Value, DG(20, kk).Value, DG(21, kk).Value, DG(22, kk).Value, NewFID, "V", My.Settings.App_user_id, Now(), mylinija, NotNull(DG(38, kk).Value, 0), _
                                            txt_Rok.Value, V_hh_mm_ss, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG(3, kk).Value, ""), NotNull(DG(37, kk).Value, 0), NotNull(DG(40, kk).Value, 0), NotNull(DG(41, kk).Value, 0), Kupuvac_ID, txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                                Exit Sub
                                            End Try
                                        End If
                                    End If
                                    f.progress(kk, DG.Rows.Count)
                                Next
                            End If

                            ' This ledger step is the same as in the zero path and likewise runs
                            ' outside the row check.
                            Select Case txt_PR1_konto.Text.Substring(0, 3)
                                Case "663", "633"
                                    If V_Vkupno.Value = 0 Then Exit Select
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, "PR.: " & txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(V_Vkupno.Value), 0, "", 0, 0, 0, NewFID, 0)
                            End Select
                        End If

                End Select

        End Select


        Finally
            ' This runs also when a failing row has ended the save or something outside the
            ' per-row Try blocks has thrown.
        f.Close()
        End Try

    End Sub


End Class
