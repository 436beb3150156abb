' Turns the incoming-invoice form's current field values into journal lines, one Nalog_stavka call
' per line, with every line tagged by the same document type, label, month number, date and FID.
' The procedure reads only the form's controls and settings; the one thing it writes to shared
' state is BR_NALOG, which it sets before the first line is posted. Lines are posted in this
' order: the invoice VAT, the supplier, the expense, any interest, and then the transport,
' insurance and other costs with their VAT. After that come a matching debit and credit for the
' taxable base at each rate, and finally a settlement pair for cash-paid invoices. Option Compare
' Text makes string comparisons in the file case-insensitive, including the three-character prefix
' test on the service account.
Option Compare Text

#Region "Imports"

Imports System
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Windows.Forms

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinToolbars

Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Infragistics.Win.UltraWinTabControl
#End Region
Partial Public Class Mat_Vlezni_Priemnici_Par
    Inherits System.Windows.Forms.Form

    Sub krijo_Nalog_DDVMK()
        ' The date is read once, so every line in the journal gets the same date and the same
        ' value from krijo_Dita_Fund, even if the picker changes during the run.
        Dim DTP_Nalog_VlezniFakturi As DateTime = cmb_data.Value

        Dim Opis As String

        ' The description marks the document as a fiscal receipt when it was paid in cash and as
        ' an invoice otherwise. The same checkbox also adds the settlement pair at the end of the
        ' procedure.
        If chk_Plateno_Kesh.Checked = True Then
            Opis = "Фискална - " & txt_fakturabr.Text
        Else
            Opis = "Фактура - " & txt_fakturabr.Text
        End If

        ' The journal number is the month of the document date, for example 3 for any day in
        ' March. It is stored in the shared BR_NALOG field and passed to every call below.
        BR_NALOG = DTP_Nalog_VlezniFakturi.Month

        '---- DDV ------------------------------------------------------------------------
        If txt_Pren_DDV_5.Value = 0 Then
        Else
            ' Each VAT rate gets its own debit line, and only when its amount is nonzero, so a
            ' 5%-only invoice produces a single VAT line.
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "130005", Opis, txt_Pren_DDV_5.Value, "D", FID, "", cmb_usluga.Value) 'ДДВ 5% Побарувања
        End If
        ' The 10% invoice VAT is debited only when it is nonzero.
        If txt_Pren_DDV_10.Value = 0 Then
        Else
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "130010", Opis, txt_Pren_DDV_10.Value, "D", FID, "", cmb_usluga.Value) 'ДДВ 10% Побарувања
        End If
        ' The 18% invoice VAT is debited only when it is nonzero.
        If txt_Pren_DDV18.Value = 0 Then
        Else
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "130018", Opis, txt_Pren_DDV18.Value, "D", FID, "", cmb_usluga.Value) 'ДДВ 18% Побарувања
        End If
        '--- se stava Dobavuvac a ne Fond -----------------------------------------------
        If My.Settings.Prg_Fin_Subanalitika = 0 Then ' Subanalitika za 4-ti nivo 
            ' With the subanalytics setting at 0, the supplier value itself is the account, the
            ' due date from cmb_datado is attached, and the last argument is empty. The full
            ' invoice amount, VAT included, goes on the P side.
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_Dobavuvac.Value, Opis, txt_IznosFaktura.Value, "P", FID, cmb_datado.Value, "")
        Else 'Subanalitika za 6-ti nivo 
            ' Under any other setting value, the account is cmb_Analitika and the supplier moves
            ' to the last argument, which carries the service account on the other lines.
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_Analitika.Value, Opis, txt_IznosFaktura.Value, "P", FID, cmb_datado.Value, cmb_Dobavuvac.Value)
        End If
        '--------------------------------------------------------------------------------
        If cmb_usluga.Value.ToString.Substring(0, 3) = "660" Then
            ' If no taxable base was entered at any rate, the net purchase value is used instead,
            ' plus the four 669 fields. For example, net 1000 with txt_66918 at 200 posts 1200.
            If txt_Osn_18.Value + txt_Osn_5.Value + txt_Osn_0.Value + txt_Osn_10.Value = 0 Then
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_usluga.Value, Opis, txt_Nab_VredBezDDV.Value + txt_6695.Value + txt_66910.Value + txt_6690.Value + txt_66918.Value, "D", FID, "", cmb_usluga.Value)
            Else
                ' When bases were entered, the debit is their sum plus the other, transport and
                ' insurance net amounts and the four 669 fields. Because of this, those cost lines
                ' are also counted inside this line.
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_usluga.Value, Opis,
                             txt_Osn_18.Value + txt_Osn_0.Value + txt_Osn_10.Value + txt_Osn_5.Value + txt_drugo_iznos.Value + txt_transport_Iznos.Value + txt_Osig_Iznos.Value + txt_6695.Value + txt_66910.Value + txt_6690.Value + txt_66918.Value, "D", FID, "", cmb_usluga.Value)
            End If
            ' The 669 total is posted on the P side to a fixed account, and only when it is
            ' nonzero.
            If txt_669vk.Value = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "669000", Opis, txt_669vk.Value, "P", FID, "", cmb_usluga.Value)
            End If
            '----------------------------------------------------------
        Else
            ' For services outside the 660 prefix, the same two cases apply but the 669 fields are
            ' left out.
            If txt_Osn_18.Value + txt_Osn_5.Value + txt_Osn_10.Value + txt_Osn_0.Value = 0 Then
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_usluga.Value, Opis, txt_Nab_VredBezDDV.Value, "D", FID, "", cmb_usluga.Value)
            Else
                ' The debit here is the sum of the four bases plus the other, transport and
                ' insurance net amounts.
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_usluga.Value, Opis,
                             txt_Osn_18.Value + txt_Osn_0.Value + txt_Osn_10.Value + txt_Osn_5.Value + txt_drugo_iznos.Value + txt_transport_Iznos.Value + txt_Osig_Iznos.Value, "D", FID, "", cmb_usluga.Value)
            End If
        End If
        '---- Камата ---------------------------------------------------------------------------
        If cmb_Kamata.Value = Nothing Then
        Else
            ' Interest is posted only when both its account and its amount are set. It is a debit,
            ' with the service account as the last argument.
            If txt_kamata.Value = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_Kamata.Value, Opis, txt_kamata.Value, "D", FID, "", cmb_usluga.Value)
            End If
        End If
        '---- Трошоци за Трансоппрт-------------------------------------------------------------------
        If cmb_transport.Value = Nothing Then
        Else
            ' The transport creditor receives the gross amount, which is the net amount plus both
            ' VAT amounts. For example, 1000 + 180 + 0 posts 1180 on the P side.
            If txt_transport_Iznos.Value = 0 Then
            Else
                If My.Settings.Prg_Fin_Subanalitika = 0 Then ' Subanalitika za 4-ти ниво
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_transport.Value, "Фактура бр.: " & txt_transport_brdok.Text, txt_transport_Iznos.Value + txt_Transport_DDV18.Value + txt_Transport_DDV5.Value, "P", FID, "", cmb_usluga.Value)
                Else 'Subanalitika za 6-ти ниво
                    ' Under six-level subanalytics, the account is cmb_Analitika and the transport
                    ' account is passed as the last argument instead of the service account.
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_Analitika.Value, "Фактура бр.: " & txt_transport_brdok.Text, txt_transport_Iznos.Value + txt_Transport_DDV18.Value + txt_Transport_DDV5.Value, "P", FID, "", cmb_transport.Value)
                End If
            End If
            ' The transport VAT debits sit outside the net-amount check, so they are posted
            ' whenever a transport account is chosen and the VAT is nonzero, even if the net
            ' amount is zero.
            If txt_Transport_DDV5.Value = 0 Then
            Else
                ' Like every cost-VAT line, this one is described by the cost's own document
                ' number rather than by Opis.
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "130005", "Фактура бр.: " & txt_transport_brdok.Text, txt_Transport_DDV5.Value, "D", FID, "", cmb_usluga.Value) 'ДДВ 5% Побарувања - **
            End If
            If txt_Transport_DDV18.Value = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "130018", "Фактура бр.: " & txt_transport_brdok.Text, txt_Transport_DDV18.Value, "D", FID, "", cmb_usluga.Value) 'ДДВ 18% Побарувања - **
            End If
        End If
        '---- Трошоци за Осигурување-------------------------------------------------------------------
        If cmb_osiguruvanje.Value = Nothing Then
        Else
            ' Insurance follows the same pattern as transport: the gross amount is credited and
            ' then each nonzero VAT amount is debited.
            If txt_Osig_Iznos.Value = 0 Then
            Else
                If My.Settings.Prg_Fin_Subanalitika = 0 Then ' Subanalitika za 4-ти ниво
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_osiguruvanje.Value, "Фактура бр.: " & txt_osig_brfakture.Text, txt_Osig_Iznos.Value + txt_Osig_Iznos_DDV18.Value + txt_Osig_Iznos_DDV5.Value, "P", FID, "", cmb_usluga.Value)
                Else 'Subanalitika za 6-ти ниво
                    ' Under six-level subanalytics, the insurance account moves to the last
                    ' argument.
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_Analitika.Value, "Фактура бр.: " & txt_osig_brfakture.Text, txt_Osig_Iznos.Value + txt_Osig_Iznos_DDV18.Value + txt_Osig_Iznos_DDV5.Value, "P", FID, "", cmb_osiguruvanje.Value)
                End If
            End If
            ' The insurance 5% VAT is debited only when a nonzero amount was entered.
            If txt_Osig_Iznos_DDV5.Value = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "130005", "Фактура бр.: " & txt_osig_brfakture.Text, txt_Osig_Iznos_DDV5.Value, "D", FID, "", cmb_usluga.Value) 'ДДВ 5% Побарувања - **
            End If
            ' The insurance 18% VAT is debited only when a nonzero amount was entered.
            If txt_Osig_Iznos_DDV18.Value = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "130018", "Фактура бр.: " & txt_osig_brfakture.Text, txt_Osig_Iznos_DDV18.Value, "D", FID, "", cmb_usluga.Value) 'ДДВ 18% Побарувања - **
            End If
        End If
        '---- Други Трошоци--------------------------------------------------------------------------
        If cmb_Drugo.Value = Nothing Then
        Else
            ' Other costs follow the same credit-gross, debit-VAT pattern as transport and
            ' insurance.
            If txt_drugo_iznos.Value = 0 Then
            Else
                If My.Settings.Prg_Fin_Subanalitika = 0 Then ' Subanalitika za 4-ти ниво
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_Drugo.Value, "Фактура бр.: " & txt_drugo_brdok.Text, txt_drugo_iznos.Value + txt_drugo_iznos_DDV18.Value + txt_drugo_iznos_DDV5.Value, "P", FID, "", cmb_usluga.Value)
                Else 'Subanalitika za 6-ти ниво
                    ' Under six-level subanalytics, the account for other costs moves to the last
                    ' argument.
                    Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_Analitika.Value, "Фактура бр.: " & txt_drugo_brdok.Text, txt_drugo_iznos.Value + txt_drugo_iznos_DDV18.Value + txt_drugo_iznos_DDV5.Value, "P", FID, "", cmb_Drugo.Value)
                End If
            End If
            ' The 5% VAT on other costs is debited only when it is nonzero.
            If txt_drugo_iznos_DDV5.Value = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "130005", "Фактура бр.: " & txt_drugo_brdok.Text, txt_drugo_iznos_DDV5.Value, "D", FID, "", cmb_usluga.Value) 'ДДВ 5% Побарувања - **
            End If
            ' The 18% VAT on other costs is debited only when it is nonzero.
            If txt_drugo_iznos_DDV18.Value = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "130018", "Фактура бр.: " & txt_drugo_brdok.Text, txt_drugo_iznos_DDV18.Value, "D", FID, "", cmb_usluga.Value) 'ДДВ 18% Побарувања - **
            End If
        End If
        '---------------------------Trgnuvanje ДДВ Драги трошоци проценти 
        Dim Transport_DDV5_Osnova As Double
        ' The per-rate bases are worked out whether or not a transport account was chosen, and
        ' they feed only the base lines further down.
        Dim Transport_DDV18_Osnova As Double
        '--------------------------------------------------------
        If txt_Transport_DDV18.Value > 0 And txt_Transport_DDV5.Value > 0 Then
            ' When both rates are present, each base is recovered from its VAT amount. For
            ' example, VAT of 50 at 5% gives 50 / 5 * 100 = 1000, and VAT of 180 at 18% gives 180
            ' / 18 * 100 = 1000.
            Transport_DDV5_Osnova = (txt_Transport_DDV5.Value / 5) * 100
            Transport_DDV18_Osnova = (txt_Transport_DDV18.Value / 18) * 100
        ElseIf txt_Transport_DDV18.Value > 0 And txt_Transport_DDV5.Value = 0 Then
            ' When only 18% VAT is present, the whole net transport amount is its base. For
            ' example, an amount of 1000 with 180 VAT gives a base of 1000.
            Transport_DDV18_Osnova = txt_transport_Iznos.Value
            Transport_DDV5_Osnova = 0
        ElseIf txt_Transport_DDV18.Value = 0 And txt_Transport_DDV5.Value > 0 Then
            Transport_DDV5_Osnova = txt_transport_Iznos.Value
            Transport_DDV18_Osnova = 0
        Else
            ' With no transport VAT at either rate, both bases stay 0. This also covers negative
            ' VAT amounts, which match none of the branches above.
            Transport_DDV18_Osnova = 0
            Transport_DDV5_Osnova = 0
        End If
        '----------------------------   Трошоци за Осигурување--------------------------------------
        Dim Osig_DDV5_Osnova As Double
        ' The insurance bases use the same four cases as transport, built from the insurance
        ' fields.
        Dim Osig_DDV18_Osnova As Double
        '--------------------------------------------------------ДДВ Драги Трошоци
        If txt_Osig_Iznos_DDV18.Value > 0 And txt_Osig_Iznos_DDV5.Value > 0 Then
            ' With both rates present, VAT of 36 at 18% gives a base of 200.
            Osig_DDV5_Osnova = (txt_Osig_Iznos_DDV5.Value / 5) * 100
            Osig_DDV18_Osnova = (txt_Osig_Iznos_DDV18.Value / 18) * 100
        ElseIf txt_Osig_Iznos_DDV18.Value > 0 And txt_Osig_Iznos_DDV5.Value = 0 Then
            Osig_DDV5_Osnova = 0
            Osig_DDV18_Osnova = txt_Osig_Iznos.Value
        ElseIf txt_Osig_Iznos_DDV18.Value = 0 And txt_Osig_Iznos_DDV5.Value > 0 Then
            Osig_DDV18_Osnova = 0
            Osig_DDV5_Osnova = txt_Osig_Iznos.Value
        Else
            Osig_DDV18_Osnova = 0
            Osig_DDV5_Osnova = 0
        End If
        ' Trgnuvanje  ДДВ Различни трошоци 
        Dim Drugo_DDV5_Osnova As Double
        ' Other costs split their bases the same way.
        Dim Drugo_DDV18_Osnova As Double
        '--------------------------------------------------------
        If txt_drugo_iznos_DDV18.Value > 0 And txt_drugo_iznos_DDV5.Value > 0 Then
            ' With both rates present, VAT of 10 at 5% gives a base of 200.
            Drugo_DDV5_Osnova = (txt_drugo_iznos_DDV5.Value / 5) * 100
            Drugo_DDV18_Osnova = (txt_drugo_iznos_DDV18.Value / 18) * 100
        ElseIf txt_drugo_iznos_DDV18.Value > 0 And txt_drugo_iznos_DDV5.Value = 0 Then
            Drugo_DDV18_Osnova = (txt_drugo_iznos.Value)
            Drugo_DDV5_Osnova = 0
        ElseIf txt_drugo_iznos_DDV18.Value = 0 And txt_drugo_iznos_DDV5.Value > 0 Then
            Drugo_DDV18_Osnova = 0
            Drugo_DDV5_Osnova = txt_drugo_iznos.Value
        Else
            Drugo_DDV18_Osnova = 0
            Drugo_DDV5_Osnova = 0
        End If
        '------------------Ednaksost na osnovnite sredstva----------------------------------------
        If txt_Osn_5.Value > 0 Or txt_Transport_DDV5.Value > 0 Or txt_Osig_Iznos_DDV5.Value > 0 Or txt_drugo_iznos_DDV5.Value > 0 Then
            ' The 5% base total is the invoice base plus the three cost bases and txt_6695. It is
            ' posted as a debit and then as an identical credit, so the pair always balances.
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "994005", Opis, txt_Osn_5.Value + Transport_DDV5_Osnova + Osig_DDV5_Osnova + Drugo_DDV5_Osnova + txt_6695.Value, "D", FID, "", cmb_usluga.Value) 'Ednaksost na trgnato ДДВ
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "999005", Opis, txt_Osn_5.Value + Transport_DDV5_Osnova + Osig_DDV5_Osnova + Drugo_DDV5_Osnova + txt_6695.Value, "P", FID, "", cmb_usluga.Value) 'Ednaksost na trgnato ДДВ
        End If
        If txt_Osn_0.Value > 0 Then
            ' The zero-rate base gets a debit and an equal credit only when it is positive, and no
            ' cost bases are added to it.
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "994000", Opis, txt_Osn_0.Value, "D", FID, "", cmb_usluga.Value) 'Ednaksost na trgnato ДДВ
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "999000", Opis, txt_Osn_0.Value, "P", FID, "", cmb_usluga.Value) 'Ednaksost na trgnato ДДВ
        End If
        If txt_Osn_10.Value > 0 Then
            ' The 10% base pair contains the invoice base only.
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "994010", Opis, txt_Osn_10.Value, "D", FID, "", cmb_usluga.Value) 'Ednaksost na trgnato ДДВ
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "999010", Opis, txt_Osn_10.Value, "P", FID, "", cmb_usluga.Value) 'Ednaksost na trgnato ДДВ
        End If
        If txt_Osn_18.Value > 0 Or txt_Transport_DDV18.Value > 0 Or txt_Osig_Iznos_DDV18.Value > 0 Or txt_drugo_iznos_DDV18.Value > 0 Then
            ' The 18% total follows the 5% pattern: the invoice base plus the cost bases and
            ' txt_66918. For example, 1000 + 1000 transport + 0 + 0 + 0 posts 2000 on each side.
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "994018", Opis, txt_Osn_18.Value + Transport_DDV18_Osnova + Osig_DDV18_Osnova + Drugo_DDV18_Osnova + txt_66918.Value, "D", FID, "", cmb_usluga.Value) 'Ednaksost na trgnato ДДВ
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "999018", Opis, txt_Osn_18.Value + Transport_DDV18_Osnova + Osig_DDV18_Osnova + Drugo_DDV18_Osnova + txt_66918.Value, "P", FID, "", cmb_usluga.Value) 'Ednaksost na trgnato ДДВ
        End If
        ' For a cash-paid document, the supplier is debited with the same amount and account
        ' layout as the credit posted earlier, so the supplier's balance from this document nets
        ' to zero.
        If chk_Plateno_Kesh.Checked = True Then
            If My.Settings.Prg_Fin_Subanalitika = 0 Then ' Subanalitika za 4-ти ниво 
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_Dobavuvac.Value, Opis, txt_IznosFaktura.Value, "D", FID, cmb_datado.Value, "")
            Else 'Subanalitika za 6-ти ниво 
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, cmb_Analitika.Value, Opis, txt_IznosFaktura.Value, "D", FID, cmb_datado.Value, cmb_Dobavuvac.Value)
            End If
            ' The matching credit for the full invoice amount goes to a fixed account, which the
            ' existing comment labels as the cash desk (Blagajna).
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(DTP_Nalog_VlezniFakturi), DTP_Nalog_VlezniFakturi, "145900", Opis, txt_IznosFaktura.Value, "P", FID, "", cmb_usluga.Value) 'Blagajna 
        End If
    End Sub
End Class
