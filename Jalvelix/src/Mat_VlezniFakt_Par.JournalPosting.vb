' Builds the journal lines for an invoice entered on this form by calling
' Funkcionet_Perbashketa.Nalog_stavka once per line, with "D" or "P" as the side. krijo_Nalog
' reads the form's combos and numeric editors. It chooses the set of lines from
' My.Settings.Firma_EdbMK and the first three characters of the selling-point combo, and it skips
' any optional line whose amount editor holds zero. Every line shares the same journal type 100,
' the same label, the invoice-date month as journal number, and the FID field. Option Compare Text
' makes the Select Case string matches below text comparisons rather than binary ones.
Option Compare Text

Imports System.Data.SqlClient
Imports System.Drawing
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinGrid
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.Data
Imports Telerik.WinControls
Imports Telerik.WinControls.Primitives
Imports System.Management
Imports Telerik.WinControls.UI.Export
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class Mat_VlezniFakt_Par

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Passed unchanged as an argument to every Nalog_stavka call in krijo_Nalog, so all lines
    ''' posted in one call carry the same value; nothing shown here assigns it.
    ''' </summary>
    Private FID As String
    
#Region " Windows Form Designer generated code "


#End Region
    ''' <summary>
    ''' Journal number shared by every line of a posting; krijo_Nalog overwrites it on each call
    ''' with the month of the invoice date, so it is always 1 to 12 after that call.
    ''' </summary>
    Private BR_NALOG As Integer

    ''' <summary>
    ''' The combo's value serves two purposes: its first three characters select the posting branch,
    ''' and the full value is the debit account of the first line and the last argument of most
    ''' lines.
    ''' </summary>
    Friend WithEvents cmb_ProdMesto1 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_Dobavuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txt_fakturabr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cmb_data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txt_IznosFaktura As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Pren_DDV_5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Pren_DDV_18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_nab_5_1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_nab_18_1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_18_3 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents M_5_3 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmb_datado As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents cmb_Analitika As Infragistics.Win.UltraWinGrid.UltraCombo

    ''' <summary>
    ''' BRDOK appears only in the "ПЛТ Бр.:" description, for example 42 gives "ПЛТ Бр.: 42". The
    ''' return-document branch replaces that description, so there BRDOK has no effect on the posted
    ''' lines.
    ''' </summary>
    Public Sub krijo_Nalog(ByVal BRDOK As Integer)
        ' CDate throws if the date editor is empty or holds a value that cannot convert. No line
        ' is posted before this point, so a failure here leaves nothing half written.
        Dim datum As DateTime = CDate(cmb_data.Value)
        Dim opis As String
        ' The cash-paid checkbox selects the description prefix here and, at the end of the
        ' method, whether the extra settlement lines are added.
        If chk_Plateno_Kesh.Checked Then
            opis = "Фискална - " & txt_fakturabr.Text
        Else
            opis = "Фактура - " & txt_fakturabr.Text
        End If
        Dim opisPlt As String = "ПЛТ Бр.: " & CStr(BRDOK)
        Dim prodMesto As String
        ' Both descriptions are overwritten when the document type starts with "663", so the
        ' cash-or-invoice prefix chosen above is discarded in that case. Substring(0, 3) throws
        ' ArgumentOutOfRangeException if the value's text is shorter than three characters, and it
        ' throws NullReferenceException if no value is selected.
        Select Case cmb_vrsta_Dok.Value.ToString().Substring(0, 3)
            Case "663"
                opis = "Повратница - " & txt_fakturabr.Text
                opisPlt = "Повратница - " & txt_fakturabr.Text
        End Select
        ' Same three-character rule as the document type; a prefix that is neither "660" nor "663"
        ' matches no inner Case, so the main block posts nothing.
        prodMesto = cmb_ProdMesto1.Value.ToString().Substring(0, 3)
        ' Example: an invoice dated 15 March gives journal number 3, so every invoice posted in
        ' March lands in journal 3 regardless of BRDOK.
        BR_NALOG = datum.Month
        ' Value 1 posts the full set of lines, including the tax lines and the paired lines. Value
        ' 0 posts only the selling-point debit, the supplier credit and the M_V_1 credit. Any
        ' other value posts nothing here, but the cash block after this Select still runs.
        Select Case My.Settings.Firma_EdbMK
            Case 1
                Select Case prodMesto
                    Case "660"
                        ' Opening debit of M_V_4 to the selling-point account itself, using the
                        ' payment description; every branch of both firm settings starts with this
                        ' line.
                        Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_ProdMesto1.Value), opisPlt, CDbl(M_V_4.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                        ' Each of the three tax-rate amounts is debited to its own fixed account
                        ' only when nonzero. A zero means that rate does not apply to the invoice,
                        ' and skipping it avoids an empty journal line.
                        If txt_Pren_DDV_5.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "130005", opis, CDbl(txt_Pren_DDV_5.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If txt_Pren_DDV_10.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "130010", opis, CDbl(txt_Pren_DDV_10.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If txt_Pren_DDV_18.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "130018", opis, CDbl(txt_Pren_DDV_18.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        ' With the setting at 0, the supplier value is the account and the last
                        ' argument is empty. Otherwise cmb_Analitika becomes the account and the
                        ' supplier moves to the last argument. Only the supplier lines pass the
                        ' due date from cmb_datado; all other lines pass an empty string there.
                        ' The full invoice amount is credited here.
                        If My.Settings.Prg_Fin_Subanalitika = 0 Then
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_Dobavuvac.Value), opis, CDbl(txt_IznosFaktura.Value), "P", FID, CStr(cmb_datado.Value), "")
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_Analitika.Value), opis, CDbl(txt_IznosFaktura.Value), "P", FID, CStr(cmb_datado.Value), CStr(cmb_Dobavuvac.Value))
                        End If
                        ' M_V_1 is credited to whatever account cmb_marza holds, with the payment
                        ' description; it is skipped when zero.
                        If M_V_1.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_marza.Value), opisPlt, CDbl(M_V_1.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        ' Each nonzero purchase amount posts a matched pair: a debit to the 994xxx
                        ' account and a credit of the same amount to the 999xxx account with the
                        ' same suffix. The pair therefore nets to zero within the journal. For
                        ' example, txt_nab_5_1 = 250 gives D 250 on "994005" and P 250 on
                        ' "999005".
                        If txt_nab_0_1.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "994000", opis, CDbl(txt_nab_0_1.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "999000", opis, CDbl(txt_nab_0_1.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If txt_nab_5_1.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "994005", opis, CDbl(txt_nab_5_1.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "999005", opis, CDbl(txt_nab_5_1.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If txt_nab_10_1.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "994010", opis, CDbl(txt_nab_10_1.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "999010", opis, CDbl(txt_nab_10_1.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If txt_nab_18_1.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "994018", opis, CDbl(txt_nab_18_1.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "999018", opis, CDbl(txt_nab_18_1.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                    ' This branch repeats the "660" lines and adds three conditional credits from
                    ' M_5_3, M_10_3 and M_18_3 to the 664xxx accounts. These credits use the
                    ' payment description.
                    Case "663"
                        Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_ProdMesto1.Value), opisPlt, CDbl(M_V_4.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                        If txt_Pren_DDV_5.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "130005", opis, CDbl(txt_Pren_DDV_5.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If txt_Pren_DDV_10.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "130010", opis, CDbl(txt_Pren_DDV_10.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If txt_Pren_DDV_18.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "130018", opis, CDbl(txt_Pren_DDV_18.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If My.Settings.Prg_Fin_Subanalitika = 0 Then
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_Dobavuvac.Value), opis, CDbl(txt_IznosFaktura.Value), "P", FID, CStr(cmb_datado.Value), "")
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_Analitika.Value), opis, CDbl(txt_IznosFaktura.Value), "P", FID, CStr(cmb_datado.Value), CStr(cmb_Dobavuvac.Value))
                        End If
                        If M_V_1.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_marza.Value), opisPlt, CDbl(M_V_1.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        ' Only this "663" branch reads the M_x_3 editors. Under the "660" prefix,
                        ' or when Firma_EdbMK is 0, their values are ignored.
                        If M_5_3.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "664005", opisPlt, CDbl(M_5_3.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If M_10_3.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "664010", opisPlt, CDbl(M_10_3.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If M_18_3.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "664018", opisPlt, CDbl(M_18_3.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If txt_nab_0_1.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "994000", opis, CDbl(txt_nab_0_1.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "999000", opis, CDbl(txt_nab_0_1.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If txt_nab_5_1.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "994005", opis, CDbl(txt_nab_5_1.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "999005", opis, CDbl(txt_nab_5_1.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If txt_nab_10_1.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "994010", opis, CDbl(txt_nab_10_1.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "999010", opis, CDbl(txt_nab_10_1.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                        If txt_nab_18_1.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "994018", opis, CDbl(txt_nab_18_1.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "999018", opis, CDbl(txt_nab_18_1.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                End Select
            ' The reduced set has no tax-rate debits, no 664xxx credits and no 994/999 pairs. The
            ' "660" and "663" cases here post identical lines.
            Case 0
                Select Case prodMesto
                    Case "660"
                        Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_ProdMesto1.Value), opisPlt, CDbl(M_V_4.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                        If My.Settings.Prg_Fin_Subanalitika = 0 Then
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_Dobavuvac.Value), opis, CDbl(txt_IznosFaktura.Value), "P", FID, CStr(cmb_datado.Value), "")
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_Analitika.Value), opis, CDbl(txt_IznosFaktura.Value), "P", FID, CStr(cmb_datado.Value), CStr(cmb_Dobavuvac.Value))
                        End If
                        If M_V_1.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_marza.Value), opisPlt, CDbl(M_V_1.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                    Case "663"
                        Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_ProdMesto1.Value), opisPlt, CDbl(M_V_4.Value), "D", FID, "", CStr(cmb_ProdMesto1.Value))
                        If My.Settings.Prg_Fin_Subanalitika = 0 Then
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_Dobavuvac.Value), opis, CDbl(txt_IznosFaktura.Value), "P", FID, CStr(cmb_datado.Value), "")
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_Analitika.Value), opis, CDbl(txt_IznosFaktura.Value), "P", FID, CStr(cmb_datado.Value), CStr(cmb_Dobavuvac.Value))
                        End If
                        If M_V_1.Value = 0 Then
                        Else
                            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_marza.Value), opisPlt, CDbl(M_V_1.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
                        End If
                End Select
        End Select
        ' Runs after the main Select whatever branch was taken. It debits the supplier, or the
        ' analytic account when sub-analytics are on, with the same account and amount as the
        ' earlier credit. For example, an invoice of 1000 gets P 1000 and then D 1000 on the
        ' supplier, which nets to zero. If the main block posted no supplier credit, this debit
        ' stands alone.
        If chk_Plateno_Kesh.Checked Then
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_Dobavuvac.Value), opis, CDbl(txt_IznosFaktura.Value), "D", FID, CStr(cmb_datado.Value), "")
            Else
                Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, CStr(cmb_Analitika.Value), opis, CDbl(txt_IznosFaktura.Value), "D", FID, CStr(cmb_datado.Value), CStr(cmb_Dobavuvac.Value))
            End If
            ' Balancing credit of the full invoice amount to the fixed account "145900". Together
            ' with the debit above, the cash lines add equal debit and credit totals.
            Funkcionet_Perbashketa.Nalog_stavka(100, "Влезни Фактури", BR_NALOG, Funkcionet_Perbashketa.krijo_Dita_Fund(datum), datum, "145900", opis, CDbl(txt_IznosFaktura.Value), "P", FID, "", CStr(cmb_ProdMesto1.Value))
        End If
    End Sub
    
End Class
