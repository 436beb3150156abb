' A fixed-layout Telerik report of mat_knig_kdfi rows. The page header holds five column titles,
' the detail section five bound fields, and the report footer the sums of the three money columns.
' The default query has no filter and sorts by record ID. The firm, place, tax-number, period,
' till and org-unit boxes start empty, so a caller has to fill them. Mat_Knig_KDFI_FID is
' selected, but no box shows it.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Book of the daily fiscal reports (KDFI): per till closing (mat_knig_kdfi) the till, the number of the fiscal
''' closing, the turnover, the tax and the tax of the MK rate, with their totals, under the firm's name, place and
''' tax number and the period. MatEX_Prodazba_Print.Print_KDFI sets the query and the header (with the till and the org unit).
''' </summary>
Public Class Rpt_MatEX_KDFI_print
    Inherits Telerik.Reporting.Report

    Public Sub New()
        ' All layout and binding is built in InitializeComponent; nothing is fetched until the
        ' report is rendered.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' This is the report's DataSource. Replacing its SelectCommand changes which closings are
    ''' listed and summed.
    ''' </summary>
    Friend WithEvents Rpt_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents pictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' These header boxes are blank by default and print empty unless the caller sets their values.
    ''' </summary>
    Friend WithEvents T_emriFirme As Telerik.Reporting.TextBox
    Friend WithEvents t_Naslov As Telerik.Reporting.TextBox
    Friend WithEvents t_mesto As Telerik.Reporting.TextBox
    Friend WithEvents t_edb As Telerik.Reporting.TextBox
    Friend WithEvents T_od As Telerik.Reporting.TextBox
    Friend WithEvents T_DO As Telerik.Reporting.TextBox
    Friend WithEvents t_kasa As Telerik.Reporting.TextBox
    Friend WithEvents t_Org_ED As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each th_n title and td_n field share the same x position and width (0, 25, 65, 100 and 135
    ''' mm), which keeps the columns aligned.
    ''' </summary>
    Friend WithEvents th_0 As Telerik.Reporting.TextBox
    Friend WithEvents td_0 As Telerik.Reporting.TextBox
    Friend WithEvents th_1 As Telerik.Reporting.TextBox
    Friend WithEvents td_1 As Telerik.Reporting.TextBox
    Friend WithEvents th_2 As Telerik.Reporting.TextBox
    Friend WithEvents td_2 As Telerik.Reporting.TextBox
    Friend WithEvents th_3 As Telerik.Reporting.TextBox
    Friend WithEvents td_3 As Telerik.Reporting.TextBox
    Friend WithEvents th_4 As Telerik.Reporting.TextBox
    Friend WithEvents td_4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' tf_0 to tf_2 sit under columns 2 to 4 and total those fields over every returned row,
    ''' formatted to two decimals.
    ''' </summary>
    Friend WithEvents tf_0 As Telerik.Reporting.TextBox
    Friend WithEvents tf_1 As Telerik.Reporting.TextBox
    Friend WithEvents tf_2 As Telerik.Reporting.TextBox
    Friend WithEvents tf_Vkupno As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.Rpt_SQL = New Telerik.Reporting.SqlDataSource()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.pictureBox1 = New Telerik.Reporting.PictureBox()
        Me.T_emriFirme = New Telerik.Reporting.TextBox()
        Me.t_Naslov = New Telerik.Reporting.TextBox()
        Me.t_mesto = New Telerik.Reporting.TextBox()
        Me.t_edb = New Telerik.Reporting.TextBox()
        Me.T_od = New Telerik.Reporting.TextBox()
        Me.T_DO = New Telerik.Reporting.TextBox()
        Me.t_kasa = New Telerik.Reporting.TextBox()
        Me.t_Org_ED = New Telerik.Reporting.TextBox()
        Me.th_0 = New Telerik.Reporting.TextBox()
        Me.td_0 = New Telerik.Reporting.TextBox()
        Me.th_1 = New Telerik.Reporting.TextBox()
        Me.td_1 = New Telerik.Reporting.TextBox()
        Me.th_2 = New Telerik.Reporting.TextBox()
        Me.td_2 = New Telerik.Reporting.TextBox()
        Me.th_3 = New Telerik.Reporting.TextBox()
        Me.td_3 = New Telerik.Reporting.TextBox()
        Me.th_4 = New Telerik.Reporting.TextBox()
        Me.td_4 = New Telerik.Reporting.TextBox()
        Me.tf_0 = New Telerik.Reporting.TextBox()
        Me.tf_1 = New Telerik.Reporting.TextBox()
        Me.tf_2 = New Telerik.Reporting.TextBox()
        Me.tf_Vkupno = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Rpt_SQL
        '
        Me.Rpt_SQL.Name = "Rpt_SQL"
        Me.Rpt_SQL.ProviderName = "MySql.Data.MySqlClient"
        Me.Rpt_SQL.SelectCommand = "SELECT mat_knig_kdfi.Mat_Knig_KDFI_KasaBr, mat_knig_kdfi.Mat_Knig_KDFI_BrFiskZatv, mat_knig_kdfi.Mat_Knig_KDFI_Promet_10, mat_knig_kdfi.Mat_Knig_KDFI_Danok_10, mat_knig_kdfi.Mat_Knig_KDFI_DanokMK_10, mat_knig_kdfi.Mat_Knig_KDFI_FID FROM mat_knig_kdfi ORDER BY mat_knig_kdfi.Mat_Knig_KDFI_ID"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Mm(86R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pictureBox1, Me.T_emriFirme, Me.t_Naslov, Me.t_mesto, Me.t_edb, Me.T_od, Me.T_DO, Me.t_kasa, Me.t_Org_ED})
        Me.reportHeader.Name = "reportHeader"
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30R), Telerik.Reporting.Drawing.Unit.Mm(20R))
        Me.pictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(150R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        '
        'T_emriFirme
        '
        Me.T_emriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.T_emriFirme.Name = "T_emriFirme"
        Me.T_emriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(120R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.T_emriFirme.Style.Font.Bold = True
        Me.T_emriFirme.Value = ""
        '
        't_Naslov
        '
        Me.t_Naslov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(8R))
        Me.t_Naslov.Name = "t_Naslov"
        Me.t_Naslov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(140R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_Naslov.Value = "Книга за дневни финансиски извештаи (КДФИ)"
        '
        't_mesto
        '
        Me.t_mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(16R))
        Me.t_mesto.Name = "t_mesto"
        Me.t_mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(140R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_mesto.Value = ""
        '
        't_edb
        '
        Me.t_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(24R))
        Me.t_edb.Name = "t_edb"
        Me.t_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(80R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_edb.Value = ""
        '
        'T_od
        '
        Me.T_od.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(32R))
        Me.T_od.Name = "T_od"
        Me.T_od.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.T_od.Value = ""
        '
        'T_DO
        '
        Me.T_DO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(40R))
        Me.T_DO.Name = "T_DO"
        Me.T_DO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.T_DO.Value = ""
        '
        't_kasa
        '
        Me.t_kasa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(48R))
        Me.t_kasa.Name = "t_kasa"
        Me.t_kasa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(60R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_kasa.Value = ""
        '
        't_Org_ED
        '
        Me.t_Org_ED.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(56R))
        Me.t_Org_ED.Name = "t_Org_ED"
        Me.t_Org_ED.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(80R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_Org_ED.Value = ""
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Mm(8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.th_0, Me.th_1, Me.th_2, Me.th_3, Me.th_4})
        Me.pageHeader.Name = "pageHeader"
        '
        'th_0
        '
        Me.th_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_0.Name = "th_0"
        Me.th_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_0.Style.Font.Bold = True
        Me.th_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_0.Value = "Каса"
        '
        'th_1
        '
        Me.th_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(25R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_1.Name = "th_1"
        Me.th_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_1.Style.Font.Bold = True
        Me.th_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_1.Value = "Број на фиск. затворање"
        '
        'th_2
        '
        Me.th_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_2.Name = "th_2"
        Me.th_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_2.Style.Font.Bold = True
        Me.th_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_2.Value = "Промет"
        '
        'th_3
        '
        Me.th_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(100R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_3.Name = "th_3"
        Me.th_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_3.Style.Font.Bold = True
        Me.th_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_3.Value = "Данок"
        '
        'th_4
        '
        Me.th_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(135R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_4.Name = "th_4"
        Me.th_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_4.Style.Font.Bold = True
        Me.th_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_4.Value = "Данок МК"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.td_0, Me.td_1, Me.td_2, Me.td_3, Me.td_4})
        Me.detail.Name = "detail"
        '
        'td_0
        '
        Me.td_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_0.Name = "td_0"
        Me.td_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_0.Value = "= Fields.Mat_Knig_KDFI_KasaBr"
        '
        'td_1
        '
        Me.td_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(25R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_1.Name = "td_1"
        Me.td_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_1.Value = "= Fields.Mat_Knig_KDFI_BrFiskZatv"
        '
        'td_2
        '
        Me.td_2.Format = "{0:N2}"
        Me.td_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_2.Name = "td_2"
        Me.td_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_2.Value = "= Fields.Mat_Knig_KDFI_Promet_10"
        '
        'td_3
        '
        Me.td_3.Format = "{0:N2}"
        Me.td_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(100R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_3.Name = "td_3"
        Me.td_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_3.Value = "= Fields.Mat_Knig_KDFI_Danok_10"
        '
        'td_4
        '
        Me.td_4.Format = "{0:N2}"
        Me.td_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(135R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_4.Name = "td_4"
        Me.td_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_4.Value = "= Fields.Mat_Knig_KDFI_DanokMK_10"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Mm(8R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tf_Vkupno, Me.tf_0, Me.tf_1, Me.tf_2})
        Me.reportFooter.Name = "reportFooter"
        '
        'tf_Vkupno
        '
        Me.tf_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(1R))
        Me.tf_Vkupno.Name = "tf_Vkupno"
        Me.tf_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.tf_Vkupno.Style.Font.Bold = True
        Me.tf_Vkupno.Value = "Вкупно :"
        '
        'tf_0
        '
        Me.tf_0.Format = "{0:N2}"
        Me.tf_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65R), Telerik.Reporting.Drawing.Unit.Mm(1R))
        Me.tf_0.Name = "tf_0"
        Me.tf_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.tf_0.Style.Font.Bold = True
        Me.tf_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tf_0.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tf_0.Value = "= Sum(Fields.Mat_Knig_KDFI_Promet_10)"
        '
        'tf_1
        '
        Me.tf_1.Format = "{0:N2}"
        Me.tf_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(100R), Telerik.Reporting.Drawing.Unit.Mm(1R))
        Me.tf_1.Name = "tf_1"
        Me.tf_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.tf_1.Style.Font.Bold = True
        Me.tf_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tf_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tf_1.Value = "= Sum(Fields.Mat_Knig_KDFI_Danok_10)"
        '
        'tf_2
        '
        Me.tf_2.Format = "{0:N2}"
        Me.tf_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(135R), Telerik.Reporting.Drawing.Unit.Mm(1R))
        Me.tf_2.Name = "tf_2"
        Me.tf_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.tf_2.Style.Font.Bold = True
        Me.tf_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tf_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tf_2.Value = "= Sum(Fields.Mat_Knig_KDFI_DanokMK_10)"
        '
        'Rpt_MatEX_KDFI_print
        '
        Me.DataSource = Me.Rpt_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.reportHeader, Me.pageHeader, Me.detail, Me.reportFooter})
        Me.Name = "Rpt_MatEX_KDFI_print"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(180R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
