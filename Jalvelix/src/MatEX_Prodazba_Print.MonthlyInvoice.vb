' Builds Telerik invoice and financial reports and shows them in print preview on this form. Each
' public method creates a report object and points its SQL data source at the MySQL connection
' from settings, using the query held in Par_RPT_SQL. It then fills text boxes from settings,
' form-level parameters and VAT totals, and hands the report to ReportViewer1 through an
' InstanceReportSource. The invoice methods read the shared Prod_* values right after each call to
' MeriteDhenatSumat_By_GUI with a rate, so those calls and the reads after them must keep their
' order. Option Compare Text makes the string tests below case-insensitive, so values such as
' "fkmes" or "mk" also match.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing.Printing
Imports BarcodeLib
Imports Infragistics.Win.UltraWinToolbars
Imports System.Data.SqlClient


Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.XmlSerialization 

Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the standard invoice report with VAT totals, the reverse-charge note, the outstanding
    ''' debt and the month/year fields, then applies the footer setting and opens the preview.
    ''' Par_RPT_SQL, Par_LlojDokumenti, Par_GUI, Par_Clen32 and Par_ZaostanatDolg are read here, so
    ''' they must hold the values for this document before the call.
    ''' </summary>
    Public Sub Mesecna_Faktura()

        ' The query text goes to the data source unchanged. It runs when the viewer renders the
        ' report, not here.
        Dim dSQL As String = Par_RPT_SQL

        Dim rep As New Mat_EX_Print_Faktura()


        ' The provider name selects the MySQL ADO.NET provider behind Telerik's SqlDataSource. The
        ' Text command type makes SelectCommand a raw SQL statement rather than a procedure name.
        rep.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        rep.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        rep.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        rep.RPT_SQL.SelectCommand = dSQL

        ' The title and signer text both depend on the document-type code, so a new code needs
        ' handling in those two helpers.
        rep.t_J_NazivDok.Value = _kthe_Print_Titullin(Par_LlojDokumenti)
        rep.t_J_Tekst_Potpisnik.Value = _kthe_Print_Potpisnikun(Par_LlojDokumenti)

        ' These locals hold VAT computed here from the base alone, separately from Prod_DDV5 and
        ' Prod_DDV18. They feed only the reverse-charge text, and they stay 0 when Firma_EdbMK is
        ' not 1.
        Dim _Prod_DDV5 As Double = 0
        Dim _Prod_DDV18 As Double = 0

        ' With Firma_EdbMK = 1 the amounts are split into 5% and 18% bases with their VAT.
        ' Otherwise the whole amount is shown as the zero-rate base with no VAT.
        If My.Settings.Firma_EdbMK = 1 Then

            Call MeriteDhenatSumat_By_GUI(Par_GUI, 5)
            rep.txt_Osn5.Value = Prod_VredBezDDV5.ToString("N2")
            ' Example: a 5% base of 1000 gives 1000 * 5 / 100 = 50 here. The text boxes, however,
            ' show Prod_DDV5 as set by the call above.
            _Prod_DDV5 = Prod_VredBezDDV5 * 5 / 100
            rep.txt_ddvOsn5.Value = Prod_DDV5.ToString("N2")
            rep.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")
            rep.txt_DDV5.Value = Prod_DDV5.ToString("N2")


            Call MeriteDhenatSumat_By_GUI(Par_GUI, 18)
            rep.txt_Osn18.Value = Prod_VredBezDDV18.ToString("N2")
            ' Example: a base of 2000 gives 2000 * 18 / 100 = 360 for the reverse-charge text.
            _Prod_DDV18 = Prod_VredBezDDV18 * 18 / 100
            rep.txt_ddvOsn18.Value = Prod_DDV18.ToString("N2")
            rep.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")
            rep.txt_DDV18.Value = Prod_DDV18.ToString("N2")

            ' These totals cover only the 5% and 18% bases and their VAT. The zero-rate base is
            ' added only in the payable total below.
            rep.txt_VkupOsn.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5).ToString("N2")
            rep.txt_vkupOsnDDV.Value = (Prod_DDV5 + Prod_DDV18).ToString("N2")
            rep.txt_VkupnoVkupnoLevo.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV18).ToString("N2")


            ' The rate-0 call supplies Prod_VredBezDDV0. The two left-side totals are written
            ' again after it, so the report shows whatever the 5% and 18% fields hold once this
            ' call returns.
            Call MeriteDhenatSumat_By_GUI(Par_GUI, 0)
            rep.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")
            rep.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")


            ' The payable total adds all three bases and both VAT amounts before rumb is applied.
            ' Example: 1000 + 2000 + 500 + 50 + 360 = 3910.
            rep.txt_VkupnoPlat.Value = rumb(Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV0 + Prod_DDV5 + Prod_DDV18).ToString("N2")


        Else

            ' Only the rate-0 call is made here. Its base is placed in the 18% slots, with the VAT
            ' fields set to zero. The 5% base and the overall base/VAT totals are not set in this
            ' branch, so they keep the report's design values.
            Call MeriteDhenatSumat_By_GUI(Par_GUI, 0)
            rep.txt_Osn18.Value = Prod_VredBezDDV0.ToString("N2")
            ' Converting the integer 0 with "N2" yields zero with two decimals, formatted by the
            ' current culture.
            rep.txt_ddvOsn18.Value = Convert.ToInt32(0).ToString("N2")
            rep.txt_VkupnoDDV18levo.Value = Prod_VredBezDDV0.ToString("N2")
            rep.txt_DDV18.Value = Convert.ToInt32(0).ToString("N2")
            rep.txt_DDV5.Value = Convert.ToInt32(0).ToString("N2")
            rep.txt_VkupnoPlat.Value = rumb(Prod_VredBezDDV0).ToString("N2")

        End If

        ' A zero Par_Clen32 hides the reverse-charge note. Any other value shows it.
        If Par_Clen32 = 0 Then
            rep.t_J_Cen32.Value = " "
            rep.t_J_Cen32.Visible = False

        Else

            ' Only "MK" and "MKSQ" produce text. Any other language setting leaves the field at
            ' its design value while it stays visible. The MKSQ text adds an Albanian line after
            ' the Macedonian one.
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"
                    rep.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbCrLf & " ДДВ 5%= " & _Prod_DDV5.ToString("N2") & " и ДДВ 18%= " & _Prod_DDV18.ToString("N2") & " ."
                Case "MKSQ"
                    rep.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbCrLf &
                                      "Transferim i TVSH sipas nenit 32-a pika (1) te LTVSH, dhe shfrytëzuesi bëhet TVSH obligues në vlerë prej:    ДДВ/TVSH 5%= " & _Prod_DDV5.ToString("N2") & "       ДДВ/TVSH 18%= " & _Prod_DDV18.ToString("N2") & " ."

            End Select
        End If

        ' The outstanding-debt amount is printed with two decimals regardless of document type.
        rep.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")


        ' Only "FKMES" shows the month and year labels and values. "FK", "ISP" and every other
        ' code hide all four.
        If Par_LlojDokumenti = "FK" Then

            rep.t_J_Mesec.Visible = False
            rep.t_J_Godina.Visible = False
            rep.t_MesecData.Visible = False
            rep.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "ISP" Then

            rep.t_J_Mesec.Visible = False
            rep.t_J_Godina.Visible = False
            rep.t_MesecData.Visible = False
            rep.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "FKMES" Then

            rep.t_J_Mesec.Visible = True
            rep.t_J_Godina.Visible = True
            rep.t_MesecData.Visible = True
            rep.t_GodinaData.Visible = True

        Else

            rep.t_J_Mesec.Visible = False
            rep.t_J_Godina.Visible = False
            rep.t_MesecData.Visible = False
            rep.t_GodinaData.Visible = False

        End If


        ' Setting 1 collapses the report footer to zero height, hides its panel and lets the page
        ' footer print on the first page. Any other value hides the footer panel and collapses and
        ' hides the page footer instead.
        If My.Settings.Prg_Print_Footer = 1 Then

            rep.ReportFooterSection1.Height = New Unit(0, UnitType.Cm)
            rep.Panel_report_Footer.Visible = False
            rep.PageFooterSection1.PrintOnFirstPage = True

        Else
            rep.Footer_Panel.Visible = False
            rep.PageFooterSection1.Height = New Unit(0, UnitType.Cm)
            rep.PageFooterSection1.Visible = False

        End If

        ' LoadLogo throws if the logo named after Firma_Emri is missing. This happens before
        ' the viewer is touched, so no preview appears.
        rep.PictureBox1.Value = LoadLogo()

        ' The report instance is wrapped in an InstanceReportSource so the viewer renders this
        ' already-configured object rather than building a new one.
        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = rep

        ' BringToFront puts the viewer above the form's other controls. RefreshReport triggers
        ' rendering, which is when the SQL query runs.
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()


    End Sub
    ''' <summary>
    ''' Does the same work as Mesecna_Faktura on a different report class, adds two amount fields
    ''' and applies no footer setting. Without the footer step, the report keeps its designed footer
    ''' sections.
    ''' </summary>
    Public Sub Mesecna_Faktura_PP30_Blanco()

        Dim dSQL As String = Par_RPT_SQL

        Dim rep As New Mat_EX_Print_Faktura_PP30_Blanko()


        rep.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        rep.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        rep.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        rep.RPT_SQL.SelectCommand = dSQL

        rep.t_J_NazivDok.Value = _kthe_Print_Titullin(Par_LlojDokumenti)
        rep.t_J_Tekst_Potpisnik.Value = _kthe_Print_Potpisnikun(Par_LlojDokumenti)

        Dim _Prod_DDV5 As Double = 0
        Dim _Prod_DDV18 As Double = 0

        If My.Settings.Firma_EdbMK = 1 Then

            Call MeriteDhenatSumat_By_GUI(Par_GUI, 5)
            rep.txt_Osn5.Value = Prod_VredBezDDV5.ToString("N2")
            ' The same local VAT figure as in Mesecna_Faktura is kept only for the reverse-charge
            ' text.
            _Prod_DDV5 = Prod_VredBezDDV5 * 5 / 100
            rep.txt_ddvOsn5.Value = Prod_DDV5.ToString("N2")
            rep.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")
            rep.txt_DDV5.Value = Prod_DDV5.ToString("N2")


            Call MeriteDhenatSumat_By_GUI(Par_GUI, 18)
            rep.txt_Osn18.Value = Prod_VredBezDDV18.ToString("N2")
            _Prod_DDV18 = Prod_VredBezDDV18 * 18 / 100
            rep.txt_ddvOsn18.Value = Prod_DDV18.ToString("N2")
            rep.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")
            rep.txt_DDV18.Value = Prod_DDV18.ToString("N2")

            rep.txt_VkupOsn.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5).ToString("N2")
            rep.txt_vkupOsnDDV.Value = (Prod_DDV5 + Prod_DDV18).ToString("N2")
            rep.txt_VkupnoVkupnoLevo.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV18).ToString("N2")


            Call MeriteDhenatSumat_By_GUI(Par_GUI, 0)
            rep.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")
            rep.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")


            rep.txt_VkupnoPlat.Value = rumb(Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV0 + Prod_DDV5 + Prod_DDV18).ToString("N2")
            ' The same payable total is written into two amount fields, with "**" before it and "
            ' ден." after it. Example: if rumb returns 3910, an en-US culture gives "**3,910.00
            ' ден.".
            rep.t_Iznos_pp30.Value = "**" & rumb(Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV0 + Prod_DDV5 + Prod_DDV18).ToString("N2") & " ден."
            rep.t_Iznos_pp302.Value = "**" & rumb(Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV0 + Prod_DDV5 + Prod_DDV18).ToString("N2") & " ден."

        Else

            ' Without the 5%/18% split, the three amount fields show only the rate-0 base, passed
            ' through rumb.
            Call MeriteDhenatSumat_By_GUI(Par_GUI, 0)
            rep.txt_Osn18.Value = Prod_VredBezDDV0.ToString("N2")
            rep.txt_ddvOsn18.Value = Convert.ToInt32(0).ToString("N2")
            rep.txt_VkupnoDDV18levo.Value = Prod_VredBezDDV0.ToString("N2")
            rep.txt_DDV18.Value = Convert.ToInt32(0).ToString("N2")
            rep.txt_DDV5.Value = Convert.ToInt32(0).ToString("N2")
            rep.txt_VkupnoPlat.Value = rumb(Prod_VredBezDDV0).ToString("N2")
            rep.t_Iznos_pp30.Value = "**" & rumb(Prod_VredBezDDV0).ToString("N2") & " ден."
            rep.t_Iznos_pp302.Value = "**" & rumb(Prod_VredBezDDV0).ToString("N2") & " ден."


        End If

        ' The reverse-charge amounts here are 0 whenever the Firma_EdbMK branch did not run.
        If Par_Clen32 = 0 Then
            rep.t_J_Cen32.Value = " "
            rep.t_J_Cen32.Visible = False

        Else

            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"
                    rep.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbCrLf & " ДДВ 5%= " & _Prod_DDV5.ToString("N2") & " и ДДВ 18%= " & _Prod_DDV18.ToString("N2") & " ."
                Case "MKSQ"
                    rep.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbCrLf &
                                      "Transferim i TVSH sipas nenit 32-a pika (1) te LTVSH, dhe shfrytëzuesi bëhet TVSH obligues në vlerë prej:    ДДВ/TVSH 5%= " & _Prod_DDV5.ToString("N2") & "       ДДВ/TVSH 18%= " & _Prod_DDV18.ToString("N2") & " ."

            End Select
        End If

        rep.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")


        ' Month and year are visible only for "FKMES", the same as in Mesecna_Faktura.
        If Par_LlojDokumenti = "FK" Then

            rep.t_J_Mesec.Visible = False
            rep.t_J_Godina.Visible = False
            rep.t_MesecData.Visible = False
            rep.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "ISP" Then

            rep.t_J_Mesec.Visible = False
            rep.t_J_Godina.Visible = False
            rep.t_MesecData.Visible = False
            rep.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "FKMES" Then

            rep.t_J_Mesec.Visible = True
            rep.t_J_Godina.Visible = True
            rep.t_MesecData.Visible = True
            rep.t_GodinaData.Visible = True

        Else

            rep.t_J_Mesec.Visible = False
            rep.t_J_Godina.Visible = False
            rep.t_MesecData.Visible = False
            rep.t_GodinaData.Visible = False

        End If


        ' No footer setting follows the logo in this variant, so the footer sections keep their
        ' designed layout.
        rep.PictureBox1.Value = LoadLogo()

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = rep

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()


    End Sub
    ''' <summary>
    ''' Follows Mesecna_Faktura_PP30_Blanco step for step, but fills the Mat_EX_Print_Faktura_PP30
    ''' report. A change to the totals logic has to be made in all three invoice methods to keep
    ''' them consistent.
    ''' </summary>
    Public Sub Mesecna_Faktura_PP30()

        Dim dSQL As String = Par_RPT_SQL

        Dim rep As New Mat_EX_Print_Faktura_PP30()


        rep.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        rep.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        rep.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        rep.RPT_SQL.SelectCommand = dSQL

        rep.t_J_NazivDok.Value = _kthe_Print_Titullin(Par_LlojDokumenti)
        rep.t_J_Tekst_Potpisnik.Value = _kthe_Print_Potpisnikun(Par_LlojDokumenti)

        Dim _Prod_DDV5 As Double = 0
        Dim _Prod_DDV18 As Double = 0

        If My.Settings.Firma_EdbMK = 1 Then

            ' Prod_VredBezDDV5 is read right after this call, so the call must stay before the
            ' reads that follow.
            Call MeriteDhenatSumat_By_GUI(Par_GUI, 5)
            rep.txt_Osn5.Value = Prod_VredBezDDV5.ToString("N2")
            _Prod_DDV5 = Prod_VredBezDDV5 * 5 / 100
            rep.txt_ddvOsn5.Value = Prod_DDV5.ToString("N2")
            rep.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")
            rep.txt_DDV5.Value = Prod_DDV5.ToString("N2")


            Call MeriteDhenatSumat_By_GUI(Par_GUI, 18)
            rep.txt_Osn18.Value = Prod_VredBezDDV18.ToString("N2")
            _Prod_DDV18 = Prod_VredBezDDV18 * 18 / 100
            rep.txt_ddvOsn18.Value = Prod_DDV18.ToString("N2")
            rep.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")
            rep.txt_DDV18.Value = Prod_DDV18.ToString("N2")

            rep.txt_VkupOsn.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5).ToString("N2")
            rep.txt_vkupOsnDDV.Value = (Prod_DDV5 + Prod_DDV18).ToString("N2")
            rep.txt_VkupnoVkupnoLevo.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV18).ToString("N2")


            ' The two left-side totals are rewritten after the rate-0 call, just as in the other
            ' invoice methods.
            Call MeriteDhenatSumat_By_GUI(Par_GUI, 0)
            rep.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")
            rep.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")


            rep.txt_VkupnoPlat.Value = rumb(Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV0 + Prod_DDV5 + Prod_DDV18).ToString("N2")
            ' Both amount fields get the same string built from the full payable total.
            rep.t_Iznos_pp30.Value = "**" & rumb(Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV0 + Prod_DDV5 + Prod_DDV18).ToString("N2") & " ден."
            rep.t_Iznos_pp302.Value = "**" & rumb(Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV0 + Prod_DDV5 + Prod_DDV18).ToString("N2") & " ден."


        Else

            Call MeriteDhenatSumat_By_GUI(Par_GUI, 0)
            rep.txt_Osn18.Value = Prod_VredBezDDV0.ToString("N2")
            rep.txt_ddvOsn18.Value = Convert.ToInt32(0).ToString("N2")
            rep.txt_VkupnoDDV18levo.Value = Prod_VredBezDDV0.ToString("N2")
            rep.txt_DDV18.Value = Convert.ToInt32(0).ToString("N2")
            rep.txt_DDV5.Value = Convert.ToInt32(0).ToString("N2")
            rep.txt_VkupnoPlat.Value = rumb(Prod_VredBezDDV0).ToString("N2")
            ' In the zero-VAT branch, the amount fields use only the rate-0 base.
            rep.t_Iznos_pp30.Value = "**" & rumb(Prod_VredBezDDV0).ToString("N2") & " ден."
            rep.t_Iznos_pp302.Value = "**" & rumb(Prod_VredBezDDV0).ToString("N2") & " ден."


        End If

        If Par_Clen32 = 0 Then
            rep.t_J_Cen32.Value = " "
            rep.t_J_Cen32.Visible = False

        Else

            ' Languages other than "MK" and "MKSQ" leave the note at its design value.
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"
                    rep.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbCrLf & " ДДВ 5%= " & _Prod_DDV5.ToString("N2") & " и ДДВ 18%= " & _Prod_DDV18.ToString("N2") & " ."
                Case "MKSQ"
                    rep.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbCrLf &
                                      "Transferim i TVSH sipas nenit 32-a pika (1) te LTVSH, dhe shfrytëzuesi bëhet TVSH obligues në vlerë prej:    ДДВ/TVSH 5%= " & _Prod_DDV5.ToString("N2") & "       ДДВ/TVSH 18%= " & _Prod_DDV18.ToString("N2") & " ."

            End Select
        End If

        rep.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")


        ' Only "FKMES" makes the month/year fields visible.
        If Par_LlojDokumenti = "FK" Then

            rep.t_J_Mesec.Visible = False
            rep.t_J_Godina.Visible = False
            rep.t_MesecData.Visible = False
            rep.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "ISP" Then

            rep.t_J_Mesec.Visible = False
            rep.t_J_Godina.Visible = False
            rep.t_MesecData.Visible = False
            rep.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "FKMES" Then

            rep.t_J_Mesec.Visible = True
            rep.t_J_Godina.Visible = True
            rep.t_MesecData.Visible = True
            rep.t_GodinaData.Visible = True

        Else

            rep.t_J_Mesec.Visible = False
            rep.t_J_Godina.Visible = False
            rep.t_MesecData.Visible = False
            rep.t_GodinaData.Visible = False

        End If


        ' As in the blanco variant, no footer setting is applied before the preview opens.
        rep.PictureBox1.Value = LoadLogo()

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = rep

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()


    End Sub

    ''' <summary>
    ''' Fills the financial report with the company header from settings and the date range, then
    ''' opens the preview. No VAT totals are computed, so the figures come only from the query in
    ''' Par_RPT_SQL.
    ''' </summary>
    Public Sub Print_Finansisko()

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        Dim rpt As New Mat_EX_RPT_Finansisko()

        Dim dSQL As String = Par_RPT_SQL

        ' The data-source setup is the same as in the invoice methods: MySQL provider, connection
        ' string from settings and a raw SQL text command.
        rpt.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        rpt.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        rpt.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        rpt.RPT_SQL.SelectCommand = dSQL


        'Header
        rpt.t_FEmriFirmes.Value = My.Settings.Firma_Emri
        ' The address line joins street, street number, place and postal code with fixed
        ' separators. Empty settings still leave their separators in place.
        rpt.t_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        rpt.PictureBox1.Value = LoadLogo()
        ' Phone, email and web address are joined into one line with " * " between them.
        rpt.t_Femail.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
        rpt.t_fZiro.Value = My.Settings.Firma_Ziro1
        rpt.t_FDeponent.Value = My.Settings.Firma_Depo1
        ' The "MK " prefix is put in front of the stored company number before printing.
        rpt.txt_FEDB.Value = "MK " & My.Settings.Firma_EDB


        ' The period bounds come from par_DatumOD and par_DatumDO and are shown exactly as they
        ' are held.
        rpt.txt_DatumOD.Value = par_DatumOD
        rpt.txt_DatumDO.Value = par_DatumDO


        ' The report is attached only after all its fields are filled, and the viewer then renders
        ' it in print preview.
        instanceReportSource.ReportDocument = rpt

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()

    End Sub


End Class
