Partial Class Rpt_MatEX_KDFI_print
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Rpt_SQL = New Telerik.Reporting.SqlDataSource()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.T_emriFirme = New Telerik.Reporting.TextBox()
        Me.t_mesto = New Telerik.Reporting.TextBox()
        Me.t_edb = New Telerik.Reporting.TextBox()
        Me.T_od = New Telerik.Reporting.TextBox()
        Me.T_DO = New Telerik.Reporting.TextBox()
        Me.t_kasa = New Telerik.Reporting.TextBox()
        Me.t_Org_ED = New Telerik.Reporting.TextBox()
        Me.t_Naslov = New Telerik.Reporting.TextBox()
        Me.j_0 = New Telerik.Reporting.TextBox()
        Me.j_1 = New Telerik.Reporting.TextBox()
        Me.j_2 = New Telerik.Reporting.TextBox()
        Me.j_3 = New Telerik.Reporting.TextBox()
        Me.j_4 = New Telerik.Reporting.TextBox()
        Me.f_0 = New Telerik.Reporting.TextBox()
        Me.f_1 = New Telerik.Reporting.TextBox()
        Me.f_2 = New Telerik.Reporting.TextBox()
        Me.f_3 = New Telerik.Reporting.TextBox()
        Me.f_4 = New Telerik.Reporting.TextBox()
        Me.s_2 = New Telerik.Reporting.TextBox()
        Me.s_3 = New Telerik.Reporting.TextBox()
        Me.s_4 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.T_emriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.T_emriFirme.Name = "T_emriFirme"
        Me.T_emriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.T_emriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.T_emriFirme.Style.Font.Bold = True
        Me.T_emriFirme.Value = ""
        Me.t_mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_mesto.Name = "t_mesto"
        Me.t_mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_mesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_mesto.Value = ""
        Me.t_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_edb.Name = "t_edb"
        Me.t_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_edb.Value = ""
        Me.T_od.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.T_od.Name = "T_od"
        Me.T_od.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.T_od.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.T_od.Value = ""
        Me.T_DO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.T_DO.Name = "T_DO"
        Me.T_DO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.T_DO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.T_DO.Value = ""
        Me.t_kasa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.t_kasa.Name = "t_kasa"
        Me.t_kasa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_kasa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_kasa.Value = ""
        Me.t_Org_ED.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.t_Org_ED.Name = "t_Org_ED"
        Me.t_Org_ED.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_Org_ED.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Org_ED.Value = ""
        Me.t_Naslov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.7R))
        Me.t_Naslov.Name = "t_Naslov"
        Me.t_Naslov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.t_Naslov.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Naslov.Style.Font.Bold = True
        Me.t_Naslov.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Naslov.Value = "КНИГА НА ДНЕВНИ ФИСКАЛНИ ИЗВЕШТАИ"
        Me.j_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_0.Name = "j_0"
        Me.j_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_0.Style.Font.Bold = True
        Me.j_0.Value = "Каса"
        Me.j_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_1.Name = "j_1"
        Me.j_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_1.Style.Font.Bold = True
        Me.j_1.Value = "Фискално затворање"
        Me.j_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_2.Name = "j_2"
        Me.j_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_2.Style.Font.Bold = True
        Me.j_2.Value = "Промет"
        Me.j_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_3.Name = "j_3"
        Me.j_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_3.Style.Font.Bold = True
        Me.j_3.Value = "ДДВ"
        Me.j_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.6R), Telerik.Reporting.Drawing.Unit.Cm(4.6000000000000005R))
        Me.j_4.Name = "j_4"
        Me.j_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_4.Style.Font.Bold = True
        Me.j_4.Value = "ДДВ МК"
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.2R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.T_emriFirme, Me.t_mesto, Me.t_edb, Me.T_od, Me.T_DO, Me.t_kasa, Me.t_Org_ED, Me.t_Naslov, Me.j_0, Me.j_1, Me.j_2, Me.j_3, Me.j_4})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.f_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_0.Name = "f_0"
        Me.f_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_0.Value = "=Fields.Mat_Knig_KDFI_KasaBr"
        Me.f_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_1.Name = "f_1"
        Me.f_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_1.Value = "=Fields.Mat_Knig_KDFI_BrFiskZatv"
        Me.f_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_2.Name = "f_2"
        Me.f_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_2.Format = "{0:#,##0.00}"
        Me.f_2.Value = "=Fields.Mat_Knig_KDFI_Promet_10"
        Me.f_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_3.Name = "f_3"
        Me.f_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_3.Format = "{0:#,##0.00}"
        Me.f_3.Value = "=Fields.Mat_Knig_KDFI_Danok_10"
        Me.f_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_4.Name = "f_4"
        Me.f_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_4.Format = "{0:#,##0.00}"
        Me.f_4.Value = "=Fields.Mat_Knig_KDFI_DanokMK_10"
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.55R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.f_0, Me.f_1, Me.f_2, Me.f_3, Me.f_4})
        Me.detail.Name = "detail"
        Me.s_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_2.Name = "s_2"
        Me.s_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_2.Style.Font.Bold = True
        Me.s_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_2.Format = "{0:#,##0.00}"
        Me.s_2.Value = "=Sum(Fields.Mat_Knig_KDFI_Promet_10)"
        Me.s_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_3.Name = "s_3"
        Me.s_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_3.Style.Font.Bold = True
        Me.s_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_3.Format = "{0:#,##0.00}"
        Me.s_3.Value = "=Sum(Fields.Mat_Knig_KDFI_Danok_10)"
        Me.s_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.6R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_4.Name = "s_4"
        Me.s_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_4.Style.Font.Bold = True
        Me.s_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_4.Format = "{0:#,##0.00}"
        Me.s_4.Value = "=Sum(Fields.Mat_Knig_KDFI_DanokMK_10)"
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.s_2, Me.s_3, Me.s_4})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.Rpt_SQL.Name = "Rpt_SQL"
        Me.Rpt_SQL.ProviderName = "MySql.Data.MySqlClient"
        Me.DataSource = Me.Rpt_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.Name = "Rpt_MatEX_KDFI_print"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents Rpt_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents T_emriFirme As Telerik.Reporting.TextBox
    Friend WithEvents t_mesto As Telerik.Reporting.TextBox
    Friend WithEvents t_edb As Telerik.Reporting.TextBox
    Friend WithEvents T_od As Telerik.Reporting.TextBox
    Friend WithEvents T_DO As Telerik.Reporting.TextBox
    Friend WithEvents t_kasa As Telerik.Reporting.TextBox
    Friend WithEvents t_Org_ED As Telerik.Reporting.TextBox
    Friend WithEvents t_Naslov As Telerik.Reporting.TextBox
    Friend WithEvents j_0 As Telerik.Reporting.TextBox
    Friend WithEvents j_1 As Telerik.Reporting.TextBox
    Friend WithEvents j_2 As Telerik.Reporting.TextBox
    Friend WithEvents j_3 As Telerik.Reporting.TextBox
    Friend WithEvents j_4 As Telerik.Reporting.TextBox
    Friend WithEvents f_0 As Telerik.Reporting.TextBox
    Friend WithEvents f_1 As Telerik.Reporting.TextBox
    Friend WithEvents f_2 As Telerik.Reporting.TextBox
    Friend WithEvents f_3 As Telerik.Reporting.TextBox
    Friend WithEvents f_4 As Telerik.Reporting.TextBox
    Friend WithEvents s_2 As Telerik.Reporting.TextBox
    Friend WithEvents s_3 As Telerik.Reporting.TextBox
    Friend WithEvents s_4 As Telerik.Reporting.TextBox
End Class
