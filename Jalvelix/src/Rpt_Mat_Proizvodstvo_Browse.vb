''' <summary>
''' Report header, group captions, detail rows and group totals are laid out on a 180 mm body. Body
''' width plus 15 mm left and right margins gives 180 + 30 = 210 mm, the A4 width. Widening any
''' column past that spills onto an extra page.
''' </summary>
Public Class Rpt_Mat_Proizvodstvo_Browse
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Holds the page label, PageNumber, a slash and PageCount, which sit edge to edge: 16.169 +
    ''' 0.762 = 16.931 cm, and the slash starts at 16.936 cm. Moving one of these boxes means moving
    ''' the others.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' Detail values bind to query columns by name, so a renamed column in the RPT_SQL query prints
    ''' blank.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents j_strana As Telerik.Reporting.TextBox
    Friend WithEvents J_Titulli As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its Value is only a space, and it can neither grow nor wrap, so it prints blank unless its
    ''' Value is set after construction; longer text is clipped at 44 mm. The boxes t_Edb and
    ''' t_Deponent behave the same way.
    ''' </summary>
    Friend WithEvents txt_FZiro1 As Telerik.Reporting.TextBox
    Friend WithEvents j_ziro As Telerik.Reporting.TextBox
    Friend WithEvents t_Edb As Telerik.Reporting.TextBox
    Friend WithEvents j_deponent As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Has no image assigned; ScaleProportional fits any image into 48.6 × 25 mm, ending at 131 +
    ''' 48.6 = 179.6 mm.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Prints the literal "TextBox1" unless its Value is replaced.
    ''' </summary>
    Friend WithEvents txt_EmriFirme As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' Group1 gets no grouping expression, so all rows form one group and the footer SUMs are
    ''' totals over the whole data set; PrintOnEveryPage repeats these captions on each page.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Footer SUM boxes must keep the same left edges as their detail columns (107, 132, 157 mm) to
    ''' line up.
    ''' </summary>
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents j_NabCenaSoDDV2 As Telerik.Reporting.TextBox
    Friend WithEvents j_nabCenaBezDDV2 As Telerik.Reporting.TextBox
    Friend WithEvents j_ImeArt2 As Telerik.Reporting.TextBox
    Friend WithEvents j_Shifra2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' N0 rounds to whole numbers with group separators, for example 1234.56 prints as 1,235 under
    ''' a culture that uses commas.
    ''' </summary>
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' RPT_SQL is only given a name here; its connection and query must be set before rendering.
    ''' </summary>
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents t_Deponent As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' {0:d} prints the short date only and drops the time.
    ''' </summary>
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.j_NabCenaSoDDV2 = New Telerik.Reporting.TextBox()
        Me.j_nabCenaBezDDV2 = New Telerik.Reporting.TextBox()
        Me.j_ImeArt2 = New Telerik.Reporting.TextBox()
        Me.j_Shifra2 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.j_strana = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.J_Titulli = New Telerik.Reporting.TextBox()
        Me.txt_FZiro1 = New Telerik.Reporting.TextBox()
        Me.j_ziro = New Telerik.Reporting.TextBox()
        Me.t_Edb = New Telerik.Reporting.TextBox()
        Me.j_deponent = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.t_Deponent = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0000004768371582R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox14, Me.TextBox15, Me.TextBox16})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7000996470451355R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_NabCenaSoDDV2, Me.j_nabCenaBezDDV2, Me.j_ImeArt2, Me.j_Shifra2, Me.TextBox2, Me.TextBox6, Me.TextBox1, Me.TextBox10})
        Me.groupHeaderSection.KeepTogether = False
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        Me.groupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        '
        'j_NabCenaSoDDV2
        '
        Me.j_NabCenaSoDDV2.CanGrow = False
        Me.j_NabCenaSoDDV2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(157.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.j_NabCenaSoDDV2.Name = "j_NabCenaSoDDV2"
        Me.j_NabCenaSoDDV2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.62839698791504R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_NabCenaSoDDV2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_NabCenaSoDDV2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_NabCenaSoDDV2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.j_NabCenaSoDDV2.Style.Font.Bold = True
        Me.j_NabCenaSoDDV2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_NabCenaSoDDV2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_NabCenaSoDDV2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_NabCenaSoDDV2.TextWrap = True
        Me.j_NabCenaSoDDV2.Value = "Продажна    Вредност"
        '
        'j_nabCenaBezDDV2
        '
        Me.j_nabCenaBezDDV2.CanGrow = False
        Me.j_nabCenaBezDDV2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(106.99800872802734R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.j_nabCenaBezDDV2.Name = "j_nabCenaBezDDV2"
        Me.j_nabCenaBezDDV2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999988555908203R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_nabCenaBezDDV2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_nabCenaBezDDV2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_nabCenaBezDDV2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.j_nabCenaBezDDV2.Style.Font.Bold = True
        Me.j_nabCenaBezDDV2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_nabCenaBezDDV2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_nabCenaBezDDV2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_nabCenaBezDDV2.TextWrap = True
        Me.j_nabCenaBezDDV2.Value = "Произведена вредност"
        '
        'j_ImeArt2
        '
        Me.j_ImeArt2.CanGrow = False
        Me.j_ImeArt2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(12.999999046325684R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.j_ImeArt2.Name = "j_ImeArt2"
        Me.j_ImeArt2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_ImeArt2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_ImeArt2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_ImeArt2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.j_ImeArt2.Style.Font.Bold = True
        Me.j_ImeArt2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_ImeArt2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_ImeArt2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_ImeArt2.TextWrap = True
        Me.j_ImeArt2.Value = "Од Организациона Единица"
        '
        'j_Shifra2
        '
        Me.j_Shifra2.CanGrow = False
        Me.j_Shifra2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.06250022351741791R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.j_Shifra2.Name = "j_Shifra2"
        Me.j_Shifra2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.935500144958496R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.j_Shifra2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_Shifra2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_Shifra2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.j_Shifra2.Style.Font.Bold = True
        Me.j_Shifra2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_Shifra2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Shifra2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Shifra2.TextWrap = True
        Me.j_Shifra2.Value = "ОД ОЕ"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(61.99800109863281R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.679317474365234R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.TextWrap = True
        Me.TextBox2.Value = "Датум"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(79.67938232421875R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(8.995997428894043R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.TextWrap = True
        Me.TextBox6.Value = "Бр Док."
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3999997079372406R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.j_strana})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.936458587646484R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.201040267944336R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.169166564941406R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox26.Value = "= PageNumber"
        '
        'j_strana
        '
        Me.j_strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.j_strana.Name = "j_strana"
        Me.j_strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0697996616363525R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.j_strana.Style.Font.Name = "Tahoma"
        Me.j_strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_strana.Value = "Страна :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3999004662036896R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.TextBox8, Me.TextBox7, Me.TextBox3, Me.TextBox5, Me.TextBox9, Me.TextBox4, Me.TextBox13})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0020064988639205694R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.998002052307129R), Telerik.Reporting.Drawing.Unit.Mm(3.9969983100891113R))
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.TextWrap = True
        Me.TextBox11.Value = "=Fields.Mat_ST_IN_Pr1"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N0}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(157.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0020064988639205694R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.628398895263672R), Telerik.Reporting.Drawing.Unit.Mm(3.9969983100891113R))
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.TextWrap = True
        Me.TextBox8.Value = "=Fields.ProdVred"
        '
        'TextBox7
        '
        Me.TextBox7.Format = "{0:N0}"
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(106.99800872802734R), Telerik.Reporting.Drawing.Unit.Mm(0.0020064988639205694R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(3.9969983100891113R))
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.TextWrap = True
        Me.TextBox7.Value = "=Fields.nabVred"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(12.999999046325684R), Telerik.Reporting.Drawing.Unit.Mm(0.0020064988639205694R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48.99599075317383R), Telerik.Reporting.Drawing.Unit.Mm(3.9969983100891113R))
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.TextWrap = True
        Me.TextBox3.Value = "=Fields.ProdMesto"
        '
        'TextBox5
        '
        Me.TextBox5.Format = "{0:d}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(61.99799728393555R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.67931365966797R), Telerik.Reporting.Drawing.Unit.Mm(3.9969983100891113R))
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.TextWrap = True
        Me.TextBox5.Value = "=Fields.Mat_ST_IN_Datum"
        '
        'TextBox9
        '
        Me.TextBox9.Format = "{0}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(79.67938232421875R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(8.995993614196777R), Telerik.Reporting.Drawing.Unit.Mm(3.9969983100891113R))
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.TextWrap = True
        Me.TextBox9.Value = "=Fields.Mat_ST_IN_BrDok"
        '
        'J_Titulli
        '
        Me.J_Titulli.CanGrow = False
        Me.J_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(73.0R), Telerik.Reporting.Drawing.Unit.Mm(15.00000286102295R))
        Me.J_Titulli.Name = "J_Titulli"
        Me.J_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(57.99799728393555R), Telerik.Reporting.Drawing.Unit.Mm(10.19332504272461R))
        Me.J_Titulli.Style.Font.Bold = True
        Me.J_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.J_Titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_Titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_Titulli.TextWrap = False
        Me.J_Titulli.Value = "Листа на Производство"
        '
        'txt_FZiro1
        '
        Me.txt_FZiro1.CanGrow = False
        Me.txt_FZiro1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(27.018747329711914R), Telerik.Reporting.Drawing.Unit.Mm(15.00000286102295R))
        Me.txt_FZiro1.Name = "txt_FZiro1"
        Me.txt_FZiro1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FZiro1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FZiro1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FZiro1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FZiro1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FZiro1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FZiro1.TextWrap = False
        Me.txt_FZiro1.Value = " "
        '
        'j_ziro
        '
        Me.j_ziro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.354164719581604R), Telerik.Reporting.Drawing.Unit.Mm(15.089508056640625R))
        Me.j_ziro.Name = "j_ziro"
        Me.j_ziro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.15099334716797R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.j_ziro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_ziro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_ziro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_ziro.Value = "Ж-ро С-тка :"
        '
        't_Edb
        '
        Me.t_Edb.CanGrow = False
        Me.t_Edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(27.018747329711914R), Telerik.Reporting.Drawing.Unit.Mm(18.175003051757812R))
        Me.t_Edb.Name = "t_Edb"
        Me.t_Edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_Edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Edb.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_Edb.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_Edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_Edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Edb.TextWrap = False
        Me.t_Edb.Value = " "
        '
        'j_deponent
        '
        Me.j_deponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.354164719581604R), Telerik.Reporting.Drawing.Unit.Mm(18.175003051757812R))
        Me.j_deponent.Name = "j_deponent"
        Me.j_deponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.15099334716797R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.j_deponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_deponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_deponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_deponent.Value = "ЕДБ :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(131.0R), Telerik.Reporting.Drawing.Unit.Mm(0.4479196071624756R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48.6284065246582R), Telerik.Reporting.Drawing.Unit.Mm(25.0R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.354164719581604R), Telerik.Reporting.Drawing.Unit.Mm(1.2416695356369019R))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(5.996999263763428R))
        Me.txt_EmriFirme.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_EmriFirme.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Style.Font.Name = "Tahoma"
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_EmriFirme.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_EmriFirme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EmriFirme.Value = "TextBox1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.txt_FZiro1, Me.j_ziro, Me.t_Edb, Me.j_deponent, Me.J_Titulli, Me.txt_EmriFirme, Me.TextBox12, Me.t_Deponent})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.354164719581604R), Telerik.Reporting.Drawing.Unit.Mm(21.16700553894043R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.15099334716797R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Депонент :"
        '
        't_Deponent
        '
        Me.t_Deponent.CanGrow = False
        Me.t_Deponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(27.018747329711914R), Telerik.Reporting.Drawing.Unit.Mm(21.16700553894043R))
        Me.t_Deponent.Name = "t_Deponent"
        Me.t_Deponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_Deponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Deponent.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_Deponent.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_Deponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_Deponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Deponent.TextWrap = False
        Me.t_Deponent.Value = " "
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(88.67737579345703R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.320642471313477R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.TextBox1.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.TextWrap = True
        Me.TextBox1.Value = "Бр Фактура"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(88.67738342285156R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.32063865661621R), Telerik.Reporting.Drawing.Unit.Mm(3.9969983100891113R))
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.TextWrap = True
        Me.TextBox4.Value = "=Fields.Mat_ST_IN_BrFaktura"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(132.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999988555908203R), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734R))
        Me.TextBox10.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.TextWrap = True
        Me.TextBox10.Value = "Маржа"
        '
        'TextBox13
        '
        Me.TextBox13.Format = "{0:N0}"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(132.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(3.9969983100891113R))
        Me.TextBox13.Style.Font.Bold = False
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.TextWrap = True
        Me.TextBox13.Value = "=Fields.Marza"
        '
        'TextBox14
        '
        Me.TextBox14.Format = "{0:N0}"
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(132.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0020024615805596113R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(4.997997760772705R))
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.TextWrap = True
        Me.TextBox14.Value = "=SUM(Fields.Marza)"
        '
        'TextBox15
        '
        Me.TextBox15.Format = "{0:N0}"
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(106.99800872802734R), Telerik.Reporting.Drawing.Unit.Mm(0.0020024615805596113R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(4.997997760772705R))
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.TextWrap = True
        Me.TextBox15.Value = "=SUM(Fields.nabVred)"
        '
        'TextBox16
        '
        Me.TextBox16.Format = "{0:N0}"
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(156.99998474121094R), Telerik.Reporting.Drawing.Unit.Mm(0.0020024615805596113R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.628398895263672R), Telerik.Reporting.Drawing.Unit.Mm(4.997997760772705R))
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.TextWrap = True
        Me.TextBox16.Value = "=SUM(Fields.ProdVred)"
        '
        'Rpt_Mat_Proizvodstvo_Browse
        '
        Me.DataSource = Me.RPT_SQL
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.ReportHeaderSection1})
        Me.Name = "Rpt_Mat_Katalog_Klient"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(17.99989891052246R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
