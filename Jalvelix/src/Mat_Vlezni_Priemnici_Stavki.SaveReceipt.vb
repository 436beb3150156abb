' Saves a goods-receipt document from the form as stored lines, a financial document and journal
' entries, all keyed by a fresh FID held in NewFID. Incizo_BTN_F9 branches on llojforme, then
' TipDok, then My.Settings.Firma_EdbMK. Each writing path inserts one line per qualifying grid row
' through Insert_Incizo_Stavki, then calls incizo_Fin_Dok_, one of the two krijo_Nalog methods and
' PrgTemp_KnigStavki, in that order. On update, the old records under BrDokUpdateID and Stavki_FID
' are deleted only after every new line is written, so a failing row leaves the previous document
' in place. Option Compare Text makes the string matches in the Select Case blocks
' case-insensitive.
Option Compare Text

Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FID of the document written by the latest call to Incizo_BTN_F9. It is a class field, so it
    ''' keeps that value after the call returns.
    ''' </summary>
    Dim NewFID As String

#Region "Funkcion Potvrdi Operacija Update/Insert"
    ''' <summary>
    ''' Saves the goods-receipt document shown on the form. Insert writes it under a new FID. Update
    ''' writes the lines under a new FID, then removes the records of the edited document and writes the rest.
    ''' Nothing happens for any other llojforme value.
    ''' </summary>
    Public Sub Incizo_BTN_F9()
        Dim BR_KALK As Integer
        Dim war_Dob_DDV_MK As Byte = 0
        Dim war_Dob_izz_DDV_MK As Byte = 0
        ' A new FID is taken on every call, before any branch is chosen, so each save writes under
        ' an identifier different from Stavki_FID of the document being edited.
        NewFID = Krijo_FID()

        ' The time is formatted once, for example "14:05:09", so every line of one save carries
        ' the same time string next to Now.
        Dim cas$ 'Merr Vlerat per VREME
        cas = Format(Now, "HH:mm:ss")
        ' With Option Compare Text, "insert" or "UPDATE" also match these cases.
        Select Case llojforme
            Case "Insert"
                Select Case TipDok
                    ' Only this document type writes anything. "002005" and any other TipDok fall
                    ' through with no effect.
                    Case "000005"

                        ' Both branches run the same line inserts and financial document. They
                        ' differ only in the journal call: krijo_Nalog_NO_DDVMK here,
                        ' krijo_Nalog_DDVMK in the Else part.
                        If My.Settings.Firma_EdbMK = 0 Then
                            If DG.Rows.Count > 0 Then
                                For RowNum As Integer = 0 To DG.Rows.Count - 1
                                    ' A row is written only when cell 0 is numeric and cell 1
                                    ' holds a value. Because `=` is used rather than `Is`, an
                                    ' empty string in cell 1 also counts as Nothing and skips the
                                    ' row.
                                    If IsNumeric(DG.Rows(RowNum).Cells(0).Value) Then
                                        If DG.Rows(RowNum).Cells(1).Value = Nothing Then Continue For
                                        Try
                                            ' Header fields, the Par_ transport, insurance and
                                            ' other cost values, NewFID, "V", the user id and the
                                            ' time are the same for every row. Only the cells
                                            ' vary. Cells 2, 20 and 22 to 32 are not read. Two
                                            ' arguments are derived: cell 19 and cell 21 are each
                                            ' multiplied by (cell 16 / 100 + 1). For example, 100
                                            ' with 18 in cell 16 gives 100 × 1.18 = 118. CDbl
                                            ' throws on a blank text cell and sends control to the
                                            ' Catch, while cells 37 and 38 default to 0 through
                                            ' NotNull.
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Br_Kalk.Value, TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, txt_Osnovica5.Value, txt_Osnovica18.Value, 0, cmb_Data.Value, DG.Rows(RowNum).Cells(0).Value, DG.Rows(RowNum).Cells(1).Value, DG.Rows(RowNum).Cells(3).Value, CDbl(DG.Rows(RowNum).Cells(4).Value), CDbl(DG.Rows(RowNum).Cells(5).Value), CDbl(DG.Rows(RowNum).Cells(6).Value), CDbl(DG.Rows(RowNum).Cells(7).Value), CDbl(DG.Rows(RowNum).Cells(8).Value), CDbl(DG.Rows(RowNum).Cells(9).Value), CDbl(DG.Rows(RowNum).Cells(10).Value), CDbl(DG.Rows(RowNum).Cells(11).Value), 0, CDbl(DG.Rows(RowNum).Cells(12).Value), CDbl(DG.Rows(RowNum).Cells(13).Value),
                                                           CDbl(DG.Rows(RowNum).Cells(14).Value), CDbl(DG.Rows(RowNum).Cells(15).Value), CDbl(DG.Rows(RowNum).Cells(16).Value), CDbl(DG.Rows(RowNum).Cells(17).Value), CDbl(DG.Rows(RowNum).Cells(18).Value), CDbl(DG.Rows(RowNum).Cells(19).Value), CDbl(DG.Rows(RowNum).Cells(19).Value * ((DG.Rows(RowNum).Cells(16).Value / 100) + 1)), CDbl(DG.Rows(RowNum).Cells(21).Value), CDbl(DG.Rows(RowNum).Cells(21).Value * ((DG.Rows(RowNum).Cells(16).Value / 100) + 1)), 0, 0,
                                                           Par_TransportBrdok, Par_TransportKonto, Par_TransportIznos, Par_TransportIznos_DDV5, Par_TransportIznos_DDV18,
                                                           Par_OsigBrdok, Par_OsigKonto, Par_OsigIznos, Par_OsigIznos_DDV5, Par_OsigIznos_DDV18, Par_DrugoBrDok, Par_DrugoKonto, Par_DrugoIznos, Par_DrugoIznos_DDV5, Par_DrugoIznos_DDV18, 0, NewFID, "V"c, My.Settings.App_user_id, Now, cas,
                                                           CDbl(DG.Rows(RowNum).Cells(33).Value), CDbl(DG.Rows(RowNum).Cells(34).Value), CDbl(DG.Rows(RowNum).Cells(35).Value), CDbl(DG.Rows(RowNum).Cells(36).Value), NotNull(DG.Rows(RowNum).Cells(37).Value, 0), NotNull(DG.Rows(RowNum).Cells(38).Value, 0), Par_Analitika)
                                        Catch ex As Exception
                                            ' A failing row is reported, the lines already
                                            ' written under NewFID are removed, and no financial
                                            ' document or journal is created.
                                            MsgBox(ex.ToString())
                                            Delete_MatStavki_Old(NewFID)
                                            Exit Sub
                                        End Try

                                    End If
                                Next

                            End If


                            ' Runs after the loop whether or not any row was written, so a grid
                            ' with no qualifying rows still gets a financial document, journal and
                            ' KnigStavki entry under NewFID.
                            incizo_Fin_Dok_(txt_Dob_Konto.Text, txt_Br_Kalk.Value, "V", NewFID, "1", Par_DobDDVMK)
                            ' The journal is created after the financial document.
                            ' PrgTemp_KnigStavki follows last, and all three are keyed by NewFID.
                            krijo_Nalog_NO_DDVMK(NewFID)
                            PrgTemp_KnigStavki(NewFID)
                        Else
                            If DG.Rows.Count > 0 Then
                                For RowNum As Integer = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Rows(RowNum).Cells(0).Value) Then
                                        ' Same row filter as in the branch above.
                                        If DG.Rows(RowNum).Cells(1).Value = Nothing Then Continue For
                                        Try
                                            ' Same argument list as in the branch above, including
                                            ' the gross values derived from cells 19 and 21 with
                                            ' cell 16 as the percentage.
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Br_Kalk.Value, TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, txt_Osnovica5.Value, txt_Osnovica18.Value, 0, cmb_Data.Value, DG.Rows(RowNum).Cells(0).Value, DG.Rows(RowNum).Cells(1).Value, DG.Rows(RowNum).Cells(3).Value, CDbl(DG.Rows(RowNum).Cells(4).Value), CDbl(DG.Rows(RowNum).Cells(5).Value), CDbl(DG.Rows(RowNum).Cells(6).Value), CDbl(DG.Rows(RowNum).Cells(7).Value), CDbl(DG.Rows(RowNum).Cells(8).Value), CDbl(DG.Rows(RowNum).Cells(9).Value), CDbl(DG.Rows(RowNum).Cells(10).Value), CDbl(DG.Rows(RowNum).Cells(11).Value), 0, CDbl(DG.Rows(RowNum).Cells(12).Value), CDbl(DG.Rows(RowNum).Cells(13).Value),
                                                           CDbl(DG.Rows(RowNum).Cells(14).Value), CDbl(DG.Rows(RowNum).Cells(15).Value), CDbl(DG.Rows(RowNum).Cells(16).Value), CDbl(DG.Rows(RowNum).Cells(17).Value), CDbl(DG.Rows(RowNum).Cells(18).Value), CDbl(DG.Rows(RowNum).Cells(19).Value), CDbl(DG.Rows(RowNum).Cells(19).Value * ((DG.Rows(RowNum).Cells(16).Value / 100) + 1)), CDbl(DG.Rows(RowNum).Cells(21).Value), CDbl(DG.Rows(RowNum).Cells(21).Value * ((DG.Rows(RowNum).Cells(16).Value / 100) + 1)), 0, 0,
                                                           Par_TransportBrdok, Par_TransportKonto, Par_TransportIznos, Par_TransportIznos_DDV5, Par_TransportIznos_DDV18,
                                                           Par_OsigBrdok, Par_OsigKonto, Par_OsigIznos, Par_OsigIznos_DDV5, Par_OsigIznos_DDV18, Par_DrugoBrDok, Par_DrugoKonto, Par_DrugoIznos, Par_DrugoIznos_DDV5, Par_DrugoIznos_DDV18, 0, NewFID, "V"c, My.Settings.App_user_id, Now, cas,
                                                           CDbl(DG.Rows(RowNum).Cells(33).Value), CDbl(DG.Rows(RowNum).Cells(34).Value), CDbl(DG.Rows(RowNum).Cells(35).Value), CDbl(DG.Rows(RowNum).Cells(36).Value), NotNull(DG.Rows(RowNum).Cells(37).Value, 0), NotNull(DG.Rows(RowNum).Cells(38).Value, 0), Par_Analitika
                                                          )
                                        Catch ex As Exception
                                            ' On a failing row, lines already written under NewFID
                                            ' are removed and the method returns before the
                                            ' financial document or journal is created.
                                            MsgBox(ex.ToString())
                                            Delete_MatStavki_Old(NewFID)
                                            Exit Sub
                                        End Try

                                    End If
                                Next

                            End If


                            incizo_Fin_Dok_(txt_Dob_Konto.Text, txt_Br_Kalk.Value, "V", NewFID, "1", Par_DobDDVMK)
                            ' This branch creates the journal with krijo_Nalog_DDVMK.
                            ' PrgTemp_KnigStavki then runs last.
                            krijo_Nalog_DDVMK(NewFID)
                            PrgTemp_KnigStavki(NewFID)
                        End If

                    ' No code for this type, so an insert of "002005" saves nothing.
                    Case "002005"

                End Select
            Case "Update"
                ' A zero total turns the update into a plain delete: the old financial document,
                ' journal and lines go, and nothing new is written. The NewFID taken at the start
                ' stays unused.
                If V_Vkupno.Value = 0 Then
                    ' The financial document is found by BrDokUpdateID, while the journal and
                    ' lines below are found by Stavki_FID.
                    Delete_MatFinDok_Old(BrDokUpdateID)
                    Delete_Nagol_Old(Stavki_FID)
                    Delete_MatStavki_Old(Stavki_FID)
                Else
                    Select Case TipDok
                        Case "000005"
                            If My.Settings.Firma_EdbMK = 0 Then
                                If DG.Rows.Count > 0 Then
                                    ' The old records are removed only when the grid has rows, and
                                    ' only after all lines were inserted. The delete by Stavki_FID
                                    ' cannot touch the new lines, because they carry NewFID.
                                    For RowNum As Integer = 0 To DG.Rows.Count - 1
                                        If IsNumeric(DG.Rows(RowNum).Cells(0).Value) Then
                                            ' Rows without a value in cell 1 are skipped, as on
                                            ' insert.
                                            If DG.Rows(RowNum).Cells(1).Value = Nothing Then Continue For
                                            Try
                                                ' Same arguments as on insert, so the edited
                                                ' document is rewritten in full rather than patched
                                                ' row by row.
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Br_Kalk.Value, TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, txt_Osnovica5.Value, txt_Osnovica18.Value, 0, cmb_Data.Value, DG.Rows(RowNum).Cells(0).Value, DG.Rows(RowNum).Cells(1).Value, DG.Rows(RowNum).Cells(3).Value, CDbl(DG.Rows(RowNum).Cells(4).Value), CDbl(DG.Rows(RowNum).Cells(5).Value), CDbl(DG.Rows(RowNum).Cells(6).Value), CDbl(DG.Rows(RowNum).Cells(7).Value), CDbl(DG.Rows(RowNum).Cells(8).Value), CDbl(DG.Rows(RowNum).Cells(9).Value), CDbl(DG.Rows(RowNum).Cells(10).Value), CDbl(DG.Rows(RowNum).Cells(11).Value), 0, CDbl(DG.Rows(RowNum).Cells(12).Value), CDbl(DG.Rows(RowNum).Cells(13).Value),
                                                               CDbl(DG.Rows(RowNum).Cells(14).Value), CDbl(DG.Rows(RowNum).Cells(15).Value), CDbl(DG.Rows(RowNum).Cells(16).Value), CDbl(DG.Rows(RowNum).Cells(17).Value), CDbl(DG.Rows(RowNum).Cells(18).Value), CDbl(DG.Rows(RowNum).Cells(19).Value), CDbl(DG.Rows(RowNum).Cells(19).Value * ((DG.Rows(RowNum).Cells(16).Value / 100) + 1)), CDbl(DG.Rows(RowNum).Cells(21).Value), CDbl(DG.Rows(RowNum).Cells(21).Value * ((DG.Rows(RowNum).Cells(16).Value / 100) + 1)), 0, 0,
                                                               Par_TransportBrdok, Par_TransportKonto, Par_TransportIznos, Par_TransportIznos_DDV5, Par_TransportIznos_DDV18,
                                                               Par_OsigBrdok, Par_OsigKonto, Par_OsigIznos, Par_OsigIznos_DDV5, Par_OsigIznos_DDV18, Par_DrugoBrDok, Par_DrugoKonto, Par_DrugoIznos, Par_DrugoIznos_DDV5, Par_DrugoIznos_DDV18, 0, NewFID, "V"c, My.Settings.App_user_id, Now, cas,
                                                               CDbl(DG.Rows(RowNum).Cells(33).Value), CDbl(DG.Rows(RowNum).Cells(34).Value), CDbl(DG.Rows(RowNum).Cells(35).Value), CDbl(DG.Rows(RowNum).Cells(36).Value), NotNull(DG.Rows(RowNum).Cells(37).Value, 0), NotNull(DG.Rows(RowNum).Cells(38).Value, 0), Par_Analitika
                                                              )
                                            Catch ex As Exception
                                                MsgBox(ex.ToString())
                                                ' The old document is deleted only after this loop,
                                                ' so a failure here removes just the new lines and
                                                ' leaves the previous records intact.
                                                Delete_MatStavki_Old(NewFID)
                                                Exit Sub
                                            End Try

                                        End If
                                    Next
                                    ' Reached only when every qualifying row was inserted. The
                                    ' financial document goes first, then the journal, then the
                                    ' lines.
                                    Delete_MatFinDok_Old(BrDokUpdateID)
                                    Delete_Nagol_Old(Stavki_FID)
                                    Delete_MatStavki_Old(Stavki_FID)

                                End If


                                ' When the grid is empty, the deletes above are skipped, so the
                                ' old records stay and a financial document is still created under
                                ' NewFID. The form number is passed here as the integer 1, while
                                ' the other branches pass "1".
                                incizo_Fin_Dok_(txt_Dob_Konto.Text, txt_Br_Kalk.Value, "V", NewFID, 1, Par_DobDDVMK)
                                krijo_Nalog_NO_DDVMK(NewFID)
                                PrgTemp_KnigStavki(NewFID)
                            Else
                                If DG.Rows.Count > 0 Then
                                    ' Same order as the branch without VAT: insert the lines
                                    ' again, then delete the old financial document, journal
                                    ' entries and lines.
                                    For RowNum As Integer = 0 To DG.Rows.Count - 1
                                        If IsNumeric(DG.Rows(RowNum).Cells(0).Value) Then
                                            ' Same row filter as the other branches.
                                            If DG.Rows(RowNum).Cells(1).Value = Nothing Then Continue For
                                            Try
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Br_Kalk.Value, TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, txt_Osnovica5.Value, txt_Osnovica18.Value, 0, cmb_Data.Value, DG.Rows(RowNum).Cells(0).Value, DG.Rows(RowNum).Cells(1).Value, DG.Rows(RowNum).Cells(3).Value, CDbl(DG.Rows(RowNum).Cells(4).Value), CDbl(DG.Rows(RowNum).Cells(5).Value), CDbl(DG.Rows(RowNum).Cells(6).Value), CDbl(DG.Rows(RowNum).Cells(7).Value), CDbl(DG.Rows(RowNum).Cells(8).Value), CDbl(DG.Rows(RowNum).Cells(9).Value), CDbl(DG.Rows(RowNum).Cells(10).Value), CDbl(DG.Rows(RowNum).Cells(11).Value), 0, CDbl(DG.Rows(RowNum).Cells(12).Value), CDbl(DG.Rows(RowNum).Cells(13).Value),
                                                               CDbl(DG.Rows(RowNum).Cells(14).Value), CDbl(DG.Rows(RowNum).Cells(15).Value), CDbl(DG.Rows(RowNum).Cells(16).Value), CDbl(DG.Rows(RowNum).Cells(17).Value), CDbl(DG.Rows(RowNum).Cells(18).Value), CDbl(DG.Rows(RowNum).Cells(19).Value), CDbl(DG.Rows(RowNum).Cells(19).Value * ((DG.Rows(RowNum).Cells(16).Value / 100) + 1)), CDbl(DG.Rows(RowNum).Cells(21).Value), CDbl(DG.Rows(RowNum).Cells(21).Value * ((DG.Rows(RowNum).Cells(16).Value / 100) + 1)), 0, 0,
                                                               Par_TransportBrdok, Par_TransportKonto, Par_TransportIznos, Par_TransportIznos_DDV5, Par_TransportIznos_DDV18,
                                                               Par_OsigBrdok, Par_OsigKonto, Par_OsigIznos, Par_OsigIznos_DDV5, Par_OsigIznos_DDV18, Par_DrugoBrDok, Par_DrugoKonto, Par_DrugoIznos, Par_DrugoIznos_DDV5, Par_DrugoIznos_DDV18, 0, NewFID, "V"c, My.Settings.App_user_id, Now, cas,
                                                               CDbl(DG.Rows(RowNum).Cells(33).Value), CDbl(DG.Rows(RowNum).Cells(34).Value), CDbl(DG.Rows(RowNum).Cells(35).Value), CDbl(DG.Rows(RowNum).Cells(36).Value), NotNull(DG.Rows(RowNum).Cells(37).Value, 0), NotNull(DG.Rows(RowNum).Cells(38).Value, 0), Par_Analitika
                                                              )
                                            Catch ex As Exception
                                                MsgBox(ex.ToString())
                                                ' As in the branch above, a failed row removes only
                                                ' the new lines, and the old document is kept.
                                                Delete_MatStavki_Old(NewFID)
                                                Exit Sub
                                            End Try

                                        End If
                                    Next
                                    ' Same delete order as the branch above, by the same two keys.
                                    Delete_MatFinDok_Old(BrDokUpdateID)
                                    Delete_Nagol_Old(Stavki_FID)
                                    Delete_MatStavki_Old(Stavki_FID)

                                End If


                                ' The rebuilt financial document, the journal made by
                                ' krijo_Nalog_DDVMK and the KnigStavki entry all use NewFID, so
                                ' later edits will find this document by the new identifier.
                                incizo_Fin_Dok_(txt_Dob_Konto.Text, txt_Br_Kalk.Value, "V", NewFID, "1", Par_DobDDVMK)
                                krijo_Nalog_DDVMK(NewFID)
                                PrgTemp_KnigStavki(NewFID)
                            End If

                        ' No code for this type, so an update of "002005" with a non-zero total
                        ' leaves the stored records unchanged.
                        Case "002005"

                    End Select
                End If


        End Select
    End Sub
#End Region


End Class
