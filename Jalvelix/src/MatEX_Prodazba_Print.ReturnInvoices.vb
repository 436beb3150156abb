' Builds and previews two return documents on this form's ReportViewer1. Print_PovratFaktura loads
' the lines of customer document Par_FID from mat_stavki_out and sets the title and signer from
' Par_LlojDokumenti. It fills a per-rate VAT summary from the Prod_ totals read after each
' MeriteDhenatSumat call, then applies language texts, the month/year fields, the footer choice
' and the hiding of zero-VAT rows, in that order. Print_PovratDobavuvac previews a supplier return
' from mat_stavki_in with only a title set. Both read the form's Par_ fields, so those must be set
' before either method is called, and both finish by replacing the viewer's report source. Option
' Compare Text makes the string tests on language codes and document types case-insensitive.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Drawing

Imports System.Drawing.Printing

Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

    'Print povratnicaFaktura 
    Public Sub Print_PovratFaktura()
        ' DDV_5 and DDV_18 feed only the reverse-charge note. They stay 0 unless Firma_EdbMK = 1,
        ' so in the other branch the note prints 0.00 for both rates.
        Dim DDV_5 As Double = 0
        ' Both are Double, so the percentage arithmetic below keeps fractions until N2 formatting
        ' rounds them for display.
        Dim DDV_18 As Double = 0
        ' This returns one row per item of document Par_FID. The comma join with klient keeps only
        ' items whose Mat_Stavki_Out_Kupuvac_ID matches a Klient_ID.
        Dim SQLQueri As String = " SELECT  Mat_Stavki_Out_ID, " _
                                & "Mat_Stavki_Out_ProdMesto, " _
                                & "Mat_Stavki_Out_Kupuvac, " _
                                & "Mat_Stavki_Out_TipDok, " _
                                & "Mat_Stavki_Out_Datum, " _
                                & "Mat_Stavki_Out_Rok, " _
                                & "Mat_Stavki_Out_DatumDO, " _
                                & "Mat_Stavki_Out_BrDok, " _
                                & "Mat_Stavki_Out_BrFakt, " _
                                & "Mat_Stavki_Out_Clen32, " _
                                & "Mat_Stavki_Out_Rbr, " _
                                & "Mat_Stavki_Out_Sifra, " _
                                & "Mat_Stavki_Out_Naziv, " _
                                & "Mat_Stavki_Out_EdMera, " _
                                & "Mat_Stavki_Out_Kolicina, " _
                                & "Mat_Stavki_Out_CenaBezDDV, " _
                                & "Mat_Stavki_Out_CenaSoDDV, " _
                                & "Mat_Stavki_Out_RabatPos, " _
                                & "Mat_Stavki_Out_RabatDen, " _
                                & "Mat_Stavki_Out_ProCenaBezDDV, " _
                                & "Mat_Stavki_Out_ProCenaSoDDV, " _
                                & "Mat_Stavki_Out_IznosBezDDV, " _
                                & "Mat_Stavki_Out_IznosSoDDV, " _
                                & "Mat_Stavki_Out_PresDDV, " _
                                & "Mat_Stavki_Out_Usluga, " _
                                & " Mat_Stavki_Out_DDVStapka, " _
                                & "Mat_Stavki_Out_FID, " _
                                & "Mat_Stavki_Out_User, " _
                                & "Mat_Stavki_Out_DateTimeRec, " _
                                & "Mat_Stavki_Out_BrKasa, " _
                                & "Mat_Stavki_Out_Save, " _
                                & "Mat_Stavki_Out_Storno, " _
                                & "Mat_Stavki_Out_Nacin, " _
                                & "Mat_Stavki_Out_DatumKasa, " _
                                & "Mat_Stavki_Out_Kasa_CC, " _
                                & "Mat_Stavki_Rest_Pershkrimi, " _
                                & "Mat_Stavki_Rest_Gati, " _
                                & "Mat_Stavki_Rest_GatiDateTime, " _
                                & "Mat_Stavki_Rest_PorGati, " _
                                & "Mat_Stavki_Rest_PorGatiDateTime, " _
                                & "Mat_Stavki_IntMagacin, " _
                                & "Mat_Stavki_Out_Opis, " _
                                & "Mat_Stavki_Out_Dev_ArtEmri, " _
                                & "Mat_Stavki_Out_Dev_Valuta, " _
                                & "Mat_Stavki_Out_Dev_Kurs, " _
                                & "Mat_Stavki_Out_Dev_Cena, " _
                                & "Mat_Stavki_Out_Dev_Iznos, " _
                                & "Mat_Stavki_Out_Klient_Emri, " _
                                & "Mat_Stavki_Out_Klient_Adresa, " _
                                & "Mat_Stavki_Out_Klient_Mesto, " _
                                & "Mat_Stavki_Out_Dev_NetoKgr, " _
                                & "Mat_Stavki_Out_Dev_BrutoKgr, " _
                                & " Mat_Stavki_Out_Dev_NrPelet, " _
                                & "Mat_Stavki_Out_Dev_Brtablica, " _
                                & "Mat_Stavki_Out_Art_Opis, " _
                                & "Mat_Stavki_Out_GUI, " _
                                & "Mat_Stavki_Out_Plateno, " _
                                & "Mat_Stavki_Out_Analitic, " _
                                & "Mat_Stavki_Out_PaketKol, " _
                                & "Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, Mat_Stavki_Out_Kir_Mesto, " _
                                & "Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, " _
                                & "Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina, Mat_Stavki_Out_KlientID, " _
                                & " (select art.Art_ID from art where art.Art_NrIntern = Mat_Stavki_Out_Sifra) as Art_ID, " _
                                & "IF (ISNULL((SELECT prg_user.User_Potpis " _
                                     & "FROM prg_user " _
                                     & "WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User )),(NULL),(SELECT prg_user.User_Potpis " _
                                & "FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User" & vbTab & ")) AS potpis, " _
                                & "mat_stavki_out.Mat_Stavki_Out_Opis_Faktura , Mat_Stavki_Out_Col_Serija, Mat_Stavki_Out_Col_Rok, " _
                                & "(SELECT CONCAT(komerc.Komerc_Emri, ' ', komerc.Komerc_Mbiemri, '- ' , komerc.Komerc_Tel) from komerc WHERE komerc.Komerc_ID = mat_stavki_out.Mat_Stavki_Out_Komercialist) as komercialist,   klient.Klient_NrTatimor " _
                                & "FROM " & vbTab _
                                & "mat_stavki_out, klient WHERE Mat_Stavki_Out_Kupuvac_ID = Klient_ID AND  " _
                                & "Mat_Stavki_Out_FID = @FID; "

        ' Each call builds a fresh report instance, so nothing set on an earlier preview carries
        ' into this one.
        Dim Mat_EX_Print_Faktura = New Mat_EX_Print_Faktura

        ' The provider name tells the Telerik SqlDataSource to use the MySQL connector.
        Mat_EX_Print_Faktura.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Mat_EX_Print_Faktura.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ' The Text command type makes SelectCommand run as raw SQL rather than as a stored
        ' procedure name.
        Mat_EX_Print_Faktura.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Mat_EX_Print_Faktura.RPT_SQL.SelectCommand = SQLQueri
        ' The document key is bound as a string parameter and is never spliced into the SQL text.
        Mat_EX_Print_Faktura.RPT_SQL.Parameters.Add("@FID", DbType.String, Par_FID)

        ' The title and the signer caption both come from shared helpers keyed on
        ' Par_LlojDokumenti. The same value later decides whether the month and year fields show.
        Mat_EX_Print_Faktura.t_J_NazivDok.Value = Funkcionet_Perbashketa._kthe_Print_Titullin(Par_LlojDokumenti)
        Mat_EX_Print_Faktura.t_J_Tekst_Potpisnik.Value = Funkcionet_Perbashketa._kthe_Print_Potpisnikun(Par_LlojDokumenti)

        ' This is a Telerik expression evaluated per row, joining the customer's place and tax
        ' number with a space.
        Mat_EX_Print_Faktura.txt_KupVendiTel.Value = "=Fields.Mat_Stavki_Out_Klient_Mesto + ' ' + Fields.Klient_NrTatimor"

        ' Only the value 1 gives the full breakdown over the 0, 5, 8, 18 and 10 percent rates. Any
        ' other value takes the Else branch, which prints a single zero-rate base.
        If My.Settings.Firma_EdbMK = 1 Then
            ' Each rate block reads the Prod_ fields right after its own MeriteDhenatSumat call.
            ' The call has to stay ahead of the lines that print that rate.
            MeriteDhenatSumat(Par_FID, 0)
            Mat_EX_Print_Faktura.txt_Osn0.Value = Prod_VredBezDDV0.ToString("N2")
            ' The 0% rate carries no VAT, so its VAT box is a literal zero formatted like the
            ' other amounts.
            Mat_EX_Print_Faktura.txt_ddvOsn0.Value = 0.ToString("N2")

            ' For the 0% row the left-hand total is the base alone, because there is no VAT to
            ' add.
            Mat_EX_Print_Faktura.txt_VkupnoDDV0levo.Value = Prod_VredBezDDV0.ToString("N2")


            ' The second argument matches the suffix of the Prod_ fields read right after the
            ' call.
            MeriteDhenatSumat(Par_FID, 5)
            Mat_EX_Print_Faktura.txt_Osn5.Value = Prod_VredBezDDV5.ToString("N2")
            ' The note amount is recomputed from the base rather than taken from Prod_DDV5. For
            ' example, a base of 200.00 gives 200 * 5 / 100 = 10.00.
            DDV_5 = (Prod_VredBezDDV5 * 5) / 100
            ' The VAT box shows Prod_DDV5 as left by the call, while DDV_5 above feeds only the
            ' reverse-charge note.
            Mat_EX_Print_Faktura.txt_ddvOsn5.Value = Prod_DDV5.ToString("N2")
            ' The left-hand total for the rate is base plus VAT. For example, a base of 200.00
            ' with VAT 10.00 prints 210.00.
            Mat_EX_Print_Faktura.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")
            Mat_EX_Print_Faktura.txt_DDV5.Value = Prod_DDV5.ToString("N2")


            ' The 8% rate follows the same pattern but has no note amount, because the note names
            ' only 5% and 18%.
            MeriteDhenatSumat(Par_FID, 8)
            Mat_EX_Print_Faktura.txt_Osn8.Value = Prod_VredBezDDV8.ToString("N2")
            Mat_EX_Print_Faktura.txt_ddvOsn8.Value = Prod_DDV8.ToString("N2")
            Mat_EX_Print_Faktura.txt_VkupnoDDV8levo.Value = (Prod_VredBezDDV8 + Prod_DDV8).ToString("N2")
            Mat_EX_Print_Faktura.txt_DDV8.Value = Prod_DDV8.ToString("N2")


            MeriteDhenatSumat(Par_FID, 18)
            Mat_EX_Print_Faktura.txt_Osn18.Value = Prod_VredBezDDV18.ToString("N2")
            ' This works the same way as the 5% note amount. For example, a base of 1000.00 gives
            ' 180.00.
            DDV_18 = (Prod_VredBezDDV18 * 18) / 100
            Mat_EX_Print_Faktura.txt_ddvOsn18.Value = Prod_DDV18.ToString("N2")
            Mat_EX_Print_Faktura.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")
            Mat_EX_Print_Faktura.txt_DDV18.Value = Prod_DDV18.ToString("N2")


            ' The 10% rate also fills all four boxes and, like 8%, is left out of the note.
            MeriteDhenatSumat(Par_FID, 10)
            Mat_EX_Print_Faktura.txt_Osn10.Value = Prod_VredBezDDV10.ToString("N2")
            Mat_EX_Print_Faktura.txt_ddvOsn10.Value = Prod_DDV10.ToString("N2")
            Mat_EX_Print_Faktura.txt_VkupnoDDV10levo.Value = (Prod_VredBezDDV10 + Prod_DDV10).ToString("N2")
            Mat_EX_Print_Faktura.txt_DDV10.Value = Prod_DDV10.ToString("N2")


            ' The 0% base counts toward the total base but adds nothing to the total VAT.
            Mat_EX_Print_Faktura.txt_VkupOsn.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV8 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")
            ' Total VAT leaves out the 0% rate. For example, 180.00 at 18% plus 10.00 at 5% prints
            ' 190.00.
            Mat_EX_Print_Faktura.txt_vkupOsnDDV.Value = (Prod_DDV5 + Prod_DDV8 + Prod_DDV18 + Prod_DDV10).ToString("N2")

            ' The grand total is all bases plus all VAT amounts. For example, 1000 + 200 at 18%
            ' and 5% gives 1000 + 180 + 200 + 10 = 1390.00.
            Mat_EX_Print_Faktura.txt_VkupnoVkupnoLevo.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV8 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV8 + Prod_DDV18 + Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")
            ' The payable amount is the same sum as the left-hand grand total, passed through
            ' NUmDec2 with the Firma_RumbDec setting.
            Mat_EX_Print_Faktura.txt_VkupnoPlat.Value = Funkcionet_Perbashketa.NUmDec2((Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV8 + Prod_DDV5 + Prod_DDV8 + Prod_DDV18 + Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0), My.Settings.Firma_RumbDec).ToString("N2")
        Else

            ' Without the EdbMK breakdown, only the zero-rate base is fetched, and it is written
            ' into the 18% boxes.
            MeriteDhenatSumat(Par_FID, 0)
            ' For example, a zero-rate base of 500.00 prints as 500.00 in both the 18% base and
            ' 18% total boxes, with 0.00 as VAT.
            Mat_EX_Print_Faktura.txt_Osn18.Value = Prod_VredBezDDV0.ToString("N2")
            Mat_EX_Print_Faktura.txt_ddvOsn18.Value = 0.ToString("N2")

            Mat_EX_Print_Faktura.txt_VkupnoDDV18levo.Value = Prod_VredBezDDV0.ToString("N2")
            ' These zero texts feed the hiding checks further down. The 5% and 10% rows get
            ' hidden, but the 18% check also requires Firma_EdbMK = 1, so here the 18% row stays
            ' visible and carries the zero-rate base.
            Mat_EX_Print_Faktura.txt_DDV18.Value = 0.ToString("N2")
            Mat_EX_Print_Faktura.txt_DDV5.Value = 0.ToString("N2")
            Mat_EX_Print_Faktura.txt_DDV10.Value = 0.ToString("N2")
            ' This branch passes the base through rumb, while the breakdown branch uses NUmDec2
            ' with Firma_RumbDec.
            Mat_EX_Print_Faktura.txt_VkupnoPlat.Value = Funkcionet_Perbashketa.rumb(Prod_VredBezDDV0).ToString("N2")

        End If

        ' Par_Clen32 = 0 hides the reverse-charge note. Any other value shows it.
        If Par_Clen32 = 0 Then
            ' The text is blanked as well as hidden, so nothing from the report's design prints in
            ' that place.
            Mat_EX_Print_Faktura.t_J_Cen32.Value = " "
            Mat_EX_Print_Faktura.t_J_Cen32.Visible = False
        Else
            ' Only MK and MKSQ set the note text. For other language settings the box stays
            ' visible with whatever text it already has.
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"
                    ' CR+LF puts the amounts on their own line. With bases of 200.00 at 5% and
                    ' 1000.00 at 18%, the amounts print as 10.00 and 180.00.
                    Mat_EX_Print_Faktura.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & Chr(13) & Chr(10) & " ДДВ 5%= " & DDV_5.ToString("N2") & " и ДДВ 18%= " & DDV_18.ToString("N2") & " ."
                Case "MKSQ"
                    ' The bilingual note uses three lines: Macedonian text, Albanian text, then
                    ' both amounts under combined labels.
                    Mat_EX_Print_Faktura.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & Chr(13) & Chr(10) & "Transferim i TVSH sipas nenit 32-a pika (1) te LTVSH, dhe shfrytëzuesi bëhet TVSH obligues në vlerë prej: " & Chr(13) & Chr(10) & "    ДДВ/TVSH 5%= " & DDV_5.ToString("N2") & "       ДДВ/TVSH 18%= " & DDV_18.ToString("N2") & " ."
            End Select
        End If


        ' This method hides the outstanding-debt caption and value unconditionally, while
        ' Print_Pro_Faktura fills that value.
        Mat_EX_Print_Faktura.t_J_ZaostanatDolg.Visible = False
        Mat_EX_Print_Faktura.t_ZaostanatDolgData.Visible = False

        ' A language code other than MK, SQ or MKSQ leaves the closing text unchanged.
        Select Case My.Settings.Prg_Print_Jazik
            ' A plain Case value matches the same way as Case Is = in Print_Pro_Faktura, and
            ' Option Compare Text still applies.
            Case "MK"
                Mat_EX_Print_Faktura.t_J_TekstiPosht.Value = "Горенаведените Артикли се вратени од купувачот"

            Case "SQ"
                Mat_EX_Print_Faktura.t_J_TekstiPosht.Value = "Artikujt më lart janë të kthyera nga blerësi."

            Case "MKSQ"
                Mat_EX_Print_Faktura.t_J_TekstiPosht.Value = "Горенаведените Артикли се вратени од купувачот / Artikujt më lart janë të kthyera nga blerësi. "

        End Select

        ' MEsec Godina 
        If Par_LlojDokumenti = "FK" Then
            ' FK and ISP hide the month and year captions and data, as does any unlisted type.
            ' Only FKMES shows them.
            Mat_EX_Print_Faktura.t_J_Mesec.Visible = False
            Mat_EX_Print_Faktura.t_J_Godina.Visible = False
            Mat_EX_Print_Faktura.t_MesecData.Visible = False
            Mat_EX_Print_Faktura.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "ISP" Then
            Mat_EX_Print_Faktura.t_J_Mesec.Visible = False
            Mat_EX_Print_Faktura.t_J_Godina.Visible = False
            Mat_EX_Print_Faktura.t_MesecData.Visible = False
            Mat_EX_Print_Faktura.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "FKMES" Then
            ' FKMES is the one document type that shows all four month and year boxes.
            Mat_EX_Print_Faktura.t_J_Mesec.Visible = True
            Mat_EX_Print_Faktura.t_J_Godina.Visible = True
            Mat_EX_Print_Faktura.t_MesecData.Visible = True
            Mat_EX_Print_Faktura.t_GodinaData.Visible = True

        Else
            Mat_EX_Print_Faktura.t_J_Mesec.Visible = False
            Mat_EX_Print_Faktura.t_J_Godina.Visible = False
            Mat_EX_Print_Faktura.t_MesecData.Visible = False
            Mat_EX_Print_Faktura.t_GodinaData.Visible = False

        End If
        'Za FOOTER Panelot
        If My.Settings.Prg_Print_Footer = 1 Then
            ' When Prg_Print_Footer is 1, the report footer is collapsed to zero height and its
            ' panel hidden, and the page footer also prints on the first page.
            Mat_EX_Print_Faktura.ReportFooterSection1.Height = New Unit(0, UnitType.Cm)
            Mat_EX_Print_Faktura.Panel_report_Footer.Visible = False
            Mat_EX_Print_Faktura.PageFooterSection1.PrintOnFirstPage = True

        Else
            ' Otherwise the page footer is collapsed and hidden and Footer_Panel is hidden, so
            ' only the report footer can show.
            Mat_EX_Print_Faktura.Footer_Panel.Visible = False
            Mat_EX_Print_Faktura.PageFooterSection1.Height = New Unit(0, UnitType.Cm)
            Mat_EX_Print_Faktura.PageFooterSection1.Visible = False

        End If

        ' These checks read the text set in the rate blocks above, so they must run after them. A
        ' rate's row is hidden only when its formatted VAT text equals zero formatted with N2 in
        ' the current culture.
        If Mat_EX_Print_Faktura.txt_DDV5.Value = 0.ToString("N2") Then
            ' Every box of the 5% row is hidden together (VAT, caption, base, VAT on base,
            ' left-hand total), so no half-empty row remains.
            Mat_EX_Print_Faktura.txt_DDV5.Visible = False
            Mat_EX_Print_Faktura.t_J_Down_DDV5.Visible = False
            Mat_EX_Print_Faktura.TextBox85.Visible = False
            Mat_EX_Print_Faktura.txt_Osn5.Visible = False
            Mat_EX_Print_Faktura.txt_ddvOsn5.Visible = False
            Mat_EX_Print_Faktura.txt_VkupnoDDV5levo.Visible = False
        End If
        ' The Else branch above never sets txt_DDV8, so in that case this check compares whatever
        ' value the report already holds.
        If Mat_EX_Print_Faktura.txt_DDV8.Value = 0.ToString("N2") Then
            Mat_EX_Print_Faktura.txt_DDV8.Visible = False
            Mat_EX_Print_Faktura.t_J_Down_DDV8.Visible = False
            Mat_EX_Print_Faktura.TextBox9.Visible = False

            Mat_EX_Print_Faktura.txt_Osn8.Visible = False
            Mat_EX_Print_Faktura.txt_ddvOsn8.Visible = False
            Mat_EX_Print_Faktura.txt_VkupnoDDV8levo.Visible = False
        End If
        ' The 10% row is hidden by the same rule as the 5% row.
        If Mat_EX_Print_Faktura.txt_DDV10.Value = 0.ToString("N2") Then
            Mat_EX_Print_Faktura.txt_DDV10.Visible = False
            Mat_EX_Print_Faktura.t_J_Down_DDV10.Visible = False
            Mat_EX_Print_Faktura.TextBox10.Visible = False

            Mat_EX_Print_Faktura.txt_Osn10.Visible = False
            Mat_EX_Print_Faktura.txt_ddvOsn10.Visible = False
            Mat_EX_Print_Faktura.txt_VkupnoDDV10levo.Visible = False
        End If
        ' The Firma_EdbMK test keeps the 18% boxes visible in the Else branch, where they carry
        ' the zero-rate base with VAT 0.00.
        If My.Settings.Firma_EdbMK = 1 AndAlso Mat_EX_Print_Faktura.txt_DDV18.Value = 0.ToString("N2") Then
            Mat_EX_Print_Faktura.txt_DDV18.Visible = False
            Mat_EX_Print_Faktura.t_J_Down_DDV18.Visible = False
            Mat_EX_Print_Faktura.TextBox86.Visible = False

            Mat_EX_Print_Faktura.txt_Osn18.Visible = False
            Mat_EX_Print_Faktura.txt_ddvOsn18.Visible = False
            Mat_EX_Print_Faktura.txt_VkupnoDDV18levo.Visible = False
        End If

        ' All report properties must be set before the instance is handed to the viewer and
        ' refreshed, because the viewer renders the instance as it stands at that moment.
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        ' The source wraps this configured instance. Any change made after this point would have
        ' to happen before RefreshReport to appear.
        instanceReportSource.ReportDocument = Mat_EX_Print_Faktura
        ' BringToFront and Visible put the viewer above the form's other controls before the
        ' preview is shown.
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ' The query runs and the pages are built during this call, using the parameters bound
        ' above.
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Previews a supplier return built from the mat_stavki_in lines that match both Par_BrDOk and
    ''' Par_FID. It uses the same ReportViewer1 and the same source handoff as Print_PovratFaktura,
    ''' but has no VAT summary.
    ''' </summary>
    Public Sub Print_PovratDobavuvac()
        ' In the query, address and place first look up the customer by Klient_Konto and use the
        ' Klient_Konto_Sub match only when that first lookup yields NULL. Product name and sales
        ' point name come from scalar lookups on the item code and Mat_ST_IN_Pr1.
        Dim SQL_Road_PovratnicaDobavuvac As String
        ' This returns the lines of one incoming document, selected by both BrDok and FID. The
        ' supplier name comes from the analytic account first and falls back to the customer whose
        ' Klient_Konto_Sub matches.
        SQL_Road_PovratnicaDobavuvac = " SELECT mat_stavki_in.Mat_ST_IN_BrDok,IFNULL((SELECT konplan_anal.Anal_Emri " _
                                & "FROM konplan_anal " _
                                & "WHERE Anal_konto = mat_stavki_in.Mat_ST_IN_Dobavuvac) , (SELECT klient.Klient_Emri " _
                                & "from klient " _
                                & "WHERE klient.Klient_Konto_Sub = mat_stavki_in.Mat_ST_IN_Dobavuvac)) AS DobavuvacEmri, " _
                                & " IF( (SELECT klient.Klient_Rruga " _
                                      & "FROM klient " _
                                      & "Where klient.Klient_Konto = Mat_ST_IN_Dobavuvac) IS NULL , " _
                                      & " (SELECT klient.Klient_Rruga " _
                                      & "FROM klient " _
                                      & "Where klient.Klient_Konto_Sub = Mat_ST_IN_Dobavuvac) , " _
                                      & "(SELECT klient.Klient_Rruga " _
                                      & "FROM klient " _
                                      & "Where klient.Klient_Konto = Mat_ST_IN_Dobavuvac)) AS DobavuvacAdresa, " _
                                & " IF( (SELECT klient.Klient_Vendi " _
                                      & "FROM klient " _
                                      & "Where klient.Klient_Konto = Mat_ST_IN_Dobavuvac) IS NULL , " _
                                      & " (SELECT klient.Klient_Vendi " _
                                      & "FROM klient " _
                                      & "Where klient.Klient_Konto_Sub = Mat_ST_IN_Dobavuvac) , " _
                                      & "(SELECT klient.Klient_Vendi " _
                                      & "FROM klient " _
                                      & "Where klient.Klient_Konto = Mat_ST_IN_Dobavuvac)) AS DobavuvacMesto, " _
                                & " mat_stavki_in.Mat_ST_IN_Dobavuvac, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Datum, " _
                                & "mat_stavki_in.Mat_ST_IN_Pr1, (Select njesia_pune.NjesiaPune_Emri from njesia_pune WHERE NjesiaPune_Konto = mat_stavki_in.Mat_ST_IN_Pr1) AS ImeProdMesto, mat_stavki_in.Mat_ST_IN_Rbr, " _
                                & " mat_stavki_in.Mat_ST_IN_Sifra, (SELECT art.Art_Emri " _
                                & "FROM art " _
                                & "Where Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra) AS Art_Naziv, mat_stavki_in.Mat_ST_IN_EdMera, " _
                                & "mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, " _
                                & "mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " _
                                & " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_KIznosSoDDV, " _
                                & "(SELECT prg_user.User_Potpis " _
                                & "FROM prg_user " _
                                & "WHERE prg_user.User_ID = mat_stavki_in.Mat_ST_IN_User" & vbTab & ") AS potpis " _
                                & "FROM mat_stavki_in  " _
                                & "WHERE Mat_ST_IN_BrDok = @BrDok   AND " _
                                & "Mat_ST_IN_FID = @FID; "
        ' This uses a different report class than the customer return, so the field names it binds
        ' are the aliases in the query above, such as DobavuvacEmri and Art_Naziv.
        Dim Mat_EX_PovratnicaDobavuvac = New Mat_EX_PovratnicaDob
        Mat_EX_PovratnicaDobavuvac.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Mat_EX_PovratnicaDobavuvac.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        Mat_EX_PovratnicaDobavuvac.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Mat_EX_PovratnicaDobavuvac.RPT_SQL.SelectCommand = SQL_Road_PovratnicaDobavuvac
        ' BrDok is bound as Int64 and FID as a string, matching how Print_PovratFaktura binds FID.
        Mat_EX_PovratnicaDobavuvac.RPT_SQL.Parameters.Add("@BrDok", DbType.Int64, Par_BrDOk)
        ' A line is printed only when both BrDok and FID match. If either parameter has no
        ' matching rows, the report renders with no lines.
        Mat_EX_PovratnicaDobavuvac.RPT_SQL.Parameters.Add("@FID", DbType.String, Par_FID)


        ' Only the title is set here. The supplier return has no VAT breakdown, footer or language
        ' handling.
        Mat_EX_PovratnicaDobavuvac.t_J_NazivDok.Value = Funkcionet_Perbashketa._kthe_Print_Titullin(Par_LlojDokumenti)

        ' This is the same handoff as in the other print methods. Every report setting is finished
        ' before the instance is wrapped.
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Mat_EX_PovratnicaDobavuvac
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ' Setting ReportSource replaces whatever any other print method of this form last showed
        ' in ReportViewer1. This call then renders the supplier return.
        ReportViewer1.RefreshReport()
    End Sub


End Class
