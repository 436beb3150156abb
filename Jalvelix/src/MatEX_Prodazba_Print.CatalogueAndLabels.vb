' Builds Telerik reports from the MySQL database and previews them inside this form: a product
' catalogue, a delivery note, an invoice calculation, five ticket layouts, a stock listing and a
' cash-receipt slip. Every method takes the same path: create the report, point its SQL data
' source at My.Settings.DBConnStr with a text query, fill header boxes from the company settings
' and the logo, then hand the report to ReportViewer1 in print-preview mode. Several methods read
' form-level values (par_DatumOD, par_DatumDO, Par_FID, Par_LlojDokumenti, Par_Mesec, Par_RPT_SQL,
' Par_BrDOk), and the caller must set these before the call. Option Compare Text makes the string
' comparisons here case-insensitive.
Option Compare Text
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D
Imports Infragistics.Win.UltraWinGrid
Imports System.Text.RegularExpressions
Imports Infragistics.Win.Misc
Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Previews the item catalogue from every row of art_kat_printi. The query has no WHERE clause,
    ''' so whatever that table holds when the method runs is what prints.
    ''' </summary>
    Public Sub Katalog_artikli_Print()

        Dim SqlStr As String


        ' The item name is aliased to Art_Emri, while the other columns keep their table names.
        ' The report binds its fields by these column names, so a change to an alias or column
        ' here needs the matching change in the report's field expressions.
        SqlStr = " SELECT art_kat_printi.art_kat_print_rbr, art_kat_printi.art_kat_print_art_id, art_kat_printi.art_kat_print_art_nrintern, art_kat_print_art_emri AS Art_Emri , " & _
                 "art_kat_print_art_model , art_kat_printi.art_kat_print_art_ddv, art_kat_printi.art_kat_print_art_grupa, art_kat_printi.art_kat_print_art_edmera, " & _
                 "art_kat_printi.art_kat_print_art_Procena, art_kat_printi.art_kat_print_art_ProcenaDDV, art_kat_printi.art_kat_print_art_Nabcena, " & _
                 "art_kat_printi.art_kat_print_art_NabCenaDDV, " & _
                 "art_kat_printi.art_kat_print_art_PlanCena, " & _
                 "art_kat_printi.art_kat_print_art_MK, art_kat_printi.art_kat_print_art_Usluga " & _
                 "FROM art_kat_printi "


        ' The data source is only configured here. No query runs until RefreshReport renders the
        ' report.
        Dim report As New Rpt_Mat_Katart()
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = SqlStr
        report.txt_EmriFirme.Value = My.Settings.Firma_Emri
        report.txt_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        report.txt_email.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
        report.txt_FZiro1.Value = My.Settings.Firma_Ziro1
        report.txt_FDeponent1.Value = My.Settings.Firma_Depo1
        ' When Firma_EdbMK is 0, the tax number prints as stored. Any other value adds a prefix,
        ' so a stored EDB of 4030 prints as "MK 4030".
        If My.Settings.Firma_EdbMK = 0 Then
            report.txt_FEDB.Value = My.Settings.Firma_EDB
        Else
            report.txt_FEDB.Value = "MK " & My.Settings.Firma_EDB
        End If

        ' The logo file is named after the company name setting and must exist in AppStartup.
        ' LoadLogo throws if the file is missing, and then no preview is shown.
        report.PictureBox1.Value = LoadLogo()

        ' The InstanceReportSource wraps the report object configured above. The viewer therefore
        ' renders this instance, with the values already set, instead of building a new one.
        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report

        ' The viewer is brought to the front and made visible so that it sits on top of the form's
        ' other controls. RefreshReport must come last because it renders with whatever source and
        ' view mode are set at that point. Each call replaces the report already in the viewer.
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()


    End Sub


    ''' <summary>
    ''' Previews the delivery note from every row of mat_findok_print.
    ''' </summary>
    Public Sub Print_Mat_Ispratnica()

        Dim SqlStr As String

        Dim report As New Rpt_MAT_Ispratnica_Print
        ' The date range is not part of the query. par_DatumOD and par_DatumDO only fill the
        ' header text boxes below, so the table must already hold just the rows to print.
        SqlStr = " SELECT * FROM mat_findok_print "
        report.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        report.RptSQL.ConnectionString = My.Settings.DBConnStr
        report.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report.RptSQL.SelectCommand = SqlStr


        report.emrifirmes.Value = My.Settings.Firma_Emri
        report.txt_edb.Value = My.Settings.Firma_EDB

        report.tdatumod.Value = par_DatumOD
        report.tdatumdo.Value = par_DatumDO

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Previews the invoice calculation for the single document selected by Par_FID. Settings and
    ''' form values choose the cost columns and whether the normative subreport appears.
    ''' </summary>
    Public Sub Print_Mat_Presmetka_Faktura()

        Dim SqlStr As String
        ' Under Option Compare Text, this also matches "dfk". For this document type, the VAT rate
        ' comes from a correlated subquery on the item's tax type in art and llojtatimesh, aliased
        ' to Mat_Stavki_Out_DDVStapka. The other branch reads the rate stored on the line instead.
        ' Here a literal 0 fills the position where the other branch selects the stored rate.
        If Par_LlojDokumenti = "DFK" Then
            SqlStr = " SELECT Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, " & _
                     "Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, " & _
                     "Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, " & _
                     "Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, " & _
                     "Mat_Stavki_Out_Usluga, 0, " & _
                     "Mat_Stavki_Out_Save, Mat_Stavki_Out_Storno, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Klient_Emri, Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_GUI " & _
                     ", art.Art_Cmimi_Furnizues, Mat_Stavki_Out_Plan_Cena, Mat_Stavki_Out_Plan_Iznos, Mat_Stavki_Out_CenaBezDDV, " & _
                     "Mat_Stavki_Out_Nab_Cena_BezDDV, " & _
                     "(Select llojtatimesh.Tatim_Perqin FROM art, llojtatimesh WHERE art.Art_NrIntern = Mat_Stavki_Out_Sifra AND Art_Tatim_ID = llojtatimesh.Tatim_ID) as Mat_Stavki_Out_DDVStapka " & _
                     " FROM mat_stavki_out  , art WHERE art.Art_NrIntern = Mat_Stavki_Out_Sifra AND " & _
                     " mat_stavki_out.Mat_Stavki_Out_FID = @FID;"
        Else
            ' Both queries join art on the internal item number, so any line whose
            ' Mat_Stavki_Out_Sifra has no match in art does not appear.
            SqlStr = " SELECT Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, " & _
                     "Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, " & _
                     "Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, " & _
                     "Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, " & _
                     "Mat_Stavki_Out_Usluga, Mat_Stavki_Out_DDVStapka, " & _
                     "Mat_Stavki_Out_Save, Mat_Stavki_Out_Storno, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Klient_Emri, Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_GUI " & _
                     ", art.Art_Cmimi_Furnizues, Mat_Stavki_Out_Plan_Cena, Mat_Stavki_Out_Plan_Iznos, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_Nab_Cena_BezDDV " & _
                     " FROM mat_stavki_out  , art WHERE art.Art_NrIntern = Mat_Stavki_Out_Sifra AND " & _
                     " mat_stavki_out.Mat_Stavki_Out_FID = @FID;"
        End If

        Dim report As New Mat_EX_Print_Faktura_Presmetka()
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = SqlStr
        ' @FID is bound as a parameter rather than concatenated into the text. If(Par_FID, "")
        ' substitutes an empty string when Par_FID is Nothing, so the parameter always has a
        ' value.
        report.RPT_SQL.Parameters.Add("@FID", System.Data.DbType.String, If(Par_FID, ""))
        ' Setting 3 replaces the report's design-time cost expressions with plan price and plan
        ' amount and zeroes the VAT breakdown boxes. It also makes TextBox27 the net sales minus
        ' the plan amount: net lines totalling 1000 with plan amounts of 800 give 200. Any other
        ' value leaves the expressions designed into the report.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            report.t_nabcenaBezDDV.Value = "=Fields.Mat_Stavki_Out_Plan_Cena"
            report.t_nabIznosBezDDV.Value = "=Fields.Mat_Stavki_Out_Plan_Iznos"
            report.TextBox28.Value = "=SUM(Fields.Mat_Stavki_Out_Plan_Iznos)"
            report.TextBox30.Value = "0"
            report.TextBox31.Value = "0"
            report.n_Izn5.Value = "0"
            report.n_iznos18.Value = "0"
            report.n_iznos18ddv.Value = "0"
            report.n_iznos5ddv.Value = "0"
            report.TextBox9.Value = "=SUM(Fields.Mat_Stavki_Out_Plan_Iznos)"
            report.TextBox27.Value = "=SUM(Fields.Mat_Stavki_Out_IznosBezDDV) - SUM(Fields.Mat_Stavki_Out_Plan_Iznos)"
        End If

        ' When Par_Mesec is 1, the normative subreport is shown. Its query reads all of
        ' mat_normativ_sasia, not only this document's rows.
        If Par_Mesec = 1 Then
            report.SubReport1.Visible = True
            report.RpT_Normativ_Sasia_Faktura1.RPTSQL.ProviderName = "MySql.Data.MySqlClient"
            report.RpT_Normativ_Sasia_Faktura1.RPTSQL.ConnectionString = My.Settings.DBConnStr
            report.RpT_Normativ_Sasia_Faktura1.RPTSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
            ' Quantities are summed per Norm_Sifra, and the amount is that sum times Norm_Cena.
            ' For example, quantities 2 and 3 at a price of 10 give a quantity of 5 and an amount
            ' of 50.
            report.RpT_Normativ_Sasia_Faktura1.RPTSQL.SelectCommand = "SELECT Norm_ID, Norm_Sifra, Norm_Ime, Norm_EdMera, Sum(Norm_Kolicina) as Norm_Kolicina, Norm_Cena, Sum(Norm_Kolicina) * Norm_Cena as Norm_Iznos FROM mat_normativ_sasia GROUP BY Norm_Sifra"
        Else
            ' The subreport is hidden and its ReportSource is also cleared, so it is not processed
            ' at all.
            report.SubReport1.Visible = False
            report.SubReport1.ReportSource = Nothing
        End If

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' The five ticket methods differ only in the report class, which fixes the label layout. Each
    ''' prints from every row of art_tiket, so a change to the selected columns must be made in all
    ''' five.
    ''' </summary>
    Public Sub Print_TiketaS_40_8_8_21_21()

        Dim SqlStr As String

        SqlStr = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"


        Dim report As New MatEX_PLT_Ticket_Print_40_8_8_21_21()
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = SqlStr
        ' If LoadLogo throws here, the method exits before the viewer is touched, and the previous
        ' preview stays on screen.
        report.PictureBox1.Value = LoadLogo()

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()


    End Sub


    Public Sub Print_TiketaS_44_9_8_9_10()

        Dim SqlStr As String

        SqlStr = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"


        Dim report As New MatEX_PLT_Ticket_Print_44_9_8_9_10()
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = SqlStr
        report.PictureBox1.Value = LoadLogo()

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

    Public Sub Print_TiketaS_40_0_0_0_0_0()

        Dim SqlStr As String

        SqlStr = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"


        Dim report As New MatEX_PLT_Ticket_Print_40_0_0_0_0_0()
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = SqlStr
        report.PictureBox1.Value = LoadLogo()

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' This method and the next use the barcode report classes, with the same query as the plain
    ''' ticket layouts.
    ''' </summary>
    Public Sub Print_TiketaB_40_0_0_0_0_0()

        Dim SqlStr As String

        SqlStr = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"


        Dim report As New MatEX_PLT_Ticket_Print_Barcode_40_0_0_0_0_0()
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = SqlStr
        report.PictureBox1.Value = LoadLogo()

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

    Public Sub Print_TiketaB_40_8_8_21_21()

        Dim SqlStr As String

        SqlStr = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"


        Dim report As New MatEX_PLT_Ticket_Print_Barcode_40_8_8_21_21()
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = SqlStr
        report.PictureBox1.Value = LoadLogo()

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Runs the caller's query from Par_RPT_SQL as is. Its columns must therefore match the fields
    ''' that Rpt_Rest_Zaliha_Browse binds.
    ''' </summary>
    Public Sub Print_Zaliha_Na_Artikli_Rest()

        Dim report As New Rpt_Rest_Zaliha_Browse()

        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = Par_RPT_SQL
        report.txt_EmriFirme.Value = My.Settings.Firma_Emri
        report.txt_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        report.txt_email.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
        report.txt_FZiro1.Value = My.Settings.Firma_Ziro1
        report.txt_FDeponent1.Value = My.Settings.Firma_Depo1
        If My.Settings.Firma_EdbMK = 0 Then
            report.txt_FEDB.Value = My.Settings.Firma_EDB
        Else
            report.txt_FEDB.Value = "MK " & My.Settings.Firma_EDB
        End If

        ' The two dates appear only as header text and do not filter the query, so the range must
        ' already be built into Par_RPT_SQL.
        report.t_Data_OD.Value = par_DatumOD
        report.t_Data_Do.Value = par_DatumDO
        report.PictureBox1.Value = LoadLogo()


        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()


    End Sub


    ''' <summary>
    ''' Previews the cash-receipt slip from the caller's query in Par_RPT_SQL. The company header
    ''' and logo are filled into two sets of boxes with identical values, so both copies show the
    ''' same header.
    ''' </summary>
    Public Sub Print_KasaPrimiOBVELIX()

        Dim SqlStr As String
        SqlStr = Par_RPT_SQL
        Dim report As New Mat_EX_RPT_Finansisko_KasaPrimiOBVELIX()
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = SqlStr

        report.t_FEmriFirmes.Value = My.Settings.Firma_Emri
        report.t_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        report.t_Femail.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
        report.t_FDeponent.Value = My.Settings.Firma_Depo1
        ' In this report, the tax number always prints without the "MK " prefix, whatever
        ' Firma_EdbMK holds.
        report.txt_FEDB.Value = My.Settings.Firma_EDB
        report.PictureBox1.Value = LoadLogo()

        report.t_FEmriFirmes2.Value = My.Settings.Firma_Emri
        report.t_FAdresa2.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        report.t_Femail2.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
        report.t_FDeponent2.Value = My.Settings.Firma_Depo1
        report.txt_FEDB2.Value = My.Settings.Firma_EDB
        report.PictureBox2.Value = LoadLogo()
        ' When Par_BrDOk is positive, both cash-box number boxes are bound to the Kasabr field, so
        ' the caller's query must then return a Kasabr column. Otherwise, the boxes keep the value
        ' designed into the report.
        If Par_BrDOk > 0 Then
            report.txt_KasaBr.Value = "= Fields.Kasabr"
            report.txt_KasaBr1.Value = "= Fields.Kasabr"
        End If


        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()


    End Sub

End Class
