Partial Class Rpt_MatEX_Faktura_Browse
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.txt_FAdresa = New Telerik.Reporting.TextBox()
        Me.txt_FEDB = New Telerik.Reporting.TextBox()
        Me.txt_FZiro1 = New Telerik.Reporting.TextBox()
        Me.txt_FDeponent1 = New Telerik.Reporting.TextBox()
        Me.txt_DatumOD = New Telerik.Reporting.TextBox()
        Me.txt_DatumDO = New Telerik.Reporting.TextBox()
        Me.t_Naslov = New Telerik.Reporting.TextBox()
        Me.j_0 = New Telerik.Reporting.TextBox()
        Me.j_1 = New Telerik.Reporting.TextBox()
        Me.j_2 = New Telerik.Reporting.TextBox()
        Me.j_3 = New Telerik.Reporting.TextBox()
        Me.j_4 = New Telerik.Reporting.TextBox()
        Me.j_5 = New Telerik.Reporting.TextBox()
        Me.j_6 = New Telerik.Reporting.TextBox()
        Me.j_7 = New Telerik.Reporting.TextBox()
        Me.j_8 = New Telerik.Reporting.TextBox()
        Me.j_9 = New Telerik.Reporting.TextBox()
        Me.f_0 = New Telerik.Reporting.TextBox()
        Me.f_1 = New Telerik.Reporting.TextBox()
        Me.f_2 = New Telerik.Reporting.TextBox()
        Me.f_3 = New Telerik.Reporting.TextBox()
        Me.f_4 = New Telerik.Reporting.TextBox()
        Me.f_5 = New Telerik.Reporting.TextBox()
        Me.f_6 = New Telerik.Reporting.TextBox()
        Me.f_7 = New Telerik.Reporting.TextBox()
        Me.f_8 = New Telerik.Reporting.TextBox()
        Me.f_9 = New Telerik.Reporting.TextBox()
        Me.s_7 = New Telerik.Reporting.TextBox()
        Me.s_8 = New Telerik.Reporting.TextBox()
        Me.s_9 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Value = ""
        Me.txt_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_FAdresa.Name = "txt_FAdresa"
        Me.txt_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FAdresa.Value = ""
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FEDB.Value = ""
        Me.txt_FZiro1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_FZiro1.Name = "txt_FZiro1"
        Me.txt_FZiro1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_FZiro1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FZiro1.Value = ""
        Me.txt_FDeponent1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txt_FDeponent1.Name = "txt_FDeponent1"
        Me.txt_FDeponent1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_FDeponent1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FDeponent1.Value = ""
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumOD.Value = ""
        Me.txt_DatumDO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.txt_DatumDO.Name = "txt_DatumDO"
        Me.txt_DatumDO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_DatumDO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumDO.Value = ""
        Me.t_Naslov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.t_Naslov.Name = "t_Naslov"
        Me.t_Naslov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.t_Naslov.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Naslov.Style.Font.Bold = True
        Me.t_Naslov.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Naslov.Value = "ИЗЛЕЗНИ ФАКТУРИ"
        Me.j_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_0.Name = "j_0"
        Me.j_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_0.Style.Font.Bold = True
        Me.j_0.Value = "Орг.ед."
        Me.j_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_1.Name = "j_1"
        Me.j_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_1.Style.Font.Bold = True
        Me.j_1.Value = "Датум"
        Me.j_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_2.Name = "j_2"
        Me.j_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_2.Style.Font.Bold = True
        Me.j_2.Value = "Валута"
        Me.j_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.9R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_3.Name = "j_3"
        Me.j_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_3.Style.Font.Bold = True
        Me.j_3.Value = "Вид"
        Me.j_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.1000000000000005R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_4.Name = "j_4"
        Me.j_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_4.Style.Font.Bold = True
        Me.j_4.Value = "Број"
        Me.j_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.200000000000001R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_5.Name = "j_5"
        Me.j_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_5.Style.Font.Bold = True
        Me.j_5.Value = "Фактура"
        Me.j_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.000000000000002R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_6.Name = "j_6"
        Me.j_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_6.Style.Font.Bold = True
        Me.j_6.Value = "Купувач"
        Me.j_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.8R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_7.Name = "j_7"
        Me.j_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_7.Style.Font.Bold = True
        Me.j_7.Value = "Без ДДВ"
        Me.j_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.8R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_8.Name = "j_8"
        Me.j_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_8.Style.Font.Bold = True
        Me.j_8.Value = "ДДВ"
        Me.j_9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.400000000000002R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_9.Name = "j_9"
        Me.j_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_9.Style.Font.Bold = True
        Me.j_9.Value = "Вкупно"
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.2R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.txt_EmriFirme, Me.txt_FAdresa, Me.txt_FEDB, Me.txt_FZiro1, Me.txt_FDeponent1, Me.txt_DatumOD, Me.txt_DatumDO, Me.t_Naslov, Me.j_0, Me.j_1, Me.j_2, Me.j_3, Me.j_4, Me.j_5, Me.j_6, Me.j_7, Me.j_8, Me.j_9})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.f_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_0.Name = "f_0"
        Me.f_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_0.Value = "=Fields.PR"
        Me.f_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_1.Name = "f_1"
        Me.f_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_1.Format = "{0:dd.MM.yyyy}"
        Me.f_1.Value = "=Fields.DATUM"
        Me.f_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_2.Name = "f_2"
        Me.f_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_2.Format = "{0:dd.MM.yyyy}"
        Me.f_2.Value = "=Fields.DATUMDO"
        Me.f_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_3.Name = "f_3"
        Me.f_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_3.Value = "=Fields.TIP"
        Me.f_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.1000000000000005R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_4.Name = "f_4"
        Me.f_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_4.Value = "=Fields.BRDOK"
        Me.f_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.200000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_5.Name = "f_5"
        Me.f_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_5.Value = "=Fields.BRFAKT"
        Me.f_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.000000000000002R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_6.Name = "f_6"
        Me.f_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_6.Value = "=Fields.KUPEMRI"
        Me.f_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_7.Name = "f_7"
        Me.f_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_7.Format = "{0:#,##0.00}"
        Me.f_7.Value = "=Fields.IZNOSBEZDDV"
        Me.f_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_8.Name = "f_8"
        Me.f_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_8.Format = "{0:#,##0.00}"
        Me.f_8.Value = "=Fields.DDVja"
        Me.f_9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.400000000000002R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_9.Name = "f_9"
        Me.f_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_9.Format = "{0:#,##0.00}"
        Me.f_9.Value = "=Fields.IZNOSFAKT"
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.55R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.f_0, Me.f_1, Me.f_2, Me.f_3, Me.f_4, Me.f_5, Me.f_6, Me.f_7, Me.f_8, Me.f_9})
        Me.detail.Name = "detail"
        Me.s_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.8R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_7.Name = "s_7"
        Me.s_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_7.Style.Font.Bold = True
        Me.s_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_7.Format = "{0:#,##0.00}"
        Me.s_7.Value = "=Sum(Fields.IZNOSBEZDDV)"
        Me.s_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.8R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_8.Name = "s_8"
        Me.s_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_8.Style.Font.Bold = True
        Me.s_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_8.Format = "{0:#,##0.00}"
        Me.s_8.Value = "=Sum(Fields.DDVja)"
        Me.s_9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.400000000000002R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_9.Name = "s_9"
        Me.s_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_9.Style.Font.Bold = True
        Me.s_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_9.Format = "{0:#,##0.00}"
        Me.s_9.Value = "=Sum(Fields.IZNOSFAKT)"
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.s_7, Me.s_8, Me.s_9})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.Name = "Rpt_MatEX_Faktura_Browse"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents txt_EmriFirme As Telerik.Reporting.TextBox
    Friend WithEvents txt_FAdresa As Telerik.Reporting.TextBox
    Friend WithEvents txt_FEDB As Telerik.Reporting.TextBox
    Friend WithEvents txt_FZiro1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FDeponent1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_DatumOD As Telerik.Reporting.TextBox
    Friend WithEvents txt_DatumDO As Telerik.Reporting.TextBox
    Friend WithEvents t_Naslov As Telerik.Reporting.TextBox
    Friend WithEvents j_0 As Telerik.Reporting.TextBox
    Friend WithEvents j_1 As Telerik.Reporting.TextBox
    Friend WithEvents j_2 As Telerik.Reporting.TextBox
    Friend WithEvents j_3 As Telerik.Reporting.TextBox
    Friend WithEvents j_4 As Telerik.Reporting.TextBox
    Friend WithEvents j_5 As Telerik.Reporting.TextBox
    Friend WithEvents j_6 As Telerik.Reporting.TextBox
    Friend WithEvents j_7 As Telerik.Reporting.TextBox
    Friend WithEvents j_8 As Telerik.Reporting.TextBox
    Friend WithEvents j_9 As Telerik.Reporting.TextBox
    Friend WithEvents f_0 As Telerik.Reporting.TextBox
    Friend WithEvents f_1 As Telerik.Reporting.TextBox
    Friend WithEvents f_2 As Telerik.Reporting.TextBox
    Friend WithEvents f_3 As Telerik.Reporting.TextBox
    Friend WithEvents f_4 As Telerik.Reporting.TextBox
    Friend WithEvents f_5 As Telerik.Reporting.TextBox
    Friend WithEvents f_6 As Telerik.Reporting.TextBox
    Friend WithEvents f_7 As Telerik.Reporting.TextBox
    Friend WithEvents f_8 As Telerik.Reporting.TextBox
    Friend WithEvents f_9 As Telerik.Reporting.TextBox
    Friend WithEvents s_7 As Telerik.Reporting.TextBox
    Friend WithEvents s_8 As Telerik.Reporting.TextBox
    Friend WithEvents s_9 As Telerik.Reporting.TextBox
End Class
