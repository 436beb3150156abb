Partial Class Rpt_ObveLix_Faktura
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.t_FirIme = New Telerik.Reporting.TextBox()
        Me.t_FirAdresa = New Telerik.Reporting.TextBox()
        Me.t_Ziro = New Telerik.Reporting.TextBox()
        Me.t_KlientIme = New Telerik.Reporting.TextBox()
        Me.t_KlientAdresa = New Telerik.Reporting.TextBox()
        Me.t_BrFakt = New Telerik.Reporting.TextBox()
        Me.t_Datum = New Telerik.Reporting.TextBox()
        Me.t_DatumDo = New Telerik.Reporting.TextBox()
        Me.t_Dolg = New Telerik.Reporting.TextBox()
        Me.t_Naslov = New Telerik.Reporting.TextBox()
        Me.j_0 = New Telerik.Reporting.TextBox()
        Me.j_1 = New Telerik.Reporting.TextBox()
        Me.j_2 = New Telerik.Reporting.TextBox()
        Me.j_3 = New Telerik.Reporting.TextBox()
        Me.j_4 = New Telerik.Reporting.TextBox()
        Me.j_5 = New Telerik.Reporting.TextBox()
        Me.j_6 = New Telerik.Reporting.TextBox()
        Me.f_0 = New Telerik.Reporting.TextBox()
        Me.f_1 = New Telerik.Reporting.TextBox()
        Me.f_2 = New Telerik.Reporting.TextBox()
        Me.f_3 = New Telerik.Reporting.TextBox()
        Me.f_4 = New Telerik.Reporting.TextBox()
        Me.f_5 = New Telerik.Reporting.TextBox()
        Me.f_6 = New Telerik.Reporting.TextBox()
        Me.s_2 = New Telerik.Reporting.TextBox()
        Me.s_4 = New Telerik.Reporting.TextBox()
        Me.s_5 = New Telerik.Reporting.TextBox()
        Me.s_6 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.t_FirIme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.t_FirIme.Name = "t_FirIme"
        Me.t_FirIme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_FirIme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FirIme.Style.Font.Bold = True
        Me.t_FirIme.Value = "=Fields.mat_clean_fakt_FirIme"
        Me.t_FirAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_FirAdresa.Name = "t_FirAdresa"
        Me.t_FirAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_FirAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FirAdresa.Value = "=Fields.mat_clean_fakt_FirAdresa"
        Me.t_Ziro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_Ziro.Name = "t_Ziro"
        Me.t_Ziro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_Ziro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Ziro.Value = "=Fields.mat_clean_fakt_Ziro1 + ""  "" + Fields.mat_clean_fakt_Depo1"
        Me.t_KlientIme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.t_KlientIme.Name = "t_KlientIme"
        Me.t_KlientIme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_KlientIme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_KlientIme.Value = "=Fields.mat_clean_fakt_KlientIme"
        Me.t_KlientAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.t_KlientAdresa.Name = "t_KlientAdresa"
        Me.t_KlientAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_KlientAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_KlientAdresa.Value = "=Fields.mat_clean_fakt_KlientAdresa + "" "" + Fields.mat_clean_fakt_KlientMesto"
        Me.t_BrFakt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.t_BrFakt.Name = "t_BrFakt"
        Me.t_BrFakt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_BrFakt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_BrFakt.Value = "=Fields.mat_clean_fakt_BrFakt"
        Me.t_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.t_Datum.Name = "t_Datum"
        Me.t_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_Datum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Datum.Value = "=Fields.mat_clean_fakt_Datum"
        Me.t_DatumDo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.t_DatumDo.Name = "t_DatumDo"
        Me.t_DatumDo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_DatumDo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_DatumDo.Value = "=Fields.mat_clean_fakt_DatumDo"
        Me.t_Dolg.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(4.0R))
        Me.t_Dolg.Name = "t_Dolg"
        Me.t_Dolg.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_Dolg.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Dolg.Value = "=Fields.mat_clean_fakt_Dolg"
        Me.t_Naslov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.7R))
        Me.t_Naslov.Name = "t_Naslov"
        Me.t_Naslov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.t_Naslov.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Naslov.Style.Font.Bold = True
        Me.t_Naslov.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Naslov.Value = "ФАКТУРА"
        Me.j_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.6000000000000005R))
        Me.j_0.Name = "j_0"
        Me.j_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_0.Style.Font.Bold = True
        Me.j_0.Value = "Рб"
        Me.j_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(5.6000000000000005R))
        Me.j_1.Name = "j_1"
        Me.j_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_1.Style.Font.Bold = True
        Me.j_1.Value = "Опис"
        Me.j_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(5.6000000000000005R))
        Me.j_2.Name = "j_2"
        Me.j_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_2.Style.Font.Bold = True
        Me.j_2.Value = "Без ДДВ"
        Me.j_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.3R), Telerik.Reporting.Drawing.Unit.Cm(5.6000000000000005R))
        Me.j_3.Name = "j_3"
        Me.j_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_3.Style.Font.Bold = True
        Me.j_3.Value = "ДДВ %"
        Me.j_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.700000000000001R), Telerik.Reporting.Drawing.Unit.Cm(5.6000000000000005R))
        Me.j_4.Name = "j_4"
        Me.j_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_4.Style.Font.Bold = True
        Me.j_4.Value = "ДДВ"
        Me.j_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.700000000000001R), Telerik.Reporting.Drawing.Unit.Cm(5.6000000000000005R))
        Me.j_5.Name = "j_5"
        Me.j_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_5.Style.Font.Bold = True
        Me.j_5.Value = "Износ"
        Me.j_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.100000000000001R), Telerik.Reporting.Drawing.Unit.Cm(5.6000000000000005R))
        Me.j_6.Name = "j_6"
        Me.j_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_6.Style.Font.Bold = True
        Me.j_6.Value = "Вкупно"
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.2R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_FirIme, Me.t_FirAdresa, Me.t_Ziro, Me.t_KlientIme, Me.t_KlientAdresa, Me.t_BrFakt, Me.t_Datum, Me.t_DatumDo, Me.t_Dolg, Me.t_Naslov, Me.j_0, Me.j_1, Me.j_2, Me.j_3, Me.j_4, Me.j_5, Me.j_6})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.f_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_0.Name = "f_0"
        Me.f_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_0.Value = "=Fields.mat_clean_fakt_Rbr"
        Me.f_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_1.Name = "f_1"
        Me.f_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_1.Value = "=Fields.mat_clean_fakt_TroshOpis"
        Me.f_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_2.Name = "f_2"
        Me.f_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_2.Format = "{0:#,##0.00}"
        Me.f_2.Value = "=Fields.mat_clean_fakt_IznosBezDDV"
        Me.f_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_3.Name = "f_3"
        Me.f_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_3.Value = "=Fields.mat_clean_fakt_DDVStapka"
        Me.f_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.700000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_4.Name = "f_4"
        Me.f_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_4.Format = "{0:#,##0.00}"
        Me.f_4.Value = "=Fields.mat_clean_fakt_DDVIzlez"
        Me.f_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.700000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_5.Name = "f_5"
        Me.f_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_5.Format = "{0:#,##0.00}"
        Me.f_5.Value = "=Fields.mat_clean_fakt_IznosSoDDV"
        Me.f_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.100000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_6.Name = "f_6"
        Me.f_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_6.Format = "{0:#,##0.00}"
        Me.f_6.Value = "=Fields.mat_clean_fakt_Vkupno"
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.55R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.f_0, Me.f_1, Me.f_2, Me.f_3, Me.f_4, Me.f_5, Me.f_6})
        Me.detail.Name = "detail"
        Me.s_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_2.Name = "s_2"
        Me.s_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_2.Style.Font.Bold = True
        Me.s_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_2.Format = "{0:#,##0.00}"
        Me.s_2.Value = "=Sum(Fields.mat_clean_fakt_IznosBezDDV)"
        Me.s_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.700000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_4.Name = "s_4"
        Me.s_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_4.Style.Font.Bold = True
        Me.s_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_4.Format = "{0:#,##0.00}"
        Me.s_4.Value = "=Sum(Fields.mat_clean_fakt_DDVIzlez)"
        Me.s_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.700000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_5.Name = "s_5"
        Me.s_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_5.Style.Font.Bold = True
        Me.s_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_5.Format = "{0:#,##0.00}"
        Me.s_5.Value = "=Sum(Fields.mat_clean_fakt_IznosSoDDV)"
        Me.s_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.100000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_6.Name = "s_6"
        Me.s_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_6.Style.Font.Bold = True
        Me.s_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_6.Format = "{0:#,##0.00}"
        Me.s_6.Value = "=Sum(Fields.mat_clean_fakt_Vkupno)"
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.s_2, Me.s_4, Me.s_5, Me.s_6})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.Name = "Rpt_ObveLix_Faktura"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents t_FirIme As Telerik.Reporting.TextBox
    Friend WithEvents t_FirAdresa As Telerik.Reporting.TextBox
    Friend WithEvents t_Ziro As Telerik.Reporting.TextBox
    Friend WithEvents t_KlientIme As Telerik.Reporting.TextBox
    Friend WithEvents t_KlientAdresa As Telerik.Reporting.TextBox
    Friend WithEvents t_BrFakt As Telerik.Reporting.TextBox
    Friend WithEvents t_Datum As Telerik.Reporting.TextBox
    Friend WithEvents t_DatumDo As Telerik.Reporting.TextBox
    Friend WithEvents t_Dolg As Telerik.Reporting.TextBox
    Friend WithEvents t_Naslov As Telerik.Reporting.TextBox
    Friend WithEvents j_0 As Telerik.Reporting.TextBox
    Friend WithEvents j_1 As Telerik.Reporting.TextBox
    Friend WithEvents j_2 As Telerik.Reporting.TextBox
    Friend WithEvents j_3 As Telerik.Reporting.TextBox
    Friend WithEvents j_4 As Telerik.Reporting.TextBox
    Friend WithEvents j_5 As Telerik.Reporting.TextBox
    Friend WithEvents j_6 As Telerik.Reporting.TextBox
    Friend WithEvents f_0 As Telerik.Reporting.TextBox
    Friend WithEvents f_1 As Telerik.Reporting.TextBox
    Friend WithEvents f_2 As Telerik.Reporting.TextBox
    Friend WithEvents f_3 As Telerik.Reporting.TextBox
    Friend WithEvents f_4 As Telerik.Reporting.TextBox
    Friend WithEvents f_5 As Telerik.Reporting.TextBox
    Friend WithEvents f_6 As Telerik.Reporting.TextBox
    Friend WithEvents s_2 As Telerik.Reporting.TextBox
    Friend WithEvents s_4 As Telerik.Reporting.TextBox
    Friend WithEvents s_5 As Telerik.Reporting.TextBox
    Friend WithEvents s_6 As Telerik.Reporting.TextBox
End Class
