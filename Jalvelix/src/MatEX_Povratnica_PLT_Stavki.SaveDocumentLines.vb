' Saves the rows of a return-note grid and posts the matching material-ledger and bookkeeping
' records. Each save makes a new identifier. That identifier is shared by every line row inserted,
' by the ledger entry and, for the KNIG program type, by the financial document and order built
' from it. Most quantities and amounts are stored negated, so the return reverses the values typed
' in the grid. An update deletes what was saved under the earlier identifiers and then writes
' everything again under the new one. Option Compare Text makes every string comparison here
' case-insensitive, including the mode names, document type and account prefixes.
Option Compare Text

Partial Public Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Identifier of previously saved lines. Both modes pass it to PRG_Delete_Mat_Knig_ETU, and
    ''' Update also passes it to Delete_MatStavki_Old before reinserting.
    ''' </summary>
    Dim Stavki_FID As String
    ''' <summary>
    ''' Filled by Krijo_FID at the start of each save and passed to every insert below, so all
    ''' records of one save share it.
    ''' </summary>
    Dim NewFID As String

    Public Sub Incizo_BTN_F9()
        Dim Doba As String
        Dim LicnaNabavna_Mkd As String = "" : Dim LicnaNabavna_DEV As String = ""
        Dim Rb, X_Mulj As Byte
        X_Mulj = 0
        Rb = 0
        NewFID = Krijo_FID()
        ' Captured once, so all rows of one save carry the same time text, e.g. 14:05:09, while
        ' the Now argument is read again on each call.
        Doba = Format(Now, "HH:mm:ss")
        ' Lines are written only for Insert or Update with document type 663201. Any other mode or
        ' type falls through to the KNIG block below, which still runs.
        Select Case Par_llojforme

            Case "Insert"
                Select Case Par_TipDok
                    Case "663201"
                        ' The two branches differ only in the sign of cell 14. It is kept as typed
                        ' when Firma_EdbMK is 0 and negated otherwise, e.g. 18 becomes -18.
                        If My.Settings.Firma_EdbMK = 0 Then
                            If DG.Rows.Count > 0 Then
                                For i = 0 To DG.Rows.Count - 1
                                    ' A row is saved only if its first cell is numeric and its
                                    ' second cell is not Nothing. Other rows are passed over
                                    ' without a message.
                                    If IsNumeric(DG.Rows(i).Cells(0).Value) = True Then
                                        If DG.Rows(i).Cells(1).Value = Nothing Then
                                        Else
                                            Try
                                                ' Cells 4 to 6 and 8 to 12 are negated, so a
                                                ' quantity of 5 is stored as -5. Cells 2, 3, 7 and
                                                ' 15 pass unchanged, and X_Mulj is 0 for every row.
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Dob_Konto.Text, Par_TipDok, cmb_Data.Value, txt_Rok.Value, cmb_Data.Value, txt_Br_Kalk.Value, txt_Faktura_BR.Text, 0, DG.Rows(i).Cells(0).Value, DG.Rows(i).Cells(1).Value, DG.Rows(i).Cells(2).Value, DG.Rows(i).Cells(3).Value, DG.Rows(i).Cells(4).Value * -1, DG.Rows(i).Cells(5).Value * -1, DG.Rows(i).Cells(6).Value * -1, DG.Rows(i).Cells(7).Value, DG.Rows(i).Cells(8).Value * -1, DG.Rows(i).Cells(9).Value * -1, DG.Rows(i).Cells(10).Value * -1, DG.Rows(i).Cells(11).Value * -1, DG.Rows(i).Cells(12).Value * -1, DG.Rows(i).Cells(14).Value * 1, X_Mulj, DG.Rows(i).Cells(15).Value, NewFID, My.Settings.App_user_id, Now, Doba)
                                            Catch ex As Exception
                                                ' A failing row shows the full exception text and
                                                ' the loop goes on with the next row, so a save can
                                                ' end with only some rows written.
                                                MsgBox(ex.ToString)
                                            End Try
                                        End If
                                    End If
                                Next
                            End If
                            ' In Insert mode this runs after the rows are written, clearing any
                            ' ledger entry under the earlier identifier before the new one is
                            ' added.
                            PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                            ' Substring(0, 3) throws when the account text has fewer than three
                            ' characters. With a prefix other than 663 or 633, no ledger entry is
                            ' written.
                            If (txt_PR1_konto.Text.Substring(0, 3) = "663" Or txt_PR1_konto.Text.Substring(0, 3) = "633") Then
                                ' The invoice amount and the rounded total from V_Vkupno are both
                                ' negated, e.g. a total of 120 is posted as -120, and the entry is
                                ' tied to NewFID.
                                PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, "Повратница: " & txt_Faktura_BR.Text, cmb_Data.Value, txt_Iznos_Faktura_SoDDB.Value * -1, rumb(V_Vkupno.Value) * -1, 0, "", 0, 0, 0, NewFID, 0)
                            End If
                        Else
                            If DG.Rows.Count > 0 Then
                                For i = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Rows(i).Cells(0).Value) = True Then
                                        If DG.Rows(i).Cells(1).Value = Nothing Then
                                        Else
                                            Try
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Dob_Konto.Text, Par_TipDok, cmb_Data.Value, txt_Rok.Value, cmb_Data.Value, txt_Br_Kalk.Value, txt_Faktura_BR.Text, 0, DG.Rows(i).Cells(0).Value, DG.Rows(i).Cells(1).Value, DG.Rows(i).Cells(2).Value, DG.Rows(i).Cells(3).Value, DG.Rows(i).Cells(4).Value * -1, DG.Rows(i).Cells(5).Value * -1, DG.Rows(i).Cells(6).Value * -1, DG.Rows(i).Cells(7).Value, DG.Rows(i).Cells(8).Value * -1, DG.Rows(i).Cells(9).Value * -1, DG.Rows(i).Cells(10).Value * -1, DG.Rows(i).Cells(11).Value * -1, DG.Rows(i).Cells(12).Value * -1, DG.Rows(i).Cells(14).Value * -1, X_Mulj, DG.Rows(i).Cells(15).Value, NewFID, My.Settings.App_user_id, Now, Doba)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                            End Try
                                        End If
                                    End If
                                Next
                            End If
                            PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                            If (txt_PR1_konto.Text.Substring(0, 3) = "663" Or txt_PR1_konto.Text.Substring(0, 3) = "633") Then
                                PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, "Повратница: " & txt_Faktura_BR.Text, cmb_Data.Value, txt_Iznos_Faktura_SoDDB.Value * -1, rumb(V_Vkupno.Value) * -1, 0, "", 0, 0, 0, NewFID, 0)
                            End If

                        End If


                End Select
            ' Update applies the same per-row rules as Insert, but it deletes the old lines and
            ' ledger entry before writing instead of after.
            Case "Update"
                Select Case Par_TipDok
                    Case "663201"
                        If My.Settings.Firma_EdbMK = 0 Then
                            If DG.Rows.Count > 0 Then
                                ' Old lines and the ledger entry are deleted only when the grid
                                ' has rows. An empty grid leaves them in place, yet the ledger
                                ' insert below and the KNIG block still run.
                                Delete_MatStavki_Old(Stavki_FID)
                                PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                                For i = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Rows(i).Cells(0).Value) = True Then
                                        If DG.Rows(i).Cells(1).Value = Nothing Then
                                        Else
                                            Try
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Dob_Konto.Text, Par_TipDok, cmb_Data.Value, txt_Rok.Value, cmb_Data.Value, txt_Br_Kalk.Value, txt_Faktura_BR.Text, 0, DG.Rows(i).Cells(0).Value, DG.Rows(i).Cells(1).Value, DG.Rows(i).Cells(2).Value, DG.Rows(i).Cells(3).Value, DG.Rows(i).Cells(4).Value * -1, DG.Rows(i).Cells(5).Value * -1, DG.Rows(i).Cells(6).Value * -1, DG.Rows(i).Cells(7).Value, DG.Rows(i).Cells(8).Value * -1, DG.Rows(i).Cells(9).Value * -1, DG.Rows(i).Cells(10).Value * -1, DG.Rows(i).Cells(11).Value * -1, DG.Rows(i).Cells(12).Value * -1, DG.Rows(i).Cells(14).Value * 1, X_Mulj, DG.Rows(i).Cells(15).Value, NewFID, My.Settings.App_user_id, Now, Doba)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                            End Try
                                        End If
                                    End If
                                Next
                            End If
                            If (txt_PR1_konto.Text.Substring(0, 3) = "663" Or txt_PR1_konto.Text.Substring(0, 3) = "633") Then
                                PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, "Повратница: " & txt_Faktura_BR.Text, cmb_Data.Value, txt_Iznos_Faktura_SoDDB.Value * -1, rumb(V_Vkupno.Value) * -1, 0, "", 0, 0, 0, NewFID, 0)
                            End If

                        Else
                            If DG.Rows.Count > 0 Then
                                Delete_MatStavki_Old(Stavki_FID)
                                PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                                For i = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Rows(i).Cells(0).Value) = True Then
                                        If DG.Rows(i).Cells(1).Value = Nothing Then
                                        Else
                                            Try
                                                Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Dob_Konto.Text, Par_TipDok, cmb_Data.Value, txt_Rok.Value, cmb_Data.Value, txt_Br_Kalk.Value, txt_Faktura_BR.Text, 0, DG.Rows(i).Cells(0).Value, DG.Rows(i).Cells(1).Value, DG.Rows(i).Cells(2).Value, DG.Rows(i).Cells(3).Value, DG.Rows(i).Cells(4).Value * -1, DG.Rows(i).Cells(5).Value * -1, DG.Rows(i).Cells(6).Value * -1, DG.Rows(i).Cells(7).Value, DG.Rows(i).Cells(8).Value * -1, DG.Rows(i).Cells(9).Value * -1, DG.Rows(i).Cells(10).Value * -1, DG.Rows(i).Cells(11).Value * -1, DG.Rows(i).Cells(12).Value * -1, DG.Rows(i).Cells(14).Value * -1, X_Mulj, DG.Rows(i).Cells(15).Value, NewFID, My.Settings.App_user_id, Now, Doba)
                                            Catch ex As Exception
                                                MsgBox(ex.ToString)
                                            End Try
                                        End If
                                    End If
                                Next
                            End If
                            If (txt_PR1_konto.Text.Substring(0, 3) = "663" Or txt_PR1_konto.Text.Substring(0, 3) = "633") Then
                                PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, "Повратница: " & txt_Faktura_BR.Text, cmb_Data.Value, txt_Iznos_Faktura_SoDDB.Value * -1, rumb(V_Vkupno.Value) * -1, 0, "", 0, 0, 0, NewFID, 0)
                            End If
                        End If

                End Select

        End Select


        ' For the KNIG program type, the financial side is rebuilt from the records just saved
        ' under NewFID.
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            If Par_llojforme = "Update" Then
                ' On update, the financial document and order of the earlier save are removed by
                ' Par_OldFid before new ones are created.
                Delete_MatFinDok_Fin_Old(Par_OldFid)
                Delete_Nagol_Fin_Old(Par_OldFid)
            End If
            ' The variant is chosen by testing Firma_EdbMK = 1, while the line branches above test
            ' for 0, so a value other than 0 or 1 takes the else branch in both places.
            If My.Settings.Firma_EdbMK = 1 Then
                incizo_Fin_Dok_DDVMK(txt_PR1_konto.Text, "", "", txt_Br_Kalk.Value, "V", NewFID, 1)
            Else
                incizo_Fin_Dok_NO_DDVMK(txt_PR1_konto.Text, "", "", txt_Br_Kalk.Value, "V", NewFID, 1)
            End If
            ' Runs after the financial document is built and before PrgTemp_KnigStavki, and all
            ' three are keyed on the same NewFID and the document number from txt_Br_Kalk.
            krijo_Nalog(txt_Br_Kalk.Value, NewFID)
            PrgTemp_KnigStavki(NewFID)
        End If
    End Sub


End Class
