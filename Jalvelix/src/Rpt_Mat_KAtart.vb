' Lays out a portrait A4 article catalogue in Telerik Reporting, with RPT_SQL as its data source.
' The report header holds the company block, a picture, the title and the column labels. The 5 mm
' detail band repeats once per data row, and a 2 mm footer draws only a rule. The constructor
' builds every item through InitializeComponent, then replaces label texts from Gjuhet_MKSQ for
' one language setting.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
''' <summary>
''' The page header is off on the first page, so each column label exists twice: once in the report
''' header (names ending in 2) and once in the page header. Layout and text changes need both
''' copies.
''' </summary>
Class Rpt_Mat_Katart
 Inherits Telerik.Reporting.Report
     ''' <summary>
     ''' It is 11 mm tall (0.433 in), exactly enough for its labels placed 4 mm down and 7 mm high;
     ''' taller labels need this height raised.
     ''' </summary>
     Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' It is 5 mm tall (0.197 in), and each of its boxes is 4.998 mm high so they fit inside it.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Only its name is set here, and the report uses it as DataSource.
    ''' </summary>
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' The page text is split across j_strana, textBox26, textBox28 and textBox27, which abut left
    ''' to right: 15.87 + 0.76 = 16.63 cm, where textBox28 starts, then 16.63 + 0.25 = 16.89 cm,
    ''' where textBox27 starts.
    ''' </summary>
    Friend WithEvents j_strana As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents j_Sifra As Telerik.Reporting.TextBox
    ''' <summary>
    ''' It is the rightmost detail box and ends at 171.62 + 7.39 = 179.0 mm. That is inside the
    ''' 179.8 mm report width, close to A4's 210 mm less two 15 mm margins.
    ''' </summary>
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents J_Titulli As Telerik.Reporting.TextBox
    ''' <summary>
    ''' It scales proportionally inside 49.4 × 25 mm at x 130.5 mm, to the right of the 119 mm wide
    ''' company lines.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Label and value pairs share rows at 14.8, 17.8 and 20.8 mm. The 25.2 mm labels are
    ''' right-aligned, and their values start at 26.6 mm.
    ''' </summary>
    Friend WithEvents j_edb As Telerik.Reporting.TextBox
    Friend WithEvents txt_FEDB As Telerik.Reporting.TextBox
    Friend WithEvents j_deponent As Telerik.Reporting.TextBox
    Friend WithEvents txt_FDeponent1 As Telerik.Reporting.TextBox
    Friend WithEvents j_ziro As Telerik.Reporting.TextBox
    Friend WithEvents txt_FZiro1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_email As Telerik.Reporting.TextBox
    Friend WithEvents txt_FAdresa As Telerik.Reporting.TextBox
    Friend WithEvents txt_EmriFirme As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its column labels share x position and width with the detail boxes below, e.g. the net price
    ''' column at 128.4 mm, 21.7 mm wide. Move them together or columns drift apart.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' These labels sit at y 27 mm and are 7 mm high, so they end at 34 mm, the full 1.339 in
    ''' height of the report header.
    ''' </summary>
    Friend WithEvents j_Shifra2 As Telerik.Reporting.TextBox
    Friend WithEvents j_ImeArt2 As Telerik.Reporting.TextBox
    Friend WithEvents j_Edmera2 As Telerik.Reporting.TextBox
    Friend WithEvents j_DDVstapka2 As Telerik.Reporting.TextBox
    Friend WithEvents j_nabCenaBezDDV2 As Telerik.Reporting.TextBox
    Friend WithEvents j_NabCenaSoDDV2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents j_art_model_2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents j_NabCenaSoDDV As Telerik.Reporting.TextBox
    Friend WithEvents j_nabCenaBezDDV As Telerik.Reporting.TextBox
    Friend WithEvents j_DDVstapka As Telerik.Reporting.TextBox
    Friend WithEvents j_Edmera As Telerik.Reporting.TextBox
    Friend WithEvents j_ImeArt As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents j_art_model As Telerik.Reporting.TextBox
#Region "Component Designer generated code"
    Private Sub InitializeComponent()
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rpt_Mat_Katart))
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.j_strana = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.j_Sifra = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.J_Titulli = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.j_edb = New Telerik.Reporting.TextBox()
        Me.txt_FEDB = New Telerik.Reporting.TextBox()
        Me.j_deponent = New Telerik.Reporting.TextBox()
        Me.txt_FDeponent1 = New Telerik.Reporting.TextBox()
        Me.j_ziro = New Telerik.Reporting.TextBox()
        Me.txt_FZiro1 = New Telerik.Reporting.TextBox()
        Me.txt_email = New Telerik.Reporting.TextBox()
        Me.txt_FAdresa = New Telerik.Reporting.TextBox()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.j_Shifra2 = New Telerik.Reporting.TextBox()
        Me.j_ImeArt2 = New Telerik.Reporting.TextBox()
        Me.j_Edmera2 = New Telerik.Reporting.TextBox()
        Me.j_DDVstapka2 = New Telerik.Reporting.TextBox()
        Me.j_nabCenaBezDDV2 = New Telerik.Reporting.TextBox()
        Me.j_NabCenaSoDDV2 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.j_art_model = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.j_art_model_2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.j_NabCenaSoDDV = New Telerik.Reporting.TextBox()
        Me.j_nabCenaBezDDV = New Telerik.Reporting.TextBox()
        Me.j_DDVstapka = New Telerik.Reporting.TextBox()
        Me.j_Edmera = New Telerik.Reporting.TextBox()
        Me.j_ImeArt = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.43307095766067505R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_strana, Me.textBox26, Me.textBox27, Me.textBox28, Me.j_Sifra, Me.j_art_model_2, Me.TextBox4, Me.j_NabCenaSoDDV, Me.j_nabCenaBezDDV, Me.j_DDVstapka, Me.j_Edmera, Me.j_ImeArt})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.PrintOnFirstPage = False
        Me.pageHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'j_strana
        '
        Me.j_strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.j_strana.Name = "j_strana"
        Me.j_strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0697996616363525R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.j_strana.Style.Font.Name = "Tahoma"
        Me.j_strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        ComponentResourceManager.ApplyResources(Me.j_strana, "j_strana")
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.869999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.textBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        ComponentResourceManager.ApplyResources(Me.textBox26, "textBox26")
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.885799407958984R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        ComponentResourceManager.ApplyResources(Me.textBox27, "textBox27")
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.631999969482422R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        ComponentResourceManager.ApplyResources(Me.textBox28, "textBox28")
        '
        'j_Sifra
        '
        Me.j_Sifra.CanGrow = False
        Me.j_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(4.000000476837158R))
        Me.j_Sifra.Name = "j_Sifra"
        Me.j_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.999995231628418R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_Sifra.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_Sifra.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_Sifra.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Sifra.Style.Font.Bold = True
        Me.j_Sifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_Sifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Sifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Sifra.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_Sifra, "j_Sifra")
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.1968502402305603R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox12, Me.TextBox18, Me.TextBox20, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox29, Me.TextBox2})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'TextBox12
        '
        Me.TextBox12.Format = "{0}"
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(171.61973571777344R), Telerik.Reporting.Drawing.Unit.Mm(0.0019863129127770662R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.385242462158203R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.TextWrap = False
        ComponentResourceManager.ApplyResources(Me.TextBox12, "TextBox12")
        '
        'TextBox18
        '
        Me.TextBox18.Format = "{0:N2}"
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(150.11883544921875R), Telerik.Reporting.Drawing.Unit.Mm(0.0019863129127770662R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.044836044311523R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.TextWrap = False
        ComponentResourceManager.ApplyResources(Me.TextBox18, "TextBox18")
        '
        'TextBox20
        '
        Me.TextBox20.Format = "{0:N2}"
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(128.39553833007812R), Telerik.Reporting.Drawing.Unit.Mm(0.0019863129127770662R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.721294403076172R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.TextWrap = False
        ComponentResourceManager.ApplyResources(Me.TextBox20, "TextBox20")
        '
        'TextBox22
        '
        Me.TextBox22.Format = "{0:N2}"
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(118.39351654052734R), Telerik.Reporting.Drawing.Unit.Mm(0.0019863129127770662R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.999994277954102R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.TextWrap = False
        ComponentResourceManager.ApplyResources(Me.TextBox22, "TextBox22")
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(104.39151000976562R), Telerik.Reporting.Drawing.Unit.Mm(0.0019863129127770662R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.TextWrap = False
        ComponentResourceManager.ApplyResources(Me.TextBox23, "TextBox23")
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(12.965582847595215R), Telerik.Reporting.Drawing.Unit.Mm(0.0019863129127770662R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(47.42190933227539R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.TextBox24, "TextBox24")
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(0.0019863129127770662R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.999995231628418R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.TextWrap = False
        ComponentResourceManager.ApplyResources(Me.TextBox29, "TextBox29")
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.07874001562595367R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        '
        'J_Titulli
        '
        Me.J_Titulli.CanGrow = False
        Me.J_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(74R), Telerik.Reporting.Drawing.Unit.Mm(14.806670188903809R))
        Me.J_Titulli.Name = "J_Titulli"
        Me.J_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55.000003814697266R), Telerik.Reporting.Drawing.Unit.Mm(10.19332504272461R))
        Me.J_Titulli.Style.Font.Bold = True
        Me.J_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.J_Titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_Titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_Titulli.TextWrap = False
        ComponentResourceManager.ApplyResources(Me.J_Titulli, "J_Titulli")
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.47084045410156R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(49.37114334106445R), Telerik.Reporting.Drawing.Unit.Mm(25R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'j_edb
        '
        Me.j_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.4708377122879028R), Telerik.Reporting.Drawing.Unit.Mm(20.80666732788086R))
        Me.j_edb.Name = "j_edb"
        Me.j_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.15099334716797R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.j_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.j_edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ComponentResourceManager.ApplyResources(Me.j_edb, "j_edb")
        '
        'txt_FEDB
        '
        Me.txt_FEDB.CanGrow = False
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.623836517333984R), Telerik.Reporting.Drawing.Unit.Mm(20.80666732788086R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_FEDB.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2R)
        Me.txt_FEDB.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0R)
        Me.txt_FEDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB.TextWrap = False
        ComponentResourceManager.ApplyResources(Me.txt_FEDB, "txt_FEDB")
        '
        'j_deponent
        '
        Me.j_deponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.4708377122879028R), Telerik.Reporting.Drawing.Unit.Mm(17.806659698486328R))
        Me.j_deponent.Name = "j_deponent"
        Me.j_deponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.15099334716797R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.j_deponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.j_deponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_deponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ComponentResourceManager.ApplyResources(Me.j_deponent, "j_deponent")
        '
        'txt_FDeponent1
        '
        Me.txt_FDeponent1.CanGrow = False
        Me.txt_FDeponent1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.623836517333984R), Telerik.Reporting.Drawing.Unit.Mm(17.806659698486328R))
        Me.txt_FDeponent1.Name = "txt_FDeponent1"
        Me.txt_FDeponent1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FDeponent1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_FDeponent1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2R)
        Me.txt_FDeponent1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0R)
        Me.txt_FDeponent1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FDeponent1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FDeponent1.TextWrap = False
        ComponentResourceManager.ApplyResources(Me.txt_FDeponent1, "txt_FDeponent1")
        '
        'j_ziro
        '
        Me.j_ziro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.4708377122879028R), Telerik.Reporting.Drawing.Unit.Mm(14.806670188903809R))
        Me.j_ziro.Name = "j_ziro"
        Me.j_ziro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.15099334716797R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.j_ziro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.j_ziro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_ziro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ComponentResourceManager.ApplyResources(Me.j_ziro, "j_ziro")
        '
        'txt_FZiro1
        '
        Me.txt_FZiro1.CanGrow = False
        Me.txt_FZiro1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.623836517333984R), Telerik.Reporting.Drawing.Unit.Mm(14.806670188903809R))
        Me.txt_FZiro1.Name = "txt_FZiro1"
        Me.txt_FZiro1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FZiro1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_FZiro1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2R)
        Me.txt_FZiro1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0R)
        Me.txt_FZiro1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FZiro1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FZiro1.TextWrap = False
        ComponentResourceManager.ApplyResources(Me.txt_FZiro1, "txt_FZiro1")
        '
        'txt_email
        '
        Me.txt_email.CanGrow = False
        Me.txt_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.4708377122879028R), Telerik.Reporting.Drawing.Unit.Mm(10.816659927368164R))
        Me.txt_email.Name = "txt_email"
        Me.txt_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(2.9899861812591553R))
        Me.txt_email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_email.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_email.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_email.TextWrap = False
        ComponentResourceManager.ApplyResources(Me.txt_email, "txt_email")
        '
        'txt_FAdresa
        '
        Me.txt_FAdresa.CanGrow = False
        Me.txt_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.4708377122879028R), Telerik.Reporting.Drawing.Unit.Mm(7.816660404205322R))
        Me.txt_FAdresa.Name = "txt_FAdresa"
        Me.txt_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.000000476837158R))
        Me.txt_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FAdresa.TextWrap = False
        ComponentResourceManager.ApplyResources(Me.txt_FAdresa, "txt_FAdresa")
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.0000008344650269R), Telerik.Reporting.Drawing.Unit.Mm(1.0000008344650269R))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119R), Telerik.Reporting.Drawing.Unit.Mm(5.996999263763428R))
        Me.txt_EmriFirme.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EmriFirme.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Style.Font.Name = "Tahoma"
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.txt_EmriFirme.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_EmriFirme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        ComponentResourceManager.ApplyResources(Me.txt_EmriFirme, "txt_EmriFirme")
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(1.3385828733444214R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_EmriFirme, Me.PictureBox1, Me.j_edb, Me.txt_FEDB, Me.j_deponent, Me.txt_FDeponent1, Me.j_ziro, Me.txt_FZiro1, Me.txt_email, Me.txt_FAdresa, Me.J_Titulli, Me.j_Shifra2, Me.j_ImeArt2, Me.j_Edmera2, Me.j_DDVstapka2, Me.j_nabCenaBezDDV2, Me.j_NabCenaSoDDV2, Me.TextBox10, Me.j_art_model})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'j_Shifra2
        '
        Me.j_Shifra2.CanGrow = False
        Me.j_Shifra2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(26.999990463256836R))
        Me.j_Shifra2.Name = "j_Shifra2"
        Me.j_Shifra2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.999995231628418R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_Shifra2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_Shifra2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_Shifra2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Shifra2.Style.Font.Bold = True
        Me.j_Shifra2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_Shifra2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Shifra2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Shifra2.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_Shifra2, "j_Shifra2")
        '
        'j_ImeArt2
        '
        Me.j_ImeArt2.CanGrow = False
        Me.j_ImeArt2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(12.701001167297363R), Telerik.Reporting.Drawing.Unit.Mm(26.999990463256836R))
        Me.j_ImeArt2.Name = "j_ImeArt2"
        Me.j_ImeArt2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(47.686500549316406R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_ImeArt2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_ImeArt2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_ImeArt2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_ImeArt2.Style.Font.Bold = True
        Me.j_ImeArt2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_ImeArt2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_ImeArt2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_ImeArt2.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_ImeArt2, "j_ImeArt2")
        '
        'j_Edmera2
        '
        Me.j_Edmera2.CanGrow = False
        Me.j_Edmera2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(104.39152526855469R), Telerik.Reporting.Drawing.Unit.Mm(26.999990463256836R))
        Me.j_Edmera2.Name = "j_Edmera2"
        Me.j_Edmera2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_Edmera2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_Edmera2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_Edmera2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Edmera2.Style.Font.Bold = True
        Me.j_Edmera2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_Edmera2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Edmera2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Edmera2.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_Edmera2, "j_Edmera2")
        '
        'j_DDVstapka2
        '
        Me.j_DDVstapka2.CanGrow = False
        Me.j_DDVstapka2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(118.3935317993164R), Telerik.Reporting.Drawing.Unit.Mm(26.999990463256836R))
        Me.j_DDVstapka2.Name = "j_DDVstapka2"
        Me.j_DDVstapka2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.999994277954102R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_DDVstapka2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_DDVstapka2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_DDVstapka2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_DDVstapka2.Style.Font.Bold = True
        Me.j_DDVstapka2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_DDVstapka2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_DDVstapka2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_DDVstapka2.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_DDVstapka2, "j_DDVstapka2")
        '
        'j_nabCenaBezDDV2
        '
        Me.j_nabCenaBezDDV2.CanGrow = False
        Me.j_nabCenaBezDDV2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(128.39553833007812R), Telerik.Reporting.Drawing.Unit.Mm(26.999990463256836R))
        Me.j_nabCenaBezDDV2.Name = "j_nabCenaBezDDV2"
        Me.j_nabCenaBezDDV2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.7213077545166R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_nabCenaBezDDV2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_nabCenaBezDDV2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_nabCenaBezDDV2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_nabCenaBezDDV2.Style.Font.Bold = True
        Me.j_nabCenaBezDDV2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_nabCenaBezDDV2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_nabCenaBezDDV2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_nabCenaBezDDV2.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_nabCenaBezDDV2, "j_nabCenaBezDDV2")
        '
        'j_NabCenaSoDDV2
        '
        Me.j_NabCenaSoDDV2.CanGrow = False
        Me.j_NabCenaSoDDV2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(150.11883544921875R), Telerik.Reporting.Drawing.Unit.Mm(26.999990463256836R))
        Me.j_NabCenaSoDDV2.Name = "j_NabCenaSoDDV2"
        Me.j_NabCenaSoDDV2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.04483985900879R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_NabCenaSoDDV2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_NabCenaSoDDV2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_NabCenaSoDDV2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_NabCenaSoDDV2.Style.Font.Bold = True
        Me.j_NabCenaSoDDV2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_NabCenaSoDDV2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_NabCenaSoDDV2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_NabCenaSoDDV2.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_NabCenaSoDDV2, "j_NabCenaSoDDV2")
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(171.1656951904297R), Telerik.Reporting.Drawing.Unit.Mm(26.999990463256836R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(8.67529582977295R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.TextBox10, "TextBox10")
        '
        'j_art_model
        '
        Me.j_art_model.CanGrow = False
        Me.j_art_model.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(60.389495849609375R), Telerik.Reporting.Drawing.Unit.Mm(26.999990463256836R))
        Me.j_art_model.Name = "j_art_model"
        Me.j_art_model.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(44.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_art_model.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_art_model.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_art_model.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_art_model.Style.Font.Bold = True
        Me.j_art_model.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_art_model.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_art_model.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_art_model.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_art_model, "j_art_model")
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(60.389495849609375R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(44.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.TextBox2, "TextBox2")
        '
        'j_art_model_2
        '
        Me.j_art_model_2.CanGrow = False
        Me.j_art_model_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(60.325992584228516R), Telerik.Reporting.Drawing.Unit.Mm(3.999006748199463R))
        Me.j_art_model_2.Name = "j_art_model_2"
        Me.j_art_model_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(44.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_art_model_2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_art_model_2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_art_model_2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_art_model_2.Style.Font.Bold = True
        Me.j_art_model_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_art_model_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_art_model_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_art_model_2.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_art_model_2, "j_art_model_2")
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(170.9218292236328R), Telerik.Reporting.Drawing.Unit.Mm(3.999006748199463R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(8.67529582977295R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.TextBox4, "TextBox4")
        '
        'j_NabCenaSoDDV
        '
        Me.j_NabCenaSoDDV.CanGrow = False
        Me.j_NabCenaSoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(150.01974487304688R), Telerik.Reporting.Drawing.Unit.Mm(3.999006748199463R))
        Me.j_NabCenaSoDDV.Name = "j_NabCenaSoDDV"
        Me.j_NabCenaSoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.04483985900879R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_NabCenaSoDDV.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_NabCenaSoDDV.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_NabCenaSoDDV.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_NabCenaSoDDV.Style.Font.Bold = True
        Me.j_NabCenaSoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_NabCenaSoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_NabCenaSoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_NabCenaSoDDV.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_NabCenaSoDDV, "j_NabCenaSoDDV")
        '
        'j_nabCenaBezDDV
        '
        Me.j_nabCenaBezDDV.CanGrow = False
        Me.j_nabCenaBezDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(128.32391357421875R), Telerik.Reporting.Drawing.Unit.Mm(3.999006748199463R))
        Me.j_nabCenaBezDDV.Name = "j_nabCenaBezDDV"
        Me.j_nabCenaBezDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.7213077545166R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_nabCenaBezDDV.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_nabCenaBezDDV.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_nabCenaBezDDV.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_nabCenaBezDDV.Style.Font.Bold = True
        Me.j_nabCenaBezDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_nabCenaBezDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_nabCenaBezDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_nabCenaBezDDV.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_nabCenaBezDDV, "j_nabCenaBezDDV")
        '
        'j_DDVstapka
        '
        Me.j_DDVstapka.CanGrow = False
        Me.j_DDVstapka.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(118.26973724365234R), Telerik.Reporting.Drawing.Unit.Mm(3.999006748199463R))
        Me.j_DDVstapka.Name = "j_DDVstapka"
        Me.j_DDVstapka.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.999994277954102R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_DDVstapka.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_DDVstapka.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_DDVstapka.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_DDVstapka.Style.Font.Bold = True
        Me.j_DDVstapka.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_DDVstapka.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_DDVstapka.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_DDVstapka.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_DDVstapka, "j_DDVstapka")
        '
        'j_Edmera
        '
        Me.j_Edmera.CanGrow = False
        Me.j_Edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(104.246826171875R), Telerik.Reporting.Drawing.Unit.Mm(3.999006748199463R))
        Me.j_Edmera.Name = "j_Edmera"
        Me.j_Edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_Edmera.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_Edmera.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_Edmera.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Edmera.Style.Font.Bold = True
        Me.j_Edmera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_Edmera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Edmera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Edmera.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_Edmera, "j_Edmera")
        '
        'j_ImeArt
        '
        Me.j_ImeArt.CanGrow = False
        Me.j_ImeArt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(12.700992584228516R), Telerik.Reporting.Drawing.Unit.Mm(3.999006748199463R))
        Me.j_ImeArt.Name = "j_ImeArt"
        Me.j_ImeArt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(47.686500549316406R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_ImeArt.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_ImeArt.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.j_ImeArt.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_ImeArt.Style.Font.Bold = True
        Me.j_ImeArt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_ImeArt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_ImeArt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_ImeArt.TextWrap = True
        ComponentResourceManager.ApplyResources(Me.j_ImeArt, "j_ImeArt")
        '
        'Rpt_Mat_Katart
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "Rpt_Mat_Katart"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(15R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.080393314361572R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    ''' <summary>
    ''' InitializeComponent must run first: it creates the boxes and loads their default text from
    ''' resources, which the language switch then overwrites.
    ''' </summary>
    Public Sub New()
        MyBase.new()

        'This call is required by the Telerik Report Initialization.
        'Do not delete it.
        InitializeComponent()

        'Add any constructor code after InitializeComponent call.
        Select Case My.Settings.Prg_Print_Jazik
            ' Any other setting keeps the resource texts. The model and count headers are not
            ' switched in this case either.
            Case "MKSQ"
                ' Option Compare Text makes this Case match the setting in any letter case, such
                ' as "mksq".
                J_Titulli.Value = Gjuhet_MKSQ._MKSQ_KatalogNaArtikli
                j_edb.Value = Gjuhet_MKSQ._MKSQ_EDB
                j_ziro.Value = Gjuhet_MKSQ._MKSQ_Ziro
                j_deponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
                j_strana.Value = Gjuhet_MKSQ._MKSQ_Strana
                ' Each label is set in both the page header and the report header copy.
                j_Sifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
                j_Shifra2.Value = Gjuhet_MKSQ._MKSQ_Shifra
                j_ImeArt.Value = Gjuhet_MKSQ._MKSQ_Ime2Line
                j_ImeArt2.Value = Gjuhet_MKSQ._MKSQ_Ime2Line
                j_Edmera.Value = Gjuhet_MKSQ._MKSQ_Edmera2Line
                j_Edmera2.Value = Gjuhet_MKSQ._MKSQ_Edmera2Line
                j_DDVstapka.Value = Gjuhet_MKSQ._MKSQ_DDV2Line
                j_DDVstapka2.Value = Gjuhet_MKSQ._MKSQ_DDV2Line

                ' When one box is assigned more than once, only its last assignment is kept.
                j_NabCenaSoDDV.Value = Gjuhet_MKSQ._MKSQ_CenaSoDDV
                j_nabCenaBezDDV.Value = Gjuhet_MKSQ._MKSQ_CenaBezDDV
                j_NabCenaSoDDV2.Value = Gjuhet_MKSQ._MKSQ_CenaBezDDV
                j_NabCenaSoDDV2.Value = Gjuhet_MKSQ._MKSQ_CenaSoDDV
                j_nabCenaBezDDV2.Value = Gjuhet_MKSQ._MKSQ_CenaBezDDV
                j_NabCenaSoDDV2.Value = Gjuhet_MKSQ._MKSQ_CenaSoDDV

        End Select
    End Sub

End Class
