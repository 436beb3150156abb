' Saves the receipt shown on the form: each qualifying row of DG becomes an item line through
' Insert_Incizo_Stavki. The entry's earlier postings are then removed with Promet_Delete_Old, and
' fresh ledger postings are written with Promet_Incizo. Everything written in one run carries the
' same NewFID, which links the item lines and postings of a save, while Par_Old_FID names the
' postings a previous save left behind. The header values (accounts, calculation number, invoice
' number, date) and the Par_ transport, insurance and other-cost fields are read from form state
' at call time, so they must be set before this runs. Option Compare Text makes the string tests
' here, including the Select Case on llojforme, case-insensitive.
Option Compare Text
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports BarcodeLib
Imports System.Management
Imports System.Drawing.Printing
Imports System.Windows.Forms.FormWindowState
Imports System.Windows.Forms.Form
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Drawing.Image
Imports MySql.Data.MySqlClient
Imports System.Xml.Serialization
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Math
Imports System.Globalization.CultureInfo
Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports IniFileCs
Partial Public Class MatEX__Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only TipDok "000005" writes item lines. Any other type, or a llojforme other than Insert or
    ''' Update, goes straight on to clearing old postings and posting the totals.
    ''' </summary>
    Public Sub Incizo_BTN_F9()
        Dim Vreme As String
        Dim Stavka As Byte = 0
        Dim Reden_Br As Byte = 0
        ' Lines and postings are written under the identifier Krijo_FID returns now, on Update as
        ' well, rather than under Stavki_FID or Par_Old_FID.
        NewFID = Krijo_FID()
        ' The time of day is passed as 24-hour text beside the full Now value, for example
        ' 14:05:09.
        Vreme = Strings.Format(Now, "HH:mm:ss")
        Dim Progress As New frm_progress
        Progress.Show()
        ' The bar is scaled to the grid's row count and later fed 0-based row indexes, so its last
        ' update shows Count - 1 of Count.
        Progress.progress(0, DG.Rows.Count)
        ' Insert only adds lines. Update first removes the lines saved under Stavki_FID and then
        ' writes the grid again.
        Select Case llojforme
            Case "Insert"
                Select Case TipDok
                    Case "000005"
                        ' Both branches of Firma_EdbMK make the same Insert_Incizo_Stavki call
                        ' with the same arguments, so any value of the setting saves the items
                        ' identically.
                        If My.Settings.Firma_EdbMK = 0 Then
                            If DG.Rows.Count > 0 Then
                                For i = 0 To DG.Rows.Count - 1
                                    ' Rows without a numeric item code in column 0 are passed
                                    ' over, though the progress bar still advances for them.
                                    If IsNumeric(DG.Item(0, i).Value) Then
                                        ' A row with a numeric code but an empty column 1 is
                                        ' skipped by Continue For, which also skips its progress
                                        ' update. Under VB comparison rules an empty string equals
                                        ' Nothing here.
                                        If DG.Item(1, i).Value = Nothing Then Continue For
                                        Try
                                            ' Column 9 fills two argument slots, and columns 19
                                            ' and 21 are each sent twice: as they stand and
                                            ' grossed up by the rate in column 16. With column 19
                                            ' = 200 and column 16 = 18, the second value is 200 *
                                            ' (18 / 100 + 1) = 236. Columns 2, 11 and 20 are never
                                            ' read.
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, CInt(txt_Br_Kalk.Value), TipDok, txt_Dob_Konto.Text, _
                                            txt_Faktura_BR.Text, 0, 0, 0, CDate(cmb_Data.Value), CInt(DG.Item(0, i).Value), _
                                            CStr(DG.Item(1, i).Value), CStr(DG.Item(3, i).Value), CDbl(DG.Item(4, i).Value), _
                                            CDbl(DG.Item(5, i).Value), CDbl(DG.Item(6, i).Value), CDbl(DG.Item(7, i).Value), _
                                            CDbl(DG.Item(8, i).Value), CDbl(DG.Item(9, i).Value), _
                                            CDbl(DG.Item(10, i).Value), CDbl(DG.Item(9, i).Value), 0, CDbl(DG.Item(12, i).Value), _
                                            CDbl(DG.Item(13, i).Value), CDbl(DG.Item(14, i).Value), CDbl(DG.Item(15, i).Value), _
                                            CDbl(DG.Item(16, i).Value), CDbl(DG.Item(17, i).Value), CDbl(DG.Item(18, i).Value), _
                                            CDbl(DG.Item(19, i).Value), CDbl(DG.Item(19, i).Value * ((DG.Item(16, i).Value / 100) + 1)), CDbl(DG.Item(21, i).Value), CDbl(DG.Item(21, i).Value * ((DG.Item(16, i).Value / 100) + 1)), 0, 0, _
                                            Par_TransportBrdok, Par_TransportKonto, Par_TransportIznos, Par_TransportIznos_DDV5, Par_TransportIznos_DDV18, _
                                            Par_OsigBrdok, Par_OsigKonto, Par_OsigIznos, Par_OsigIznos_DDV5, Par_OsigIznos_DDV18, _
                                            Par_DrugoBrDok, Par_DrugoKonto, Par_DrugoIznos, Par_DrugoIznos_DDV5, Par_DrugoIznos_DDV18, 0, _
                                            NewFID, "V", My.Settings.App_user_id, Now, Vreme, plateno_Opt_Box.Value, Kupuvac_ID, Par_DatumPlateno)
                                        Catch ex As Exception
                                            ' On Insert a failing row is only reported and the
                                            ' loop moves on, so the remaining rows are still
                                            ' saved.
                                            MsgBox(ex.ToString)
                                        End Try

                                    End If
                                    Progress.progress(i, DG.Rows.Count)
                                Next
                            End If
                        Else
                            If DG.Rows.Count > 0 Then
                                For i = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Item(0, i).Value) Then
                                        If DG.Item(1, i).Value = Nothing Then Continue For

                                        Try
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, CInt(txt_Br_Kalk.Value), TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, 0, 0, 0, CDate(cmb_Data.Value), _
                                            CInt(DG.Item(0, i).Value), CStr(DG.Item(1, i).Value), CStr(DG.Item(3, i).Value), CDbl(DG.Item(4, i).Value), _
                                            CDbl(DG.Item(5, i).Value), CDbl(DG.Item(6, i).Value), CDbl(DG.Item(7, i).Value), _
                                            CDbl(DG.Item(8, i).Value), CDbl(DG.Item(9, i).Value), _
                                            CDbl(DG.Item(10, i).Value), CDbl(DG.Item(9, i).Value), 0, CDbl(DG.Item(12, i).Value), _
                                            CDbl(DG.Item(13, i).Value), CDbl(DG.Item(14, i).Value), CDbl(DG.Item(15, i).Value), _
                                            CDbl(DG.Item(16, i).Value), CDbl(DG.Item(17, i).Value), CDbl(DG.Item(18, i).Value), _
                                            CDbl(DG.Item(19, i).Value), CDbl(DG.Item(19, i).Value * ((DG.Item(16, i).Value / 100) + 1)), CDbl(DG.Item(21, i).Value), CDbl(DG.Item(21, i).Value * ((DG.Item(16, i).Value / 100) + 1)), 0, 0, _
                                            Par_TransportBrdok, Par_TransportKonto, Par_TransportIznos, Par_TransportIznos_DDV5, Par_TransportIznos_DDV18, _
                                            Par_OsigBrdok, Par_OsigKonto, Par_OsigIznos, Par_OsigIznos_DDV5, Par_OsigIznos_DDV18, _
                                            Par_DrugoBrDok, Par_DrugoKonto, Par_DrugoIznos, Par_DrugoIznos_DDV5, Par_DrugoIznos_DDV18, 0, _
                                            NewFID, "V", My.Settings.App_user_id, Now, Vreme, plateno_Opt_Box.Value, Kupuvac_ID, Par_DatumPlateno)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                        End Try

                                    End If
                                    Progress.progress(i, DG.Rows.Count)
                                Next
                            End If
                        End If
                    ' Type 002005 has no handling, so no lines are written for it, yet the old
                    ' postings are still removed and the totals still posted below.
                    Case "002005"

                End Select
            ' Update replaces the saved lines instead of merging the grid into them.
            Case "Update"
                Select Case TipDok
                    Case "000005"
                        If My.Settings.Firma_EdbMK = 0 Then
                            If DG.Rows.Count > 0 Then
                                ' Old lines are deleted once, before the loop, and only when the
                                ' grid has rows, so an empty grid leaves the saved lines in place.
                                Delete_MatStavki_Old(Stavki_FID)
                                For i = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Item(0, i).Value) Then
                                        If DG.Item(1, i).Value = Nothing Then Continue For
                                        Try
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, CInt(txt_Br_Kalk.Value), TipDok, txt_Dob_Konto.Text, _
                                              txt_Faktura_BR.Text, 0, 0, 0, CDate(cmb_Data.Value), CInt(DG.Item(0, i).Value), _
                                              CStr(DG.Item(1, i).Value), CStr(DG.Item(3, i).Value), CDbl(DG.Item(4, i).Value), _
                                                CDbl(DG.Item(5, i).Value), CDbl(DG.Item(6, i).Value), CDbl(DG.Item(7, i).Value), _
                                                CDbl(DG.Item(8, i).Value), CDbl(DG.Item(9, i).Value), _
                                                CDbl(DG.Item(10, i).Value), CDbl(DG.Item(9, i).Value), 0, CDbl(DG.Item(12, i).Value), _
                                                CDbl(DG.Item(13, i).Value), CDbl(DG.Item(14, i).Value), CDbl(DG.Item(15, i).Value), _
                                              CDbl(DG.Item(16, i).Value), CDbl(DG.Item(17, i).Value), CDbl(DG.Item(18, i).Value), _
                                            CDbl(DG.Item(19, i).Value), CDbl(DG.Item(19, i).Value * ((DG.Item(16, i).Value / 100) + 1)), CDbl(DG.Item(21, i).Value), CDbl(DG.Item(21, i).Value * ((DG.Item(16, i).Value / 100) + 1)), 0, 0, _
                                            Par_TransportBrdok, Par_TransportKonto, Par_TransportIznos, Par_TransportIznos_DDV5, Par_TransportIznos_DDV18, _
                                            Par_OsigBrdok, Par_OsigKonto, Par_OsigIznos, Par_OsigIznos_DDV5, Par_OsigIznos_DDV18, _
                                            Par_DrugoBrDok, Par_DrugoKonto, Par_DrugoIznos, Par_DrugoIznos_DDV5, Par_DrugoIznos_DDV18, 0, _
                                            NewFID, "V", My.Settings.App_user_id, Now, Vreme, plateno_Opt_Box.Value, Kupuvac_ID, Par_DatumPlateno)
                                        Catch ex As Exception
                                            ' Unlike Insert, a failing row on Update ends the
                                            ' whole save. Rows already written stay, later rows
                                            ' are not written, and no new postings are made.
                                            MsgBox(ex.ToString)
                                            ' The progress form must be closed here because the
                                            ' normal close further down is never reached on this
                                            ' path.
                                            Progress.Close()
                                            ' The old items are gone, so their postings go too; saving the receipt again posts it.
                                            Promet_Delete_Old(Par_Old_FID, txt_PR1_konto.Text)
                                            Exit Sub
                                        End Try

                                    End If
                                    Progress.progress(i, DG.Rows.Count)
                                Next
                            End If
                        Else
                            If DG.Rows.Count > 0 Then
                                Delete_MatStavki_Old(Stavki_FID)
                                For i = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Item(0, i).Value) Then
                                        If DG.Item(1, i).Value = Nothing Then Continue For
                                        Try
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, CInt(txt_Br_Kalk.Value), TipDok, txt_Dob_Konto.Text, _
                                                                 txt_Faktura_BR.Text, 0, 0, 0, CDate(cmb_Data.Value), CInt(DG.Item(0, i).Value), CStr(DG.Item(1, i).Value), _
                                                                 CStr(DG.Item(3, i).Value), CDbl(DG.Item(4, i).Value), _
                                                                CDbl(DG.Item(5, i).Value), CDbl(DG.Item(6, i).Value), CDbl(DG.Item(7, i).Value), _
                                                                CDbl(DG.Item(8, i).Value), CDbl(DG.Item(9, i).Value), _
                                                                CDbl(DG.Item(10, i).Value), CDbl(DG.Item(9, i).Value), 0, CDbl(DG.Item(12, i).Value), _
                                                                CDbl(DG.Item(13, i).Value), CDbl(DG.Item(14, i).Value), CDbl(DG.Item(15, i).Value), _
                                                              CDbl(DG.Item(16, i).Value), CDbl(DG.Item(17, i).Value), CDbl(DG.Item(18, i).Value), _
                                                              CDbl(DG.Item(19, i).Value), CDbl(DG.Item(19, i).Value * ((DG.Item(16, i).Value / 100) + 1)), CDbl(DG.Item(21, i).Value), CDbl(DG.Item(21, i).Value * ((DG.Item(16, i).Value / 100) + 1)), 0, 0, _
                                            Par_TransportBrdok, Par_TransportKonto, Par_TransportIznos, Par_TransportIznos_DDV5, Par_TransportIznos_DDV18, _
                                            Par_OsigBrdok, Par_OsigKonto, Par_OsigIznos, Par_OsigIznos_DDV5, Par_OsigIznos_DDV18, _
                                            Par_DrugoBrDok, Par_DrugoKonto, Par_DrugoIznos, Par_DrugoIznos_DDV5, Par_DrugoIznos_DDV18, 0, _
                                            NewFID, "V", My.Settings.App_user_id, Now, Vreme, plateno_Opt_Box.Value, Kupuvac_ID, Par_DatumPlateno)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            ' This is the same early exit as in the other Update
                                            ' branch: close the progress form, drop the old
                                            ' postings, and leave without posting.
                                            Progress.Close()
                                            Promet_Delete_Old(Par_Old_FID, txt_PR1_konto.Text)
                                            Exit Sub
                                        End Try

                                    End If
                                    Progress.progress(i, DG.Rows.Count)
                                Next
                            End If
                        End If
                    ' As on Insert, type 002005 writes nothing here but still reaches the postings
                    ' below.
                    Case "002005"

                End Select
        End Select
        ' This is reached after every normal pass, whether or not any row was written.
        Progress.Close()
        ' Old postings are removed on Insert as well as on Update, and before the zero-total
        ' check, so a save with a total of 0 ends with neither the old postings nor new ones.
        Promet_Delete_Old(Par_Old_FID, txt_PR1_konto.Text)

        ' A zero total stops here. The item lines are kept, but no ledger entries are made, not
        ' even for transport, insurance or other costs.
        If V_Vkupno.Value = 0 Then
            Exit Sub
        End If

        ' plateno_Opt_Box picks the posting pattern. A value of 0 writes only the liabilities on
        ' the document date; any other value also writes matching settlements on Par_DatumPlateno
        ' and records the payment.
        If plateno_Opt_Box.Value = 0 Then
            If V_Nab_Vred.Value <> 0 Then
                ' The supplier entry is guarded by V_Nab_Vred but carries V_Vkupno. Promet_Incizo
                ' takes two amount slots: with side "P" the first is 0 and the second holds the
                ' amount, and with "D" it is the other way round.
                Promet_Incizo(TipDok, txt_PR1_konto.Text, txt_Dob_Konto.Text, "Z", cmb_Data.Value, txt_Br_Kalk.Value, "Priem.: " & txt_Faktura_BR.Text, _
                  "P", 0, CDbl(V_Vkupno.Value), NewFID, My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)
            End If
            ' Each cost entry posts its net amount plus both tax parts, for example 100 + 18 + 0 =
            ' 118 with DDV18 = 18 and DDV5 = 0. The test looks only at the net amount, so tax with
            ' a zero net amount is not posted.
            If Par_DrugoIznos <> 0 Then
                Promet_Incizo(TipDok, txt_PR1_konto.Text, Par_DrugoKonto, "Z", cmb_Data.Value, _
                              txt_Br_Kalk.Value, "Priem.: " & Par_DrugoBrDok, "P", 0, _
                              Par_DrugoIznos + Par_DrugoIznos_DDV18 + Par_DrugoIznos_DDV5, NewFID, _
                              My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)
            End If

            ' Insurance follows the same rule, against Par_OsigKonto and under the insurance
            ' document number.
            If Par_OsigIznos <> 0 Then
                Promet_Incizo(TipDok, txt_PR1_konto.Text, Par_OsigKonto, "Z", cmb_Data.Value, _
                          txt_Br_Kalk.Value, "Priem.: " & Par_OsigBrdok, "P", 0, _
                          Par_OsigIznos + Par_OsigIznos_DDV18 + Par_OsigIznos_DDV5, NewFID, _
                          My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)
            End If

            ' Transport follows it too, against Par_TransportKonto and with Par_TransportBrdok in
            ' the description.
            If Par_TransportIznos <> 0 Then
                Promet_Incizo(TipDok, txt_PR1_konto.Text, Par_TransportKonto, "Z", cmb_Data.Value, _
                      txt_Br_Kalk.Value, "Priem.: " & Par_TransportBrdok, "P", 0, _
                      Par_TransportIznos + Par_TransportIznos_DDV18 + Par_TransportIznos_DDV5, NewFID, _
                      My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)
            End If

        Else
            '-------- Radime Incizi -------
            If V_Nab_Vred.Value <> 0 Then
                ' For a paid receipt the supplier gets a "D" entry dated Par_DatumPlateno and a
                ' "P" entry of the same V_Vkupno on the document date, so the two cancel on that
                ' account. The "D" line is written first, and both descriptions use "Priem: "
                ' without the dot used by the cost entries.
                Promet_Incizo(TipDok, txt_PR1_konto.Text, txt_Dob_Konto.Text, "Z", Par_DatumPlateno, txt_Br_Kalk.Value, "Priem: " & txt_Faktura_BR.Text, _
                    "D", CDbl(V_Vkupno.Value), 0, NewFID, My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)

                ' The liability side keeps cmb_Data as its date, the same date the unpaid branch
                ' uses.
                Promet_Incizo(TipDok, txt_PR1_konto.Text, txt_Dob_Konto.Text, "Z", cmb_Data.Value, txt_Br_Kalk.Value, "Priem: " & txt_Faktura_BR.Text, _
                  "P", 0, CDbl(V_Vkupno.Value), NewFID, My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)
            End If

            ' Each cost account gets its liability on the document date and then an equal
            ' settlement on the payment date, the reverse of the supplier pair's order.
            If Par_DrugoIznos <> 0 Then
                Promet_Incizo(TipDok, txt_PR1_konto.Text, Par_DrugoKonto, "Z", cmb_Data.Value, _
                              txt_Br_Kalk.Value, "Priem.: " & Par_DrugoBrDok, "P", 0, _
                              Par_DrugoIznos + Par_DrugoIznos_DDV18 + Par_DrugoIznos_DDV5, NewFID, _
                              My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)
                ' The amount equals the line above, so with 100 + 18 + 0 both entries are 118 and
                ' the account nets to zero.
                Promet_Incizo(TipDok, txt_PR1_konto.Text, Par_DrugoKonto, "Z", Par_DatumPlateno, txt_Br_Kalk.Value, _
                               "Priem.: " & Par_DrugoBrDok, "D", _
                              Par_DrugoIznos + Par_DrugoIznos_DDV18 + Par_DrugoIznos_DDV5, 0, NewFID, _
                              My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)
            End If

            ' The insurance pair follows the same pattern against Par_OsigKonto.
            If Par_OsigIznos <> 0 Then
                Promet_Incizo(TipDok, txt_PR1_konto.Text, Par_OsigKonto, "Z", cmb_Data.Value, _
                          txt_Br_Kalk.Value, "Priem.: " & Par_OsigBrdok, "P", 0, _
                          Par_OsigIznos + Par_OsigIznos_DDV18 + Par_OsigIznos_DDV5, NewFID, _
                          My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)

                ' The parentheses do not change the sum, which equals the insurance liability just
                ' posted.
                Promet_Incizo(TipDok, txt_PR1_konto.Text, Par_OsigKonto, "Z", Par_DatumPlateno, txt_Br_Kalk.Value, _
                               "Priem.: " & Par_OsigBrdok, "D", _
                              (Par_OsigIznos + Par_OsigIznos_DDV18 + Par_OsigIznos_DDV5), 0, NewFID, _
                              My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)

            End If

            ' The transport pair follows the same pattern against Par_TransportKonto.
            If Par_TransportIznos <> 0 Then
                Promet_Incizo(TipDok, txt_PR1_konto.Text, Par_TransportKonto, "Z", cmb_Data.Value, _
                      txt_Br_Kalk.Value, "Priem.: " & Par_TransportBrdok, "P", 0, _
                      Par_TransportIznos + Par_TransportIznos_DDV18 + Par_TransportIznos_DDV5, NewFID, _
                      My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)
                ' This settlement, dated Par_DatumPlateno, mirrors the transport liability above.
                Promet_Incizo(TipDok, txt_PR1_konto.Text, Par_TransportKonto, "Z", Par_DatumPlateno, txt_Br_Kalk.Value, _
                               "Priem.: " & Par_TransportBrdok, "D", _
                              Par_TransportIznos + Par_TransportIznos_DDV18 + Par_TransportIznos_DDV5, 0, NewFID, _
                              My.Settings.App_user_id, Now, 0, "", Kupuvac_ID)
            End If
            ' The payment is recorded once for the whole receipt under NewFID, from V_Vkupno after
            ' NUmDec2 with the Firma_RumbDec setting. The separately posted cost amounts are not
            ' added to it.
            _Incizo_Uplata_Vlezna_Faktura(NewFID, NUmDec2(V_Vkupno.Value, My.Settings.Firma_RumbDec))
        End If


    End Sub

End Class
