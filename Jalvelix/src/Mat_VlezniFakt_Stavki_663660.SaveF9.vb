' Writes the rows of the DG grid as document lines under a fresh FID, then builds the financial
' document and the order, and adds a ledger entry when the PR1 account starts with 663 or 633.
' llojforme picks Insert or Update, TipDok picks the document type, and My.Settings.Firma_EdbMK
' picks the financial-document variant. Each row goes through Insert_Incizo_Stavki on its own, and
' a failing row removes what was written under the new FID. On Update the old records, found by
' BrDokUpdateID and Stavki_FID, are removed only after the new rows exist. Option Compare Text
' makes every string comparison below case-insensitive.
Option Compare Text

Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinChart
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinListBar
Imports Jalvelix.DesktopAlerts

Imports Telerik.WinControls.UI
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Processing
Imports Telerik.WinControls
Imports Telerik.WinControls.Data
Imports Telerik.WinControls.Primitives

Imports System.Data.SqlClient
Imports Jalvelix.Data
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports MySqlBackup
Imports DunaComputers.Fiscal.Razvigorec
Imports ecr
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports Ionic.Zip
Imports Ionic.Zlib
Imports System.IO.Compression
Imports <xmlns:tns="http://eFaktura.fer.gov.mk/Schemas/EInvoiceUBL-Extended-v2.1.xsd">
Imports <xmlns:extensions="urn:fdc:difi.no:2017:vefa:structures:extension:2">
Imports <xmlns:invoice="urn:oasis:names:specification:ubl:schema:xsd:Invoice-2">
Imports System.Xml.XPath
Imports System.Management

Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Relies on form state set before the call: llojforme, TipDok, Stavki_FID and BrDokUpdateID,
    ''' plus the header controls and the grid. Of the two document types, only "000001" does any
    ''' work; "002001" falls through with nothing saved, though Krijo_FID has already run.
    ''' </summary>
    Sub Incizo_BTN_F9()
        Dim TS_Incizo As String
        ' These two flags choose which credit account a row uses, and both are passed on to
        ' Insert_Incizo_Stavki. They start at 0 here.
        Dim MinusVrstica As Byte = 0
        Dim pr1_tounis As String = ""
        Dim Kredit_Konto As String
        Dim MinusVrstica_vred As Byte = 0
        Dim pr2_tounis As String = ""
        Dim DBrow As Integer

        ' Everything written by this call goes under this one FID. On Update, the new rows
        ' therefore do not share the old Stavki_FID, so the later deletes by Stavki_FID reach only
        ' the previous records, as long as Krijo_FID returns a value different from Stavki_FID.
        NewFID = Krijo_FID()
        ' The time is taken once, before any row is saved, so every line of this save carries the
        ' same HH:mm:ss string. The Now passed per row is read again for each call.
        TS_Incizo = Format(Now(), "HH:mm:ss")

        ' Because of Option Compare Text, a llojforme of "insert" or "UPDATE" still matches these
        ' cases. Any other value saves nothing.
        Select Case llojforme
            Case "Insert"

                Select Case TipDok
                    Case "000001" 'Vlezni fakturi - Vlez so kompenzazija

                        ' A value of 0 selects the NO_DDVMK financial document. Any other value,
                        ' not only 1, selects the DDVMK branch below.
                        If My.Settings.Firma_EdbMK = 0 Then 'Realizacija BEZ DDV
                            '*******************************************************************************************************************************'
                            '                            Incizo vo Stavki i ostanatite tabeli
                            '*******************************************************************************************************************************'

                            If DG.Rows.Count > 0 Then

                                ' When the grid has no rows the loop is skipped, but the financial
                                ' document, order and ledger steps after it still run under
                                ' NewFID.
                                For DBrow = 0 To DG.Rows.Count - 1

                                    ' A row whose first cell is not numeric, such as a blank row,
                                    ' is skipped without error.
                                    If IsNumeric(DG(0, DBrow).Value) = True Then

                                        ' A row with an empty second cell is skipped too. In this
                                        ' comparison an empty string also counts as Nothing.
                                        If DG(1, DBrow).Value = Nothing Then
                                            Continue For
                                        End If


                                        ' A failure on one row is shown, the rows already
                                        ' written under NewFID are removed and the save stops,
                                        ' so no financial document, order or ledger entry
                                        ' below is created.
                                        Try

                                            Kredit_Konto = txt_PR1_konto.Text


                                            ' MinusVrstica is checked before MinusVrstica_vred, so
                                            ' if both were 1 the pr1_tounis account would win.
                                            ' With both at 0, the row takes the PR1 account from
                                            ' the header.
                                            If MinusVrstica = 1 Then

                                                Kredit_Konto = pr1_tounis

                                            ElseIf MinusVrstica_vred = 1 Then

                                                Kredit_Konto = pr2_tounis

                                            Else

                                                Kredit_Konto = txt_PR1_konto.Text

                                            End If

                                            ' Header values such as totals, date and invoice
                                            ' number repeat on every row. Grid columns 0, 1 and 3
                                            ' through 22 are passed by position, and column 2 is
                                            ' not passed. Reordering the grid columns changes
                                            ' which value lands in which parameter.
                                            Insert_Incizo_Stavki(Kredit_Konto, "", "", txt_Br_Kalk.Value, TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Vkup_Osn5.Value, vkup_Osn18.Value, 0, cmb_Data.Value, DG(0, DBrow).Value, DG(1, DBrow).Value, DG(3, DBrow).Value, DG(4, DBrow).Value, DG(5, DBrow).Value, DG(6, DBrow).Value, DG(7, DBrow).Value, DG(8, DBrow).Value, DG(9, DBrow).Value, DG(10, DBrow).Value, DG(11, DBrow).Value, DG(12, DBrow).Value, DG(13, DBrow).Value, DG(14, DBrow).Value, DG(15, DBrow).Value, DG(16, DBrow).Value, DG(17, DBrow).Value, DG(18, DBrow).Value, DG(19, DBrow).Value, DG(20, DBrow).Value, DG(21, DBrow).Value, DG(22, DBrow).Value, NewFID, "V", My.Settings.App_user_id, Now, MinusVrstica, MinusVrstica_vred, TS_Incizo)

                                        Catch expErr As Exception
                                            MsgBox(expErr.ToString)
                                            ' At this point only lines under NewFID exist. The
                                            ' financial document, order and ledger steps have not
                                            ' run yet, so deleting the lines undoes the whole
                                            ' save.
                                            Delete_MatStavki_Old(NewFID)
                                            Exit Sub
                                        End Try


                                    End If

                                Next
                            End If

                            ' This runs after the loop once every row has been saved.
                            ' Without VAT (Firma_EdbMK = 0) the NO_DDVMK variant is used.
                            incizo_Fin_Dok_NO_DDVMK(txt_PR1_konto.Text, "", "", txt_Br_Kalk.Value, "V", NewFID, "1")

                            'kreiraj nalog
                            krijo_Nalog(txt_Br_Kalk.Value, NewFID)

                            ' Clears any ledger entry already stored under NewFID before the
                            ' account check decides whether a new one is written.
                            PRG_Delete_Mat_Knig_ETU(NewFID)

                            Dim VidJzDok As String
                            ' The account text must have at least three characters. Otherwise
                            ' Substring throws here, outside any Try, after the lines, financial
                            ' document and order have already been written.
                            VidJzDok = txt_PR1_konto.Text.Substring(0, 3)
                            ' Only accounts starting with 663 or 633 get a ledger entry. Other
                            ' accounts still get lines, a financial document and an order.
                            If VidJzDok = "663" Or VidJzDok = "633" Then
                                ' In this branch Firma_EdbMK is 0, so this test is false and the
                                ' V_Vkupno call below is the one that runs.
                                If My.Settings.Firma_EdbMK = 1 Then

                                    ' The second amount is the sum of the two bases, the two
                                    ' calculated amounts and the margin. For example, 100 + 200 +
                                    ' 5 + 36 + 50 gives 391 before rumb.
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(Vkup_Osn5.Value + vkup_Osn18.Value + V_Vkalk5.Value + V_Vkalk18.Value + V_Marza.Value), 0, "", 0, 0, 0, NewFID, 0)

                                Else

                                    ' Here the second amount is V_Vkupno, passed through rumb. The
                                    ' first amount is always the invoice total with VAT.
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(V_Vkupno.Value), 0, "", 0, 0, 0, NewFID, 0)

                                End If

                            End If

                            ' The last step runs only when Prg_Fin_Nalozi is 1, once lines,
                            ' financial document, order and ledger are in place.
                            If My.Settings.Prg_Fin_Nalozi = 1 Then

                                PrgTemp_KnigStavki(NewFID)

                            End If

                        Else '*Realizacija SO DDV

                            '*******************************************************************************************************************************'
                            '                            Incizo vo Stavki i ostanatite tabeli
                            '*******************************************************************************************************************************'

                            If DG.Rows.Count > 0 Then

                                For DBrow = 0 To DG.Rows.Count - 1

                                    If IsNumeric(DG(0, DBrow).Value) = True Then

                                        If DG(1, DBrow).Value = Nothing Then
                                            Continue For
                                        End If


                                        ' The rules here match the branch without VAT: a failing
                                        ' row shows the error, removes the lines under NewFID and
                                        ' ends the save before any document is built.
                                        Try

                                            Kredit_Konto = txt_PR1_konto.Text


                                            If MinusVrstica = 1 Then

                                                Kredit_Konto = pr1_tounis

                                            ElseIf MinusVrstica_vred = 1 Then

                                                Kredit_Konto = pr2_tounis

                                            Else

                                                Kredit_Konto = txt_PR1_konto.Text

                                            End If

                                            ' This call is the same as in the branch without VAT.
                                            ' The two branches differ only in which
                                            ' financial-document routine runs after the loop.
                                            Insert_Incizo_Stavki(Kredit_Konto, "", "", txt_Br_Kalk.Value, TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Vkup_Osn5.Value, vkup_Osn18.Value, 0, cmb_Data.Value, DG(0, DBrow).Value, DG(1, DBrow).Value, DG(3, DBrow).Value, DG(4, DBrow).Value, DG(5, DBrow).Value, DG(6, DBrow).Value, DG(7, DBrow).Value, DG(8, DBrow).Value, DG(9, DBrow).Value, DG(10, DBrow).Value, DG(11, DBrow).Value, DG(12, DBrow).Value, DG(13, DBrow).Value, DG(14, DBrow).Value, DG(15, DBrow).Value, DG(16, DBrow).Value, DG(17, DBrow).Value, DG(18, DBrow).Value, DG(19, DBrow).Value, DG(20, DBrow).Value, DG(21, DBrow).Value, DG(22, DBrow).Value, NewFID, "V", My.Settings.App_user_id, Now, MinusVrstica, MinusVrstica_vred, TS_Incizo)

                                        Catch expErr As Exception
                                            MsgBox(expErr.ToString)
                                            Delete_MatStavki_Old(NewFID)
                                            Exit Sub
                                        End Try


                                    End If

                                Next
                            End If

                            ' With Firma_EdbMK other than 0, the VAT variant of the financial
                            ' document is used. It runs after the loop once every row has been
                            ' saved.
                            incizo_Fin_Dok_DDVMK(txt_PR1_konto.Text, "", "", txt_Br_Kalk.Value, "V", NewFID, "1")

                            'kreiraj nalog
                            krijo_Nalog(txt_Br_Kalk.Value, NewFID)

                            ' As in the other branch, any ledger entry under NewFID is cleared
                            ' before the 663/633 check.
                            PRG_Delete_Mat_Knig_ETU(NewFID)

                            Dim VidJzDok As String
                            ' This has the same three-character requirement on the account text as
                            ' the branch without VAT.
                            VidJzDok = txt_PR1_konto.Text.Substring(0, 3)
                            If VidJzDok = "663" Or VidJzDok = "633" Then
                                ' Only a value of exactly 1 uses the summed amount. Any other
                                ' non-zero value, for example 2, falls to the V_Vkupno call.
                                If My.Settings.Firma_EdbMK = 1 Then

                                    ' The amount is the same sum as in the branch without VAT:
                                    ' bases plus calculated amounts plus margin.
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(Vkup_Osn5.Value + vkup_Osn18.Value + V_Vkalk5.Value + V_Vkalk18.Value + V_Marza.Value), 0, "", 0, 0, 0, NewFID, 0)

                                Else

                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(V_Vkupno.Value), 0, "", 0, 0, 0, NewFID, 0)

                                End If

                            End If

                            ' Runs only when Prg_Fin_Nalozi is 1, after every other step of this
                            ' save.
                            If My.Settings.Prg_Fin_Nalozi = 1 Then

                                PrgTemp_KnigStavki(NewFID)

                            End If
                        End If

                    ' Nothing is saved for this document type.
                    Case "002001" 'Vlezen dokument od interna kalkulacija

                End Select

            ' Update writes a complete new set of records under NewFID and then removes the old
            ' set. It never edits the old records in place.
            Case "Update"


                Select Case TipDok
                    Case "000001" 'Vlezni fakturi - Vlez so kompenzazija

                        If My.Settings.Firma_EdbMK = 0 Then
                            '*******************************************************************************************************************************'
                            '                            Incizo vo Stavki i ostanatite tabeli
                            '*******************************************************************************************************************************'

                            If DG.Rows.Count > 0 Then
                                ' Old records are removed only when the grid has rows, after
                                ' every new row is written. With an
                                ' empty grid the previous document, order, lines and ledger
                                ' entry stay, and the steps below still add a financial
                                ' document and order under NewFID. The financial document is
                                ' found by BrDokUpdateID, the rest by Stavki_FID.

                                For DBrow = 0 To DG.Rows.Count - 1

                                    If IsNumeric(DG(0, DBrow).Value) = True Then

                                        If DG(1, DBrow).Value = Nothing Then
                                            Continue For
                                        End If


                                        ' If a row fails here, only lines under NewFID are
                                        ' removed. The old document is still whole, because its
                                        ' deletion comes after the loop.
                                        Try

                                            Kredit_Konto = txt_PR1_konto.Text


                                            If MinusVrstica = 1 Then

                                                Kredit_Konto = pr1_tounis

                                            ElseIf MinusVrstica_vred = 1 Then

                                                Kredit_Konto = pr2_tounis

                                            Else

                                                Kredit_Konto = txt_PR1_konto.Text

                                            End If

                                            ' The arguments match the Insert path. Only the
                                            ' removal of the old records that follows differs.
                                            Insert_Incizo_Stavki(Kredit_Konto, "", "", txt_Br_Kalk.Value, TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Vkup_Osn5.Value, vkup_Osn18.Value, 0, cmb_Data.Value, DG(0, DBrow).Value, DG(1, DBrow).Value, DG(3, DBrow).Value, DG(4, DBrow).Value, DG(5, DBrow).Value, DG(6, DBrow).Value, DG(7, DBrow).Value, DG(8, DBrow).Value, DG(9, DBrow).Value, DG(10, DBrow).Value, DG(11, DBrow).Value, DG(12, DBrow).Value, DG(13, DBrow).Value, DG(14, DBrow).Value, DG(15, DBrow).Value, DG(16, DBrow).Value, DG(17, DBrow).Value, DG(18, DBrow).Value, DG(19, DBrow).Value, DG(20, DBrow).Value, DG(21, DBrow).Value, DG(22, DBrow).Value, NewFID, "V", My.Settings.App_user_id, Now, MinusVrstica, MinusVrstica_vred, TS_Incizo)

                                        Catch expErr As Exception
                                            MsgBox(expErr.ToString)
                                            Delete_MatStavki_Old(NewFID)
                                            Exit Sub
                                        End Try


                                    End If
                                Next

                                ' The old financial document is found by BrDokUpdateID rather than
                                ' by FID, so that field must be set for the old one to be removed.
                                Delete_MatFinDok_Old(BrDokUpdateID)
                                Delete_Nagol_Old(Stavki_FID)


                                ' Old lines go last among the FID-based deletes, after the old
                                ' order, so the new lines under NewFID are kept.
                                Delete_MatStavki_Old(Stavki_FID)

                                ' The old ledger entry is removed by Stavki_FID. Unlike Insert,
                                ' nothing clears NewFID here before the new entry is written.
                                PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                            End If

                            ' This runs whether or not the grid had rows, so an empty grid still
                            ' adds a new financial document beside the old one.
                            incizo_Fin_Dok_NO_DDVMK(txt_PR1_konto.Text, "", "", txt_Br_Kalk.Value, "V", NewFID, "1")

                            ' The new order is tied to NewFID. The old one was removed only if the
                            ' grid had rows.
                            krijo_Nalog(txt_Br_Kalk.Value, NewFID)

                            Dim VidJzDok As String
                            VidJzDok = txt_PR1_konto.Text.Substring(0, 3)
                            ' The account text needs at least three characters. Otherwise
                            ' Substring throws after the new records are written and the old ones
                            ' deleted.
                            If VidJzDok = "663" Or VidJzDok = "633" Then
                                ' With Firma_EdbMK at 0 in this branch, the V_Vkupno call is the
                                ' one that runs.
                                If My.Settings.Firma_EdbMK = 1 Then

                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(Vkup_Osn5.Value + vkup_Osn18.Value + V_Vkalk5.Value + V_Vkalk18.Value + V_Marza.Value), 0, "", 0, 0, 0, NewFID, 0)

                                Else

                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(V_Vkupno.Value), 0, "", 0, 0, 0, NewFID, 0)

                                End If

                            End If

                            ' The final optional step, as on Insert, applies to the new FID only.
                            If My.Settings.Prg_Fin_Nalozi = 1 Then

                                PrgTemp_KnigStavki(NewFID)

                            End If
                        Else '*Realizacija SO DDV
                            '*******************************************************************************************************************************'
                            '                            Incizo vo Stavki i ostanatite tabeli
                            '*******************************************************************************************************************************'

                            If DG.Rows.Count > 0 Then
                                ' This follows the same rule as the branch without VAT: old
                                ' records are deleted only for a non-empty grid, after every
                                ' new row is written.
                                For DBrow = 0 To DG.Rows.Count - 1

                                    If IsNumeric(DG(0, DBrow).Value) = True Then

                                        If DG(1, DBrow).Value = Nothing Then
                                            Continue For
                                        End If


                                        ' A failure in any row leaves the old records as they
                                        ' were, because their removal waits for the loop to
                                        ' finish.
                                        Try

                                            Kredit_Konto = txt_PR1_konto.Text


                                            If MinusVrstica = 1 Then

                                                Kredit_Konto = pr1_tounis

                                            ElseIf MinusVrstica_vred = 1 Then

                                                Kredit_Konto = pr2_tounis

                                            Else

                                                Kredit_Konto = txt_PR1_konto.Text

                                            End If

                                            ' This is the same per-row call as in the other three
                                            ' branches.
                                            Insert_Incizo_Stavki(Kredit_Konto, "", "", txt_Br_Kalk.Value, TipDok, txt_Dob_Konto.Text, txt_Faktura_BR.Text, Vkup_Osn5.Value, vkup_Osn18.Value, 0, cmb_Data.Value, DG(0, DBrow).Value, DG(1, DBrow).Value, DG(3, DBrow).Value, DG(4, DBrow).Value, DG(5, DBrow).Value, DG(6, DBrow).Value, DG(7, DBrow).Value, DG(8, DBrow).Value, DG(9, DBrow).Value, DG(10, DBrow).Value, DG(11, DBrow).Value, DG(12, DBrow).Value, DG(13, DBrow).Value, DG(14, DBrow).Value, DG(15, DBrow).Value, DG(16, DBrow).Value, DG(17, DBrow).Value, DG(18, DBrow).Value, DG(19, DBrow).Value, DG(20, DBrow).Value, DG(21, DBrow).Value, DG(22, DBrow).Value, NewFID, "V", My.Settings.App_user_id, Now, MinusVrstica, MinusVrstica_vred, TS_Incizo)

                                        Catch expErr As Exception
                                            MsgBox(expErr.ToString)
                                            Delete_MatStavki_Old(NewFID)
                                            Exit Sub
                                        End Try


                                    End If
                                Next

                                ' The old financial document is removed by BrDokUpdateID. The old
                                ' order, lines and ledger entry are removed by Stavki_FID.
                                Delete_MatFinDok_Old(BrDokUpdateID)
                                Delete_Nagol_Old(Stavki_FID)


                                Delete_MatStavki_Old(Stavki_FID)

                                PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                            End If

                            ' This runs even with an empty grid, when no old records were removed.
                            incizo_Fin_Dok_DDVMK(txt_PR1_konto.Text, "", "", txt_Br_Kalk.Value, "V", NewFID, "1")

                            krijo_Nalog(txt_Br_Kalk.Value, NewFID)

                            Dim VidJzDok As String
                            VidJzDok = txt_PR1_konto.Text.Substring(0, 3)
                            ' The ledger entry is written only for 663 or 633 accounts. The
                            ' account text needs at least three characters.
                            If VidJzDok = "663" Or VidJzDok = "633" Then
                                If My.Settings.Firma_EdbMK = 1 Then

                                    ' Exactly 1 selects the summed amount of bases, calculated
                                    ' amounts and margin.
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(Vkup_Osn5.Value + vkup_Osn18.Value + V_Vkalk5.Value + V_Vkalk18.Value + V_Marza.Value), 0, "", 0, 0, 0, NewFID, 0)

                                Else

                                    ' Any other non-zero Firma_EdbMK value uses V_Vkupno.
                                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(txt_Iznos_Faktura_SoDDB.Value), rumb(V_Vkupno.Value), 0, "", 0, 0, 0, NewFID, 0)

                                End If

                            End If

                            ' Runs only when Prg_Fin_Nalozi is 1, after the old records are
                            ' replaced.
                            If My.Settings.Prg_Fin_Nalozi = 1 Then

                                PrgTemp_KnigStavki(NewFID)

                            End If
                        End If

                    ' As on Insert, this document type saves nothing on Update.
                    Case "002001" 'Vlezen dokument od interna kalkulacija

                End Select

        End Select
    End Sub

End Class
