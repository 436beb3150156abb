' Builds a portrait A4 Telerik report: InitializeComponent lays out every band, then the
' constructor replaces heading texts for the chosen print language. RPT_SQL is the report's
' DataSource, and each of its rows fills the detail band. The first page shows the report header,
' with the company block, title and column headings. Later pages show the page header instead,
' which repeats those headings beside the page label.
Option Compare Text
''' <summary>
''' Order report: a company header, then one row per item with code, name, model, ordered quantity
''' and current stock.
''' </summary>
Public Class Rpt_Poracka_Od_Klienti
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' Five boxes sit under heading columns whose left edges are at 0, 13, 72, 125 and 152 mm. The
    ''' last ends near 179 mm, inside the 180 mm that 15 mm margins leave on 210 mm A4. Numeric
    ''' values in the three right-hand boxes use {0:N2}, so 3 prints as 3.00.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Holds no items; it only draws a double rule at the bottom of each page.
    ''' </summary>
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Only the name is set here, so the connection and query have to be supplied before the report
    ''' renders.
    ''' </summary>
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents j_strana As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents J_Titulli As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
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
    ''' Printed once, on the first page; its copy of the column headings sits 27 mm down, below the
    ''' company block and logo.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents j_Shifra2 As Telerik.Reporting.TextBox
    Friend WithEvents j_ImeArt2 As Telerik.Reporting.TextBox
    Friend WithEvents j_model As Telerik.Reporting.TextBox
    Friend WithEvents j_kolicina As Telerik.Reporting.TextBox
    Friend WithEvents j_Sifra As Telerik.Reporting.TextBox
    Friend WithEvents t_j_kolicina2 As Telerik.Reporting.TextBox
    Friend WithEvents t_j_model2 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Artikal2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_momentalnazaliha As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Unlike its report-header twin, this box gets no ApplyResources call, so its text comes only
    ''' from the constructor's final assignment.
    ''' </summary>
    Friend WithEvents t_J_momentalnazaliha2 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rpt_Poracka_Od_Klienti))
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.j_strana = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.j_Sifra = New Telerik.Reporting.TextBox()
        Me.t_j_kolicina2 = New Telerik.Reporting.TextBox()
        Me.t_j_model2 = New Telerik.Reporting.TextBox()
        Me.t_J_Artikal2 = New Telerik.Reporting.TextBox()
        Me.t_J_momentalnazaliha2 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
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
        Me.j_model = New Telerik.Reporting.TextBox()
        Me.j_kolicina = New Telerik.Reporting.TextBox()
        Me.t_J_momentalnazaliha = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.43307095766067505R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_strana, Me.textBox26, Me.textBox27, Me.textBox28, Me.j_Sifra, Me.t_j_kolicina2, Me.t_j_model2, Me.t_J_Artikal2, Me.t_J_momentalnazaliha2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.PrintOnFirstPage = False
        Me.pageHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        'j_strana
        '
        Me.j_strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.j_strana.Name = "j_strana"
        Me.j_strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0697996616363525R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.j_strana.Style.Font.Name = "Tahoma"
        Me.j_strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        resources.ApplyResources(Me.j_strana, "j_strana")
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.869999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        resources.ApplyResources(Me.textBox26, "textBox26")
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.885799407958984R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        resources.ApplyResources(Me.textBox27, "textBox27")
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.631999969482422R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        resources.ApplyResources(Me.textBox28, "textBox28")
        '
        'j_Sifra
        '
        Me.j_Sifra.CanGrow = False
        Me.j_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(4.000000476837158R))
        Me.j_Sifra.Name = "j_Sifra"
        Me.j_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.999995231628418R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_Sifra.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_Sifra.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_Sifra.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.j_Sifra.Style.Font.Bold = True
        Me.j_Sifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Sifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Sifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Sifra.TextWrap = True
        resources.ApplyResources(Me.j_Sifra, "j_Sifra")
        '
        't_j_kolicina2
        '
        Me.t_j_kolicina2.CanGrow = False
        Me.t_j_kolicina2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(125.00199890136719R), Telerik.Reporting.Drawing.Unit.Mm(3.9990074634552R))
        Me.t_j_kolicina2.Name = "t_j_kolicina2"
        Me.t_j_kolicina2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.04483985900879R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.t_j_kolicina2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.t_j_kolicina2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.t_j_kolicina2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_j_kolicina2.Style.Font.Bold = True
        Me.t_j_kolicina2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_j_kolicina2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_j_kolicina2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_j_kolicina2.TextWrap = True
        resources.ApplyResources(Me.t_j_kolicina2, "t_j_kolicina2")
        '
        't_j_model2
        '
        Me.t_j_model2.CanGrow = False
        Me.t_j_model2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(72.26866149902344R), Telerik.Reporting.Drawing.Unit.Mm(3.9990074634552R))
        Me.t_j_model2.Name = "t_j_model2"
        Me.t_j_model2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(52.73333740234375R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.t_j_model2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.t_j_model2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.t_j_model2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_j_model2.Style.Font.Bold = True
        Me.t_j_model2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_j_model2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_j_model2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_j_model2.TextWrap = True
        resources.ApplyResources(Me.t_j_model2, "t_j_model2")
        '
        't_J_Artikal2
        '
        Me.t_J_Artikal2.CanGrow = False
        Me.t_J_Artikal2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(13.001996994018555R), Telerik.Reporting.Drawing.Unit.Mm(3.9990074634552R))
        Me.t_J_Artikal2.Name = "t_J_Artikal2"
        Me.t_J_Artikal2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(59.29700469970703R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.t_J_Artikal2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.t_J_Artikal2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.t_J_Artikal2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_Artikal2.Style.Font.Bold = True
        Me.t_J_Artikal2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Artikal2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Artikal2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Artikal2.TextWrap = True
        resources.ApplyResources(Me.t_J_Artikal2, "t_J_Artikal2")
        '
        't_J_momentalnazaliha2
        '
        Me.t_J_momentalnazaliha2.CanGrow = False
        Me.t_J_momentalnazaliha2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(152.04885864257812R), Telerik.Reporting.Drawing.Unit.Mm(3.9990074634552R))
        Me.t_J_momentalnazaliha2.Name = "t_J_momentalnazaliha2"
        Me.t_J_momentalnazaliha2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.044837951660156R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.t_J_momentalnazaliha2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.t_J_momentalnazaliha2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.t_J_momentalnazaliha2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_momentalnazaliha2.Style.Font.Bold = True
        Me.t_J_momentalnazaliha2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_momentalnazaliha2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_momentalnazaliha2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_momentalnazaliha2.TextWrap = True
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.1968502402305603R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox18, Me.TextBox20, Me.TextBox24, Me.TextBox29, Me.TextBox2})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox18
        '
        Me.TextBox18.Format = "{0:N2}"
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(125.00199890136719R), Telerik.Reporting.Drawing.Unit.Mm(0.0019863129127770662R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.044836044311523R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.TextWrap = False
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        '
        'TextBox20
        '
        Me.TextBox20.Format = "{0:N2}"
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(72.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0019863129127770662R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(53.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.TextWrap = False
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(12.965582847595215R), Telerik.Reporting.Drawing.Unit.Mm(0.0019863129127770662R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(59.29700469970703R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.TextWrap = True
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(0.0019863129127770662R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.999995231628418R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.TextWrap = False
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.07874001562595367R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        '
        'J_Titulli
        '
        Me.J_Titulli.CanGrow = False
        Me.J_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(74.0R), Telerik.Reporting.Drawing.Unit.Mm(14.806670188903809R))
        Me.J_Titulli.Name = "J_Titulli"
        Me.J_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55.000003814697266R), Telerik.Reporting.Drawing.Unit.Mm(10.19332504272461R))
        Me.J_Titulli.Style.Font.Bold = True
        Me.J_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.J_Titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_Titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_Titulli.TextWrap = False
        resources.ApplyResources(Me.J_Titulli, "J_Titulli")
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.47084045410156R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(49.37114334106445R), Telerik.Reporting.Drawing.Unit.Mm(25.0R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'j_edb
        '
        Me.j_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.4708377122879028R), Telerik.Reporting.Drawing.Unit.Mm(20.80666732788086R))
        Me.j_edb.Name = "j_edb"
        Me.j_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.15099334716797R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.j_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.j_edb, "j_edb")
        '
        'txt_FEDB
        '
        Me.txt_FEDB.CanGrow = False
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.623836517333984R), Telerik.Reporting.Drawing.Unit.Mm(20.80666732788086R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FEDB.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FEDB.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FEDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB.TextWrap = False
        resources.ApplyResources(Me.txt_FEDB, "txt_FEDB")
        '
        'j_deponent
        '
        Me.j_deponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.4708377122879028R), Telerik.Reporting.Drawing.Unit.Mm(17.806659698486328R))
        Me.j_deponent.Name = "j_deponent"
        Me.j_deponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.15099334716797R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.j_deponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_deponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_deponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.j_deponent, "j_deponent")
        '
        'txt_FDeponent1
        '
        Me.txt_FDeponent1.CanGrow = False
        Me.txt_FDeponent1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.623836517333984R), Telerik.Reporting.Drawing.Unit.Mm(17.806659698486328R))
        Me.txt_FDeponent1.Name = "txt_FDeponent1"
        Me.txt_FDeponent1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FDeponent1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FDeponent1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FDeponent1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FDeponent1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FDeponent1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FDeponent1.TextWrap = False
        resources.ApplyResources(Me.txt_FDeponent1, "txt_FDeponent1")
        '
        'j_ziro
        '
        Me.j_ziro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.4708377122879028R), Telerik.Reporting.Drawing.Unit.Mm(14.806670188903809R))
        Me.j_ziro.Name = "j_ziro"
        Me.j_ziro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.15099334716797R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.j_ziro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_ziro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_ziro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.j_ziro, "j_ziro")
        '
        'txt_FZiro1
        '
        Me.txt_FZiro1.CanGrow = False
        Me.txt_FZiro1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.623836517333984R), Telerik.Reporting.Drawing.Unit.Mm(14.806670188903809R))
        Me.txt_FZiro1.Name = "txt_FZiro1"
        Me.txt_FZiro1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FZiro1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FZiro1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FZiro1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FZiro1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FZiro1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FZiro1.TextWrap = False
        resources.ApplyResources(Me.txt_FZiro1, "txt_FZiro1")
        '
        'txt_email
        '
        Me.txt_email.CanGrow = False
        Me.txt_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.4708377122879028R), Telerik.Reporting.Drawing.Unit.Mm(10.816659927368164R))
        Me.txt_email.Name = "txt_email"
        Me.txt_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(2.9899861812591553R))
        Me.txt_email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_email.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_email.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_email.TextWrap = False
        resources.ApplyResources(Me.txt_email, "txt_email")
        '
        'txt_FAdresa
        '
        Me.txt_FAdresa.CanGrow = False
        Me.txt_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.4708377122879028R), Telerik.Reporting.Drawing.Unit.Mm(7.816660404205322R))
        Me.txt_FAdresa.Name = "txt_FAdresa"
        Me.txt_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.000000476837158R))
        Me.txt_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FAdresa.TextWrap = False
        resources.ApplyResources(Me.txt_FAdresa, "txt_FAdresa")
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.0000008344650269R), Telerik.Reporting.Drawing.Unit.Mm(1.0000008344650269R))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(5.996999263763428R))
        Me.txt_EmriFirme.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txt_EmriFirme.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Style.Font.Name = "Tahoma"
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_EmriFirme.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_EmriFirme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        resources.ApplyResources(Me.txt_EmriFirme, "txt_EmriFirme")
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(1.3385828733444214R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_EmriFirme, Me.PictureBox1, Me.j_edb, Me.txt_FEDB, Me.j_deponent, Me.txt_FDeponent1, Me.j_ziro, Me.txt_FZiro1, Me.txt_email, Me.txt_FAdresa, Me.J_Titulli, Me.j_Shifra2, Me.j_ImeArt2, Me.j_model, Me.j_kolicina, Me.t_J_momentalnazaliha})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        'j_Shifra2
        '
        Me.j_Shifra2.CanGrow = False
        Me.j_Shifra2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(26.999990463256836R))
        Me.j_Shifra2.Name = "j_Shifra2"
        Me.j_Shifra2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.999995231628418R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_Shifra2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_Shifra2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_Shifra2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.j_Shifra2.Style.Font.Bold = True
        Me.j_Shifra2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Shifra2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Shifra2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Shifra2.TextWrap = True
        resources.ApplyResources(Me.j_Shifra2, "j_Shifra2")
        '
        'j_ImeArt2
        '
        Me.j_ImeArt2.CanGrow = False
        Me.j_ImeArt2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(12.701001167297363R), Telerik.Reporting.Drawing.Unit.Mm(26.999990463256836R))
        Me.j_ImeArt2.Name = "j_ImeArt2"
        Me.j_ImeArt2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(59.29700469970703R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_ImeArt2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_ImeArt2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_ImeArt2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.j_ImeArt2.Style.Font.Bold = True
        Me.j_ImeArt2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_ImeArt2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_ImeArt2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_ImeArt2.TextWrap = True
        resources.ApplyResources(Me.j_ImeArt2, "j_ImeArt2")
        '
        'j_model
        '
        Me.j_model.CanGrow = False
        Me.j_model.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(72.0R), Telerik.Reporting.Drawing.Unit.Mm(26.999990463256836R))
        Me.j_model.Name = "j_model"
        Me.j_model.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(53.000003814697266R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_model.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_model.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_model.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.j_model.Style.Font.Bold = True
        Me.j_model.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_model.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_model.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_model.TextWrap = True
        resources.ApplyResources(Me.j_model, "j_model")
        '
        'j_kolicina
        '
        Me.j_kolicina.CanGrow = False
        Me.j_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(125.00199890136719R), Telerik.Reporting.Drawing.Unit.Mm(26.999990463256836R))
        Me.j_kolicina.Name = "j_kolicina"
        Me.j_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.044837951660156R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_kolicina.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_kolicina.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_kolicina.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.j_kolicina.Style.Font.Bold = True
        Me.j_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_kolicina.TextWrap = True
        resources.ApplyResources(Me.j_kolicina, "j_kolicina")
        '
        't_J_momentalnazaliha
        '
        Me.t_J_momentalnazaliha.CanGrow = False
        Me.t_J_momentalnazaliha.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(152.04885864257812R), Telerik.Reporting.Drawing.Unit.Mm(26.99900245666504R))
        Me.t_J_momentalnazaliha.Name = "t_J_momentalnazaliha"
        Me.t_J_momentalnazaliha.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.044837951660156R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.t_J_momentalnazaliha.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.t_J_momentalnazaliha.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.t_J_momentalnazaliha.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_momentalnazaliha.Style.Font.Bold = True
        Me.t_J_momentalnazaliha.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_momentalnazaliha.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_momentalnazaliha.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_momentalnazaliha.TextWrap = True
        resources.ApplyResources(Me.t_J_momentalnazaliha, "t_J_momentalnazaliha")
        '
        'TextBox2
        '
        Me.TextBox2.Format = "{0:N2}"
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(152.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.044836044311523R), Telerik.Reporting.Drawing.Unit.Mm(4.998011112213135R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.TextWrap = False
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        '
        'Rpt_Poracka_Od_Klienti
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "Rpt_Mat_Katart"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.080393314361572R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Labels are assigned after InitializeComponent, because its ApplyResources calls would
    ''' overwrite any value set earlier.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        Dim jaziki As String
        ' Read once in the constructor, so a changed setting affects only reports created
        ' afterwards.
        jaziki = My.Settings.Prg_Print_Jazik
        ' Option Compare Text makes this match case-insensitively. Any other setting keeps the
        ' labels loaded from the resource file.
        Select Case jaziki
            Case "MKSQ"

                J_Titulli.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Artikli_Poracka
                j_edb.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_EDB
                j_ziro.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Ziro
                j_deponent.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Deponent
                j_strana.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Strana
                'Kombinacija e elementeve brojki
                j_Sifra.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Shifra
                ' The page header is skipped on page one, so each column heading exists twice: the
                ' report-header copy prints on the first page and the page-header copy on later
                ' pages. Set both.
                j_Shifra2.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Shifra

                t_J_Artikal2.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_ImeLine
                t_j_kolicina2.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Kolicina
                j_kolicina.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Kolicina

                j_ImeArt2.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Ime2Line
                t_J_Artikal2.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Ime2Line

                j_model.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Model2L
                t_j_model2.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Model2L

                ' Only the report-header copy of the stock heading is set inside the Case; the
                ' page-header copy is filled after the Select.
                t_J_momentalnazaliha.Value = Jalvelix.Gjuhet_MKSQ._MKSQ_Momentalna_Zaliha2L

        End Select
        ' Runs for every language because it sits outside the Select. With MKSQ it copies the
        ' translated heading; otherwise it copies the resource text, giving the otherwise empty
        ' page-header box its label.
        t_J_momentalnazaliha2.Value = t_J_momentalnazaliha.Value


    End Sub
End Class
