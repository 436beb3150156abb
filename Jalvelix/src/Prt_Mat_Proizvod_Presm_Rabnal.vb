''' <summary>
''' The 19 cm body plus 10 mm side margins makes 21 cm, the A4 portrait width, so items wider than
''' 19 cm no longer fit the page.
''' </summary>
Public Class Prt_Mat_Proizvod_Presm_Rabnal
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' The header section is 2.4 cm tall with a double bottom border, and its labels sit in rows at
    ''' 0, 0.6, 1.0, 1.4 and 1.8 cm.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' This box shows Anal_Emri starting at 5.5 cm, just right of txt_ProdMesto, which shows
    ''' Mat_ST_IN_Pr1 in a 1.4 cm box from 4 cm.
    ''' </summary>
    Friend WithEvents txt_ProdMestoEmri As Telerik.Reporting.TextBox
    Friend WithEvents txt_ProdMesto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Br_Dok As Telerik.Reporting.TextBox
    Friend WithEvents text_Titulli As Telerik.Reporting.TextBox
    ''' <summary>
    ''' t_edb, t_mesto and t_Emri hold literal text here and are not bound to RptSQL fields.
    ''' </summary>
    Friend WithEvents t_J_edb As Telerik.Reporting.TextBox
    Friend WithEvents t_edb As Telerik.Reporting.TextBox
    Friend WithEvents t_j_Mesto As Telerik.Reporting.TextBox
    Friend WithEvents t_mesto As Telerik.Reporting.TextBox
    Friend WithEvents t_Emri As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits above Report_RabNalog, which starts at 0.3 cm; both are 18.9 cm wide to fit the body.
    ''' </summary>
    Friend WithEvents Report_PLT As Telerik.Reporting.SubReport
    Friend WithEvents Report_RabNalog As Telerik.Reporting.SubReport
    ''' <summary>
    ''' Report_PLT renders this instance through InstanceReportSource1, and Report_RabNalog renders
    ''' Rpt_Mat_Proizvod_RabNal1 through InstanceReportSource2.
    ''' </summary>
    Friend WithEvents Rpt_Mat_Proizvod_Presmetka1 As Jalvelix.Rpt_Mat_Proizvod_Presmetka
    Friend WithEvents Rpt_Mat_Proizvod_RabNal1 As Jalvelix.Rpt_Mat_Proizvod_RabNal
    ''' <summary>
    ''' This is the report DataSource, so header fields like Mat_ST_IN_BrDok are read from it.
    ''' </summary>
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
#Region "Component Designer generated code"

    ''' <summary>
    ''' InitializeComponent must run here so the sections, sub-reports and RptSQL exist before the
    ''' report is rendered.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub InitializeComponent()
        Dim InstanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource
        Dim InstanceReportSource2 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Me.Rpt_Mat_Proizvod_Presmetka1 = New Jalvelix.Rpt_Mat_Proizvod_Presmetka
        Me.Rpt_Mat_Proizvod_RabNal1 = New Jalvelix.Rpt_Mat_Proizvod_RabNal
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
        Me.TextBox50 = New Telerik.Reporting.TextBox
        Me.TextBox14 = New Telerik.Reporting.TextBox
        Me.TextBox13 = New Telerik.Reporting.TextBox
        Me.TextBox8 = New Telerik.Reporting.TextBox
        Me.t_J_Br_Dok = New Telerik.Reporting.TextBox
        Me.text_Titulli = New Telerik.Reporting.TextBox
        Me.t_J_edb = New Telerik.Reporting.TextBox
        Me.t_edb = New Telerik.Reporting.TextBox
        Me.t_j_Mesto = New Telerik.Reporting.TextBox
        Me.t_mesto = New Telerik.Reporting.TextBox
        Me.t_Emri = New Telerik.Reporting.TextBox
        Me.txt_ProdMestoEmri = New Telerik.Reporting.TextBox
        Me.txt_ProdMesto = New Telerik.Reporting.TextBox
        Me.detail = New Telerik.Reporting.DetailSection
        Me.Report_PLT = New Telerik.Reporting.SubReport
        Me.Report_RabNalog = New Telerik.Reporting.SubReport
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.RptSQL = New Telerik.Reporting.SqlDataSource
        CType(Me.Rpt_Mat_Proizvod_Presmetka1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rpt_Mat_Proizvod_RabNal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Rpt_Mat_Proizvod_Presmetka1
        '
        Me.Rpt_Mat_Proizvod_Presmetka1.Name = "Rpt_Mat_Proizvod_Presmetka"
        '
        'Rpt_Mat_Proizvod_RabNal1
        '
        Me.Rpt_Mat_Proizvod_RabNal1.Name = "Rpt_Mat_Proizvod_RabNal"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3999998569488525)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox50, Me.TextBox14, Me.TextBox13, Me.TextBox8, Me.t_J_Br_Dok, Me.text_Titulli, Me.t_J_edb, Me.t_edb, Me.t_j_Mesto, Me.t_mesto, Me.t_Emri, Me.txt_ProdMestoEmri, Me.txt_ProdMesto})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552))
        Me.TextBox50.Style.Font.Name = "Tahoma"
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "Продажно место :"
        '
        'TextBox14
        '
        Me.TextBox14.Format = "{0:d}"
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.199999809265137), Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0946640968322754), Telerik.Reporting.Drawing.Unit.Cm(0.3604169189929962))
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= Fields.Mat_ST_IN_Datum.Date"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.599998474121094), Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4946634769439697), Telerik.Reporting.Drawing.Unit.Cm(0.3604169189929962))
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Датум :"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0!), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284), Telerik.Reporting.Drawing.Unit.Cm(0.39999985694885254))
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.Mat_ST_IN_BrDok"
        '
        't_J_Br_Dok
        '
        Me.t_J_Br_Dok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316))
        Me.t_J_Br_Dok.Name = "t_J_Br_Dok"
        Me.t_J_Br_Dok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.799999952316284), Telerik.Reporting.Drawing.Unit.Cm(0.39999985694885254))
        Me.t_J_Br_Dok.Style.Font.Name = "Tahoma"
        Me.t_J_Br_Dok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_J_Br_Dok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Br_Dok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Br_Dok.Value = "Бр. Док.:"
        '
        'text_Titulli
        '
        Me.text_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.399999618530273), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.text_Titulli.Name = "text_Titulli"
        Me.text_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499999046325684), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684))
        Me.text_Titulli.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.text_Titulli.Style.Font.Bold = True
        Me.text_Titulli.Style.Font.Name = "Tahoma"
        Me.text_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0!)
        Me.text_Titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.text_Titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.text_Titulli.Value = " КАЛКУЛАЦИЈА - РАБОТЕН НАЛОГ"
        '
        't_J_edb
        '
        Me.t_J_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1000000536441803), Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896))
        Me.t_J_edb.Name = "t_J_edb"
        Me.t_J_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687))
        Me.t_J_edb.Style.Font.Name = "Tahoma"
        Me.t_J_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_J_edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_edb.Value = "ЕДБ :"
        '
        't_edb
        '
        Me.t_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0!), Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896))
        Me.t_edb.Name = "t_edb"
        Me.t_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000006675720215), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687))
        Me.t_edb.Style.Font.Name = "Tahoma"
        Me.t_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_edb.Value = "edb"
        '
        't_j_Mesto
        '
        Me.t_j_Mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10000008344650269), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.t_j_Mesto.Name = "t_j_Mesto"
        Me.t_j_Mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.799999713897705), Telerik.Reporting.Drawing.Unit.Cm(0.4000002443790436))
        Me.t_j_Mesto.Style.Font.Name = "Tahoma"
        Me.t_j_Mesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_j_Mesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_j_Mesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_j_Mesto.Value = "Место :"
        '
        't_mesto
        '
        Me.t_mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0!), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131))
        Me.t_mesto.Name = "t_mesto"
        Me.t_mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000006675720215), Telerik.Reporting.Drawing.Unit.Cm(0.4000002443790436))
        Me.t_mesto.Style.Font.Name = "Tahoma"
        Me.t_mesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_mesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_mesto.Value = "mesto"
        '
        't_Emri
        '
        Me.t_Emri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.t_Emri.Name = "t_Emri"
        Me.t_Emri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0!), Telerik.Reporting.Drawing.Unit.Cm(0.5080001354217529))
        Me.t_Emri.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_Emri.Style.Font.Bold = True
        Me.t_Emri.Style.Font.Name = "Tahoma"
        Me.t_Emri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0!)
        Me.t_Emri.Value = "Emri Firmes"
        '
        'txt_ProdMestoEmri
        '
        Me.txt_ProdMestoEmri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737))
        Me.txt_ProdMestoEmri.Name = "txt_ProdMestoEmri"
        Me.txt_ProdMestoEmri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.199999809265137), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552))
        Me.txt_ProdMestoEmri.Style.Font.Name = "Tahoma"
        Me.txt_ProdMestoEmri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txt_ProdMestoEmri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ProdMestoEmri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ProdMestoEmri.Value = "= Fields.Anal_Emri"
        '
        'txt_ProdMesto
        '
        Me.txt_ProdMesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0!), Telerik.Reporting.Drawing.Unit.Cm(1.8000000715255737))
        Me.txt_ProdMesto.Name = "txt_ProdMesto"
        Me.txt_ProdMesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000002145767212), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552))
        Me.txt_ProdMesto.Style.Font.Name = "Tahoma"
        Me.txt_ProdMesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txt_ProdMesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ProdMesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ProdMesto.Value = "= Fields.Mat_ST_IN_Pr1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Report_PLT, Me.Report_RabNalog})
        Me.detail.Name = "detail"
        '
        'Report_PLT
        '
        Me.Report_PLT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(2.6914807449429645E-07))
        Me.Report_PLT.Name = "Report_PLT"
        InstanceReportSource1.ReportDocument = Me.Rpt_Mat_Proizvod_Presmetka1
        Me.Report_PLT.ReportSource = InstanceReportSource1
        Me.Report_PLT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.900001525878906), Telerik.Reporting.Drawing.Unit.Cm(0.2999997138977051))
        '
        'Report_RabNalog
        '
        Me.Report_RabNalog.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(0.30000025033950806))
        Me.Report_RabNalog.Name = "Report_RabNalog"
        InstanceReportSource2.ReportDocument = Me.Rpt_Mat_Proizvod_RabNal1
        Me.Report_RabNalog.ReportSource = InstanceReportSource2
        Me.Report_RabNalog.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.900001525878906), Telerik.Reporting.Drawing.Unit.Cm(0.2999997138977051))
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6000001430511475)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0!), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.299999713897705), Telerik.Reporting.Drawing.Unit.Cm(0.6000001430511475))
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Подготвил, "
        '
        'RptSQL
        '
        Me.RptSQL.Name = "RptSQL"
        '
        'Prt_Mat_Proizvod_Presm_Rabnal
        '
        Me.DataSource = Me.RptSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Prt_Mat_Proizvod_Presm_Rabnal"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0!), Telerik.Reporting.Drawing.Unit.Mm(10.0!), Telerik.Reporting.Drawing.Unit.Mm(10.0!), Telerik.Reporting.Drawing.Unit.Mm(10.0!))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0!)
        CType(Me.Rpt_Mat_Proizvod_Presmetka1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rpt_Mat_Proizvod_RabNal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
#End Region
End Class
