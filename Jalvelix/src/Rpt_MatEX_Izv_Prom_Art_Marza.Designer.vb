Partial Class Rpt_MatEX_Izv_Prom_Art_Marza
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.txt_FAdresa = New Telerik.Reporting.TextBox()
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
        Me.f_0 = New Telerik.Reporting.TextBox()
        Me.f_1 = New Telerik.Reporting.TextBox()
        Me.f_2 = New Telerik.Reporting.TextBox()
        Me.f_3 = New Telerik.Reporting.TextBox()
        Me.f_4 = New Telerik.Reporting.TextBox()
        Me.f_5 = New Telerik.Reporting.TextBox()
        Me.f_6 = New Telerik.Reporting.TextBox()
        Me.f_7 = New Telerik.Reporting.TextBox()
        Me.f_8 = New Telerik.Reporting.TextBox()
        Me.s_3 = New Telerik.Reporting.TextBox()
        Me.s_8 = New Telerik.Reporting.TextBox()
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
        Me.t_Naslov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.t_Naslov.Name = "t_Naslov"
        Me.t_Naslov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.t_Naslov.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Naslov.Style.Font.Bold = True
        Me.t_Naslov.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Naslov.Value = "ПРОМЕТ ПО АРТИКЛИ СО МАРЖА"
        Me.j_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.j_0.Name = "j_0"
        Me.j_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_0.Style.Font.Bold = True
        Me.j_0.Value = "Орг.ед."
        Me.j_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.j_1.Name = "j_1"
        Me.j_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_1.Style.Font.Bold = True
        Me.j_1.Value = "Шифра"
        Me.j_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.j_2.Name = "j_2"
        Me.j_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_2.Style.Font.Bold = True
        Me.j_2.Value = "Артикл"
        Me.j_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.j_3.Name = "j_3"
        Me.j_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_3.Style.Font.Bold = True
        Me.j_3.Value = "Кол."
        Me.j_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.j_4.Name = "j_4"
        Me.j_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_4.Style.Font.Bold = True
        Me.j_4.Value = "Наб. цена"
        Me.j_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.5R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.j_5.Name = "j_5"
        Me.j_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_5.Style.Font.Bold = True
        Me.j_5.Value = "Прод. цена"
        Me.j_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.4R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.j_6.Name = "j_6"
        Me.j_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_6.Style.Font.Bold = True
        Me.j_6.Value = "Со ДДВ"
        Me.j_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.3R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.j_7.Name = "j_7"
        Me.j_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_7.Style.Font.Bold = True
        Me.j_7.Value = "Маржа"
        Me.j_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.j_8.Name = "j_8"
        Me.j_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_8.Style.Font.Bold = True
        Me.j_8.Value = "Маржа вк."
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.7R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.txt_EmriFirme, Me.txt_FAdresa, Me.t_Naslov, Me.j_0, Me.j_1, Me.j_2, Me.j_3, Me.j_4, Me.j_5, Me.j_6, Me.j_7, Me.j_8})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.f_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_0.Name = "f_0"
        Me.f_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_0.Value = "=Fields.Prom_Art_OE"
        Me.f_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_1.Name = "f_1"
        Me.f_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_1.Value = "=Fields.Prom_Art_Sifra"
        Me.f_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_2.Name = "f_2"
        Me.f_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_2.Value = "=Fields.Prom_Art_ArtEmri"
        Me.f_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_3.Name = "f_3"
        Me.f_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_3.Format = "{0:#,##0.00}"
        Me.f_3.Value = "=Fields.Prom_Art_Kol"
        Me.f_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_4.Name = "f_4"
        Me.f_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_4.Format = "{0:#,##0.00}"
        Me.f_4.Value = "=Fields.Prom_Art_ProsNabCena"
        Me.f_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_5.Name = "f_5"
        Me.f_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_5.Format = "{0:#,##0.00}"
        Me.f_5.Value = "=Fields.Prom_Art_ProdCena"
        Me.f_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_6.Name = "f_6"
        Me.f_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_6.Format = "{0:#,##0.00}"
        Me.f_6.Value = "=Fields.Prom_Art_ProdCenaDDV"
        Me.f_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_7.Name = "f_7"
        Me.f_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_7.Format = "{0:#,##0.00}"
        Me.f_7.Value = "=Fields.Prom_Art_Marza"
        Me.f_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_8.Name = "f_8"
        Me.f_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_8.Format = "{0:#,##0.00}"
        Me.f_8.Value = "=Fields.Prom_Art_MarzaVkupno"
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.55R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.f_0, Me.f_1, Me.f_2, Me.f_3, Me.f_4, Me.f_5, Me.f_6, Me.f_7, Me.f_8})
        Me.detail.Name = "detail"
        Me.s_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_3.Name = "s_3"
        Me.s_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_3.Style.Font.Bold = True
        Me.s_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_3.Format = "{0:#,##0.00}"
        Me.s_3.Value = "=Sum(Fields.Prom_Art_Kol)"
        Me.s_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_8.Name = "s_8"
        Me.s_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_8.Style.Font.Bold = True
        Me.s_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_8.Format = "{0:#,##0.00}"
        Me.s_8.Value = "=Sum(Fields.Prom_Art_MarzaVkupno)"
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.s_3, Me.s_8})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.Name = "Rpt_MatEX_Izv_Prom_Art_Marza"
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
    Friend WithEvents f_0 As Telerik.Reporting.TextBox
    Friend WithEvents f_1 As Telerik.Reporting.TextBox
    Friend WithEvents f_2 As Telerik.Reporting.TextBox
    Friend WithEvents f_3 As Telerik.Reporting.TextBox
    Friend WithEvents f_4 As Telerik.Reporting.TextBox
    Friend WithEvents f_5 As Telerik.Reporting.TextBox
    Friend WithEvents f_6 As Telerik.Reporting.TextBox
    Friend WithEvents f_7 As Telerik.Reporting.TextBox
    Friend WithEvents f_8 As Telerik.Reporting.TextBox
    Friend WithEvents s_3 As Telerik.Reporting.TextBox
    Friend WithEvents s_8 As Telerik.Reporting.TextBox
End Class
