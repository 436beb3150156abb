' Lays out a landscape A4 Telerik report that prints one dashed-underlined line per row of the
' query in RptSQL, with wrapped column captions in the report header and bold column totals in the
' report footer. InitializeComponent creates every section and item, places them, adds them to
' their sections and makes RptSQL the report's DataSource. All of this runs between BeginInit and
' EndInit. A stylesheet rule gives every text item 2 pt of left and right padding.
Imports Telerik.Reporting.Drawing

''' <summary>
''' Landscape A4 is 297 mm wide, and two 15 mm margins leave 267 mm, the Width set below. The
''' right-most column ends near 10.49 in (about 266 mm), so widening one column needs room taken
''' from another.
''' </summary>
Public Class Rpt_MatEX_Kalkulacii_Browse
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Rows are 0.165 in tall and most boxes are 0.157 in, so a taller font or box makes each row
    ''' grow.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' textBox25 to textBox28 print the label, PageNumber, a slash and PageCount. The slash at
    ''' 25.64 cm fills the gap between the number box, which ends near 25.63 cm, and the count box
    ''' at 25.88 cm, so move all four together.
    ''' </summary>
    Friend WithEvents textBox25 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox14 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T_DO, T_od and the other header value boxes start as a single space, and nothing here sets
    ''' them, so they print blank unless filled through these Friend fields.
    ''' </summary>
    Friend WithEvents T_DO As Telerik.Reporting.TextBox
    Friend WithEvents T_od As Telerik.Reporting.TextBox
    Friend WithEvents textBox11 As Telerik.Reporting.TextBox
    Friend WithEvents textBox10 As Telerik.Reporting.TextBox
    Friend WithEvents textBox7 As Telerik.Reporting.TextBox
    Friend WithEvents t_edb As Telerik.Reporting.TextBox
    Friend WithEvents textBox5 As Telerik.Reporting.TextBox
    Friend WithEvents t_ziro As Telerik.Reporting.TextBox
    Friend WithEvents textBox3 As Telerik.Reporting.TextBox
    Friend WithEvents t_mesto As Telerik.Reporting.TextBox
    Friend WithEvents T_emriFirme As Telerik.Reporting.TextBox
    ''' <summary>
    ''' No image is assigned here. ScaleProportional keeps the aspect ratio of any image set through
    ''' this field within 1.39 by 0.99 in.
    ''' </summary>
    Friend WithEvents pictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Detail and footer expressions read columns by name from the query in the resource string
    ''' RptSQL.SelectCommand; renaming a column there means renaming it in those expressions too.
    ''' </summary>
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Columns print left to right by Location, not by declaration order. For example, TextBox2
    ''' (Marza) at 6.67 in sits between DDV18Vlezen at 6.08 in and Vkup5Prod at 7.30 in.
    ''' </summary>
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The value takes .Date of the date field, and the {0:d} format then prints it as a culture
    ''' short date.
    ''' </summary>
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Amount columns use {0:N0}, which rounds to whole units with group separators, so 1234.6
    ''' prints as 1,235 under an English culture.
    ''' </summary>
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Column captions sit near y 1.10 in inside the 1.35 in header, use a 7 px font and wrap. Each
    ''' caption keeps the x offset and width of its detail box.
    ''' </summary>
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This box is 10.49 in wide and 0.05 in tall with a double bottom border and a blank value, so
    ''' it prints only as a rule above the captions.
    ''' </summary>
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Footer sums run once over all rows. Each sits at the same x offset as its detail column and
    ''' header label, so move the three together.
    ''' </summary>
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rpt_MatEX_Kalkulacii_Browse))
        Dim StyleRule1 As StyleRule = New StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.textBox25 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.textBox14 = New Telerik.Reporting.TextBox()
        Me.T_DO = New Telerik.Reporting.TextBox()
        Me.T_od = New Telerik.Reporting.TextBox()
        Me.textBox11 = New Telerik.Reporting.TextBox()
        Me.textBox10 = New Telerik.Reporting.TextBox()
        Me.textBox7 = New Telerik.Reporting.TextBox()
        Me.t_edb = New Telerik.Reporting.TextBox()
        Me.textBox5 = New Telerik.Reporting.TextBox()
        Me.t_ziro = New Telerik.Reporting.TextBox()
        Me.textBox3 = New Telerik.Reporting.TextBox()
        Me.t_mesto = New Telerik.Reporting.TextBox()
        Me.T_emriFirme = New Telerik.Reporting.TextBox()
        Me.pictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Unit.Inch(0.1653544157743454R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox15, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox23, Me.TextBox22, Me.TextBox24, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox49, Me.TextBox50, Me.TextBox2, Me.TextBox4})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = BorderType.Dashed
        '
        'TextBox15
        '
        Me.TextBox15.Location = New PointU(Unit.Inch(3.941853719879873E-05R), Unit.Inch(3.941853719879873E-05R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(Unit.Inch(0.38315504789352417R), Unit.Inch(0.15744082629680634R))
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox15.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox15.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox15.TextWrap = False
        Me.TextBox15.Value = "= Fields.Mat_ST_IN_Pr1"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New PointU(Unit.Inch(1.3518441915512085R), Unit.Inch(0.0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(Unit.Inch(0.4723621904850006R), Unit.Inch(0.15748023986816406R))
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox19.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox19.TextWrap = False
        Me.TextBox19.Value = "= Fields.Mat_ST_IN_Dobavuvac"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New PointU(Unit.Inch(1.8242851495742798R), Unit.Inch(0.007874171249568462R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(Unit.Inch(1.6534645557403564R), Unit.Inch(0.14960606396198273R))
        Me.TextBox20.Style.Font.Name = "Tahoma"
        Me.TextBox20.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox20.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox20.TextWrap = False
        Me.TextBox20.Value = "= Fields.Anal_Emri"
        '
        'TextBox21
        '
        Me.TextBox21.Format = "{0:d}"
        Me.TextBox21.Location = New PointU(Unit.Inch(0.3832732141017914R), Unit.Inch(0.0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New SizeU(Unit.Inch(0.5747912526130676R), Unit.Inch(0.15748023986816406R))
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox21.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox21.TextWrap = False
        Me.TextBox21.Value = "= Fields.Mat_ST_IN_Datum.Date.Date"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New PointU(Unit.Inch(0.9581432342529297R), Unit.Inch(0.0R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New SizeU(Unit.Inch(0.3936217725276947R), Unit.Inch(0.15748023986816406R))
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox23.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox23.TextWrap = False
        Me.TextBox23.Value = "= Fields.Mat_ST_IN_BrDok"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New PointU(Unit.Inch(3.4778287410736084R), Unit.Inch(0.0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New SizeU(Unit.Inch(0.6693732142448425R), Unit.Inch(0.157479926943779R))
        Me.TextBox22.Style.Font.Name = "Tahoma"
        Me.TextBox22.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox22.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox22.TextWrap = False
        Me.TextBox22.Value = "= Fields.Mat_ST_IN_BrFaktura"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N0}"
        Me.TextBox24.Location = New PointU(Unit.Inch(4.147280693054199R), Unit.Inch(0.0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(Unit.Inch(0.6693738102912903R), Unit.Inch(0.15748023986816406R))
        Me.TextBox24.Style.Font.Name = "Tahoma"
        Me.TextBox24.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox24.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox24.TextWrap = False
        Me.TextBox24.Value = "= Fields.IznosSo"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:N0}"
        Me.TextBox29.Location = New PointU(Unit.Inch(4.816732883453369R), Unit.Inch(0.0R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New SizeU(Unit.Inch(0.6693738102912903R), Unit.Inch(0.15748023986816406R))
        Me.TextBox29.Style.Font.Name = "Tahoma"
        Me.TextBox29.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox29.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox29.TextWrap = False
        Me.TextBox29.Value = "= Fields.IznosBez"
        '
        'TextBox30
        '
        Me.TextBox30.Format = "{0:N0}"
        Me.TextBox30.Location = New PointU(Unit.Inch(5.486185550689697R), Unit.Inch(0.0R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New SizeU(Unit.Inch(0.5905513763427734R), Unit.Inch(0.157479926943779R))
        Me.TextBox30.Style.Font.Name = "Tahoma"
        Me.TextBox30.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox30.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox30.TextWrap = False
        Me.TextBox30.Value = "= Fields.DDV5Vlezen"
        '
        'TextBox31
        '
        Me.TextBox31.Format = "{0:N0}"
        Me.TextBox31.Location = New PointU(Unit.Inch(6.076816082000732R), Unit.Inch(3.941853719879873E-05R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New SizeU(Unit.Inch(0.5905513763427734R), Unit.Inch(0.15744049847126007R))
        Me.TextBox31.Style.Font.Name = "Tahoma"
        Me.TextBox31.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox31.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox31.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox31.TextWrap = False
        Me.TextBox31.Value = "= Fields.DDV18Vlezen"
        '
        'TextBox32
        '
        Me.TextBox32.Format = "{0:N0}"
        Me.TextBox32.Location = New PointU(Unit.Inch(9.187445640563965R), Unit.Inch(0.0078743826597929R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New SizeU(Unit.Inch(0.6271705627441406R), Unit.Inch(0.15744049847126007R))
        Me.TextBox32.Style.Font.Name = "Tahoma"
        Me.TextBox32.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox32.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox32.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox32.TextWrap = False
        Me.TextBox32.Value = "= Fields.DDV5Izlez"
        '
        'TextBox33
        '
        Me.TextBox33.Format = "{0:N0}"
        Me.TextBox33.Location = New PointU(Unit.Inch(7.297445774078369R), Unit.Inch(0.003937085624784231R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New SizeU(Unit.Inch(0.6299209594726562R), Unit.Inch(0.15354283154010773R))
        Me.TextBox33.Style.Font.Name = "Tahoma"
        Me.TextBox33.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox33.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox33.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox33.TextWrap = False
        Me.TextBox33.Value = "= Fields.Vkup5Prod"
        '
        'TextBox49
        '
        Me.TextBox49.Format = "{0:N0}"
        Me.TextBox49.Location = New PointU(Unit.Inch(7.927445888519287R), Unit.Inch(0.003937085624784231R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New SizeU(Unit.Inch(0.6299209594726562R), Unit.Inch(0.15354283154010773R))
        Me.TextBox49.Style.Font.Name = "Tahoma"
        Me.TextBox49.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox49.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox49.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox49.TextWrap = False
        Me.TextBox49.Value = "= Fields.Vkup18Prod"
        '
        'TextBox50
        '
        Me.TextBox50.Format = "{0:N0}"
        Me.TextBox50.Location = New PointU(Unit.Inch(8.557445526123047R), Unit.Inch(0.003937085624784231R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New SizeU(Unit.Inch(0.6299209594726562R), Unit.Inch(0.15354283154010773R))
        Me.TextBox50.Style.Font.Name = "Tahoma"
        Me.TextBox50.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox50.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox50.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox50.TextWrap = False
        Me.TextBox50.Value = "= Fields.Vkup0Prod"
        '
        'TextBox2
        '
        Me.TextBox2.Format = "{0:N0}"
        Me.TextBox2.Location = New PointU(Unit.Inch(6.667446136474609R), Unit.Inch(0.0019685428123921156R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Inch(0.6299209594726562R), Unit.Inch(0.15354283154010773R))
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox2.TextWrap = False
        Me.TextBox2.Value = "= Fields.Marza"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0:N0}"
        Me.TextBox4.Location = New PointU(Unit.Inch(9.81469440460205R), Unit.Inch(0.0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Inch(0.6723988652229309R), Unit.Inch(0.15744049847126007R))
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox4.TextWrap = False
        Me.TextBox4.Value = "= Fields.DDV18Izlez"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Unit.Inch(0.27559056878089905R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox25, Me.textBox26, Me.textBox27, Me.textBox28})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'textBox25
        '
        Me.textBox25.Location = New PointU(Unit.Cm(23.599998474121094R), Unit.Cm(0.09999994933605194R))
        Me.textBox25.Name = "textBox25"
        Me.textBox25.Size = New SizeU(Unit.Cm(1.2697997093200684R), Unit.Cm(0.5080004930496216R))
        Me.textBox25.Style.Font.Name = "Tahoma"
        Me.textBox25.Style.Font.Size = Unit.Point(8.0R)
        Me.textBox25.Value = "Страна :"
        '
        'textBox26
        '
        Me.textBox26.Location = New PointU(Unit.Cm(24.869998931884766R), Unit.Cm(0.09999994933605194R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New SizeU(Unit.Cm(0.7617994546890259R), Unit.Cm(0.5080004930496216R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Unit.Point(8.0R)
        Me.textBox26.Value = "= PageNumber"
        '
        'textBox27
        '
        Me.textBox27.Location = New PointU(Unit.Cm(25.875415802001953R), Unit.Cm(0.09999994933605194R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New SizeU(Unit.Cm(0.7617994546890259R), Unit.Cm(0.5080004930496216R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox28
        '
        Me.textBox28.Location = New PointU(Unit.Cm(25.637290954589844R), Unit.Cm(0.09999994933605194R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New SizeU(Unit.Cm(0.25360050797462463R), Unit.Cm(0.5080004930496216R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Unit.Inch(1.3502756357192993R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox14, Me.T_DO, Me.T_od, Me.textBox11, Me.textBox10, Me.textBox7, Me.t_edb, Me.textBox5, Me.t_ziro, Me.textBox3, Me.t_mesto, Me.T_emriFirme, Me.pictureBox1, Me.TextBox34, Me.TextBox37, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox51, Me.TextBox52, Me.TextBox62, Me.TextBox1, Me.TextBox6})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = BorderType.Double
        Me.ReportHeaderSection1.Style.BorderWidth.Bottom = Unit.Point(2.0R)
        '
        'textBox14
        '
        Me.textBox14.Location = New PointU(Unit.Cm(14.600208282470703R), Unit.Cm(1.5731250047683716R))
        Me.textBox14.Name = "textBox14"
        Me.textBox14.Size = New SizeU(Unit.Cm(0.8999996781349182R), Unit.Cm(0.5080004930496216R))
        Me.textBox14.Style.Font.Name = "Tahoma"
        Me.textBox14.Style.VerticalAlign = VerticalAlign.Middle
        Me.textBox14.Value = "До :"
        '
        'T_DO
        '
        Me.T_DO.Format = "{0:d}"
        Me.T_DO.Location = New PointU(Unit.Cm(15.499791145324707R), Unit.Cm(1.5731250047683716R))
        Me.T_DO.Name = "T_DO"
        Me.T_DO.Size = New SizeU(Unit.Cm(2.5997989177703857R), Unit.Cm(0.5080004930496216R))
        Me.T_DO.Style.Font.Name = "Tahoma"
        Me.T_DO.Style.VerticalAlign = VerticalAlign.Middle
        Me.T_DO.Value = " "
        '
        'T_od
        '
        Me.T_od.Format = "{0:d}"
        Me.T_od.Location = New PointU(Unit.Cm(11.795624732971191R), Unit.Cm(1.5731250047683716R))
        Me.T_od.Name = "T_od"
        Me.T_od.Size = New SizeU(Unit.Cm(2.5997989177703857R), Unit.Cm(0.5080004930496216R))
        Me.T_od.Style.Font.Name = "Tahoma"
        Me.T_od.Style.VerticalAlign = VerticalAlign.Middle
        Me.T_od.Value = " "
        '
        'textBox11
        '
        Me.textBox11.Location = New PointU(Unit.Cm(10.896041870117188R), Unit.Cm(1.5731250047683716R))
        Me.textBox11.Name = "textBox11"
        Me.textBox11.Size = New SizeU(Unit.Cm(0.8999996781349182R), Unit.Cm(0.5080004930496216R))
        Me.textBox11.Style.Font.Name = "Tahoma"
        Me.textBox11.Style.VerticalAlign = VerticalAlign.Middle
        Me.textBox11.Value = "Од :"
        '
        'textBox10
        '
        Me.textBox10.Location = New PointU(Unit.Cm(8.69999885559082R), Unit.Cm(0.7000000476837158R))
        Me.textBox10.Name = "textBox10"
        Me.textBox10.Size = New SizeU(Unit.Cm(11.399999618530273R), Unit.Cm(0.5999999046325684R))
        Me.textBox10.Style.Font.Bold = True
        Me.textBox10.Style.Font.Name = "Tahoma"
        Me.textBox10.Style.Font.Size = Unit.Point(14.0R)
        Me.textBox10.Value = "ВЛЕЗНИ ФАКТУРИ - ПЛТ - КАЛКУЛАЦИИ"
        '
        'textBox7
        '
        Me.textBox7.Location = New PointU(Unit.Cm(0.2058332860469818R), Unit.Cm(1.608124852180481R))
        Me.textBox7.Name = "textBox7"
        Me.textBox7.Size = New SizeU(Unit.Cm(2.3999996185302734R), Unit.Cm(0.5080004930496216R))
        Me.textBox7.Style.Font.Name = "Tahoma"
        Me.textBox7.Style.TextAlign = HorizontalAlign.Right
        Me.textBox7.Style.VerticalAlign = VerticalAlign.Middle
        Me.textBox7.Value = "ЕДБ :"
        '
        't_edb
        '
        Me.t_edb.Location = New PointU(Unit.Cm(2.613541603088379R), Unit.Cm(1.608124852180481R))
        Me.t_edb.Name = "t_edb"
        Me.t_edb.Size = New SizeU(Unit.Cm(5.3000006675720215R), Unit.Cm(0.5080004930496216R))
        Me.t_edb.Style.Font.Name = "Tahoma"
        Me.t_edb.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_edb.Value = " "
        '
        'textBox5
        '
        Me.textBox5.Location = New PointU(Unit.Cm(0.2058332860469818R), Unit.Cm(1.1054165363311768R))
        Me.textBox5.Name = "textBox5"
        Me.textBox5.Size = New SizeU(Unit.Cm(2.3999996185302734R), Unit.Cm(0.5080004930496216R))
        Me.textBox5.Style.Font.Name = "Tahoma"
        Me.textBox5.Style.TextAlign = HorizontalAlign.Right
        Me.textBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.textBox5.Value = "Жиро С-ка :"
        '
        't_ziro
        '
        Me.t_ziro.Location = New PointU(Unit.Cm(2.613541603088379R), Unit.Cm(1.1054165363311768R))
        Me.t_ziro.Name = "t_ziro"
        Me.t_ziro.Size = New SizeU(Unit.Cm(5.3000006675720215R), Unit.Cm(0.5080004930496216R))
        Me.t_ziro.Style.Font.Name = "Tahoma"
        Me.t_ziro.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_ziro.Value = " "
        '
        'textBox3
        '
        Me.textBox3.Location = New PointU(Unit.Cm(0.2058332860469818R), Unit.Cm(0.6027082800865173R))
        Me.textBox3.Name = "textBox3"
        Me.textBox3.Size = New SizeU(Unit.Cm(2.3999996185302734R), Unit.Cm(0.5080004930496216R))
        Me.textBox3.Style.Font.Name = "Tahoma"
        Me.textBox3.Style.TextAlign = HorizontalAlign.Right
        Me.textBox3.Style.VerticalAlign = VerticalAlign.Middle
        Me.textBox3.Value = "Место :"
        '
        't_mesto
        '
        Me.t_mesto.Location = New PointU(Unit.Cm(2.613541603088379R), Unit.Cm(0.6027082800865173R))
        Me.t_mesto.Name = "t_mesto"
        Me.t_mesto.Size = New SizeU(Unit.Cm(5.3000006675720215R), Unit.Cm(0.5080004930496216R))
        Me.t_mesto.Style.Font.Name = "Tahoma"
        Me.t_mesto.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_mesto.Value = " "
        '
        'T_emriFirme
        '
        Me.T_emriFirme.Location = New PointU(Unit.Cm(0.09999994933605194R), Unit.Cm(0.09999994933605194R))
        Me.T_emriFirme.Name = "T_emriFirme"
        Me.T_emriFirme.Size = New SizeU(Unit.Cm(12.446000099182129R), Unit.Cm(0.5080001354217529R))
        Me.T_emriFirme.Style.Font.Bold = True
        Me.T_emriFirme.Style.Font.Name = "Tahoma"
        Me.T_emriFirme.Style.Font.Size = Unit.Point(12.0R)
        Me.T_emriFirme.Value = " "
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New PointU(Unit.Inch(9.015748023986816R), Unit.Inch(0.039370059967041016R))
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New SizeU(Unit.Inch(1.3857479095458984R), Unit.Inch(0.9916669726371765R))
        Me.pictureBox1.Sizing = ImageSizeMode.ScaleProportional
        '
        'TextBox34
        '
        Me.TextBox34.Location = New PointU(Unit.Inch(3.941853719879873E-05R), Unit.Inch(1.1023621559143066R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New SizeU(Unit.Inch(0.38315504789352417R), Unit.Inch(0.23614168167114258R))
        Me.TextBox34.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox34.Style.Font.Name = "Tahoma"
        Me.TextBox34.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox34.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox34.TextWrap = True
        Me.TextBox34.Value = "Орган. Единица"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New PointU(Unit.Inch(0.3832732141017914R), Unit.Inch(1.1023226976394653R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New SizeU(Unit.Inch(0.5747912526130676R), Unit.Inch(0.2361810952425003R))
        Me.TextBox37.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox37.Style.Font.Name = "Tahoma"
        Me.TextBox37.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox37.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox37.TextWrap = True
        Me.TextBox37.Value = "Датум на Документ"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New PointU(Unit.Inch(0.9581432342529297R), Unit.Inch(1.1023226976394653R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New SizeU(Unit.Inch(0.39362210035324097R), Unit.Inch(0.2361810952425003R))
        Me.TextBox39.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox39.Style.Font.Name = "Tahoma"
        Me.TextBox39.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox39.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox39.TextWrap = True
        Me.TextBox39.Value = "Бр. на Документ"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New PointU(Unit.Inch(1.3518441915512085R), Unit.Inch(1.1042909622192383R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New SizeU(Unit.Inch(0.4723621904850006R), Unit.Inch(0.2322441190481186R))
        Me.TextBox40.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox40.Style.Font.Name = "Tahoma"
        Me.TextBox40.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox40.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox40.TextWrap = True
        Me.TextBox40.Value = "Добавувач"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New PointU(Unit.Inch(1.8242851495742798R), Unit.Inch(1.1023224592208862R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New SizeU(Unit.Inch(1.6534645557403564R), Unit.Inch(0.22436994314193726R))
        Me.TextBox41.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox41.Style.Font.Name = "Tahoma"
        Me.TextBox41.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox41.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox41.TextWrap = True
        Me.TextBox41.Value = "Име на Добавувач"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New PointU(Unit.Inch(3.4778287410736084R), Unit.Inch(1.1062599420547485R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New SizeU(Unit.Inch(0.6693732142448425R), Unit.Inch(0.23224380612373352R))
        Me.TextBox42.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox42.Style.Font.Name = "Tahoma"
        Me.TextBox42.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox42.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox42.TextWrap = True
        Me.TextBox42.Value = "Бр. на Фактура"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New PointU(Unit.Inch(4.147280693054199R), Unit.Inch(1.1023225784301758R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New SizeU(Unit.Inch(0.6693738102912903R), Unit.Inch(0.23618119955062866R))
        Me.TextBox43.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox43.Style.Font.Name = "Tahoma"
        Me.TextBox43.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox43.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox43.TextWrap = True
        Me.TextBox43.Value = "Ф-ра Износ" & vbCrLf & "со ДДВ"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New PointU(Unit.Inch(4.816732883453369R), Unit.Inch(1.0995041131973267R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New SizeU(Unit.Inch(0.6693738102912903R), Unit.Inch(0.2361813187599182R))
        Me.TextBox44.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox44.Style.Font.Name = "Tahoma"
        Me.TextBox44.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox44.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox44.TextWrap = True
        Me.TextBox44.Value = "Ф-ра износ " & vbCrLf & "без ДДВ"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New PointU(Unit.Inch(5.486185550689697R), Unit.Inch(1.1023229360580444R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New SizeU(Unit.Inch(0.5905513763427734R), Unit.Inch(0.23618078231811523R))
        Me.TextBox45.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox45.Style.Font.Name = "Tahoma"
        Me.TextBox45.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox45.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox45.TextWrap = True
        Me.TextBox45.Value = "ДДВ 5 % Влезен ДДВ"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New PointU(Unit.Inch(6.076816082000732R), Unit.Inch(1.1023229360580444R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New SizeU(Unit.Inch(0.5905513763427734R), Unit.Inch(0.23618055880069733R))
        Me.TextBox46.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox46.Style.Font.Name = "Tahoma"
        Me.TextBox46.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox46.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox46.TextWrap = True
        Me.TextBox46.Value = "ДДВ 18 % Влезен ДДВ"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New PointU(Unit.Inch(6.667446136474609R), Unit.Inch(1.1023229360580444R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New SizeU(Unit.Inch(0.6299209594726562R), Unit.Inch(0.23618055880069733R))
        Me.TextBox47.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox47.Style.Font.Name = "Tahoma"
        Me.TextBox47.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox47.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox47.TextWrap = True
        Me.TextBox47.Value = "Вкупна Маржа"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New PointU(Unit.Inch(9.151899337768555R), Unit.Inch(1.102323055267334R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New SizeU(Unit.Inch(0.6627167463302612R), Unit.Inch(0.23618045449256897R))
        Me.TextBox48.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox48.Style.Font.Name = "Tahoma"
        Me.TextBox48.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox48.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox48.TextWrap = True
        Me.TextBox48.Value = "Изл. ДДВ 5%"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New PointU(Unit.Inch(7.927445888519287R), Unit.Inch(1.106259822845459R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New SizeU(Unit.Inch(0.6299209594726562R), Unit.Inch(0.2243698388338089R))
        Me.TextBox51.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox51.Style.Font.Name = "Tahoma"
        Me.TextBox51.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox51.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox51.TextWrap = True
        Me.TextBox51.Value = "Вкупно Задол. 18%"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New PointU(Unit.Inch(8.557445526123047R), Unit.Inch(1.106259822845459R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New SizeU(Unit.Inch(0.6299209594726562R), Unit.Inch(0.2243698388338089R))
        Me.TextBox52.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox52.Style.Font.Name = "Tahoma"
        Me.TextBox52.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox52.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox52.TextWrap = True
        Me.TextBox52.Value = "Вкупно Задол. 0%"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New PointU(Unit.Inch(3.941853719879873E-05R), Unit.Inch(1.0501999855041504R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New SizeU(Unit.Inch(10.487052917480469R), Unit.Inch(0.0520833320915699R))
        Me.TextBox62.Style.BorderStyle.Bottom = BorderType.Double
        Me.TextBox62.Value = " "
        '
        'TextBox1
        '
        Me.TextBox1.Location = New PointU(Unit.Inch(7.297445774078369R), Unit.Inch(1.1140556335449219R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(Unit.Inch(0.6299209594726562R), Unit.Inch(0.23618055880069733R))
        Me.TextBox1.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox1.TextWrap = True
        Me.TextBox1.Value = "Вкупно Задол. 5%"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New PointU(Unit.Inch(9.81469440460205R), Unit.Inch(1.0905119180679321R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(Unit.Inch(0.6773588061332703R), Unit.Inch(0.23618045449256897R))
        Me.TextBox6.Style.BorderStyle.Top = BorderType.Solid
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Unit.Pixel(7.0R)
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = VerticalAlign.Bottom
        Me.TextBox6.TextWrap = True
        Me.TextBox6.Value = "Изл. ДДВ 18%"
        '
        'RptSQL
        '
        Me.RptSQL.ConnectionString = "Jalvelix.My.MySettings.Lokal_Test_Firma"
        Me.RptSQL.Name = "RptSQL"
        Me.RptSQL.SelectCommand = resources.GetString("RptSQL.SelectCommand")
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Unit.Inch(0.2560234069824219R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox71, Me.TextBox8, Me.TextBox9, Me.TextBox70})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = BorderType.Double
        '
        'TextBox63
        '
        Me.TextBox63.Format = "{0:N0}"
        Me.TextBox63.Location = New PointU(Unit.Inch(3.477828025817871R), Unit.Inch(0.007932980544865131R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New SizeU(Unit.Inch(0.6693738102912903R), Unit.Inch(0.13966529071331024R))
        Me.TextBox63.Style.BorderStyle.Bottom = BorderType.Double
        Me.TextBox63.Style.Font.Bold = True
        Me.TextBox63.Style.Font.Name = "Tahoma"
        Me.TextBox63.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox63.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox63.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox63.TextWrap = False
        Me.TextBox63.Value = "ВКУПНО :"
        '
        'TextBox64
        '
        Me.TextBox64.Format = "{0:N0}"
        Me.TextBox64.Location = New PointU(Unit.Inch(5.486185550689697R), Unit.Inch(0.007932980544865131R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New SizeU(Unit.Inch(0.5905513763427734R), Unit.Inch(0.1376768797636032R))
        Me.TextBox64.Style.BorderStyle.Bottom = BorderType.Double
        Me.TextBox64.Style.Font.Bold = True
        Me.TextBox64.Style.Font.Name = "Tahoma"
        Me.TextBox64.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox64.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox64.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox64.TextWrap = False
        Me.TextBox64.Value = "= SUM(Fields.DDV5Vlezen)"
        '
        'TextBox65
        '
        Me.TextBox65.Format = "{0:N0}"
        Me.TextBox65.Location = New PointU(Unit.Inch(9.187444686889648R), Unit.Inch(0.0R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New SizeU(Unit.Inch(0.6271712183952332R), Unit.Inch(0.14560985565185547R))
        Me.TextBox65.Style.BorderStyle.Bottom = BorderType.Double
        Me.TextBox65.Style.Font.Bold = True
        Me.TextBox65.Style.Font.Name = "Tahoma"
        Me.TextBox65.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox65.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox65.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox65.TextWrap = False
        Me.TextBox65.Value = "= SUM(Fields.DDV5Izlez)"
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:N0}"
        Me.TextBox66.Location = New PointU(Unit.Inch(8.549278259277344R), Unit.Inch(3.941853719879873E-05R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New SizeU(Unit.Inch(0.6380882263183594R), Unit.Inch(0.14557042717933655R))
        Me.TextBox66.Style.BorderStyle.Bottom = BorderType.Double
        Me.TextBox66.Style.Font.Bold = True
        Me.TextBox66.Style.Font.Name = "Tahoma"
        Me.TextBox66.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox66.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox66.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox66.TextWrap = False
        Me.TextBox66.Value = "=SUM( Fields.Vkup0Prod)"
        '
        'TextBox67
        '
        Me.TextBox67.Format = "{0:N0}"
        Me.TextBox67.Location = New PointU(Unit.Inch(7.924278259277344R), Unit.Inch(3.941853719879873E-05R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New SizeU(Unit.Inch(0.6299209594726562R), Unit.Inch(0.14557042717933655R))
        Me.TextBox67.Style.BorderStyle.Bottom = BorderType.Double
        Me.TextBox67.Style.Font.Bold = True
        Me.TextBox67.Style.Font.Name = "Tahoma"
        Me.TextBox67.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox67.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox67.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox67.TextWrap = False
        Me.TextBox67.Value = "= SUM(Fields.Vkup18Prod)"
        '
        'TextBox68
        '
        Me.TextBox68.Format = "{0:N0}"
        Me.TextBox68.Location = New PointU(Unit.Inch(7.297445774078369R), Unit.Inch(3.941853719879873E-05R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New SizeU(Unit.Inch(0.6267535090446472R), Unit.Inch(0.14557042717933655R))
        Me.TextBox68.Style.BorderStyle.Bottom = BorderType.Double
        Me.TextBox68.Style.Font.Bold = True
        Me.TextBox68.Style.Font.Name = "Tahoma"
        Me.TextBox68.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox68.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox68.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox68.TextWrap = False
        Me.TextBox68.Value = "= SUM(Fields.Vkup5Prod)"
        '
        'TextBox69
        '
        Me.TextBox69.Format = "{0:N0}"
        Me.TextBox69.Location = New PointU(Unit.Inch(6.667446136474609R), Unit.Inch(0.007932980544865131R))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New SizeU(Unit.Inch(0.6299209594726562R), Unit.Inch(0.1376768797636032R))
        Me.TextBox69.Style.BorderStyle.Bottom = BorderType.Double
        Me.TextBox69.Style.Font.Bold = True
        Me.TextBox69.Style.Font.Name = "Tahoma"
        Me.TextBox69.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox69.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox69.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox69.TextWrap = False
        Me.TextBox69.Value = "= SUM(Fields.Marza)"
        '
        'TextBox71
        '
        Me.TextBox71.Format = "{0:N0}"
        Me.TextBox71.Location = New PointU(Unit.Inch(9.81469440460205R), Unit.Inch(0.0R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New SizeU(Unit.Inch(0.6773592233657837R), Unit.Inch(0.1456097960472107R))
        Me.TextBox71.Style.BorderStyle.Bottom = BorderType.Double
        Me.TextBox71.Style.Font.Bold = True
        Me.TextBox71.Style.Font.Name = "Tahoma"
        Me.TextBox71.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox71.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox71.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox71.TextWrap = False
        Me.TextBox71.Value = "= SUM(Fields.DDV18Izlez)"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N0}"
        Me.TextBox8.Location = New PointU(Unit.Inch(4.147280693054199R), Unit.Inch(0.009921391494572163R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Inch(0.6693738102912903R), Unit.Inch(0.1376768797636032R))
        Me.TextBox8.Style.BorderStyle.Bottom = BorderType.Double
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox8.TextWrap = False
        Me.TextBox8.Value = "=SUM(Fields.IznosSo)"
        '
        'TextBox9
        '
        Me.TextBox9.Format = "{0:N0}"
        Me.TextBox9.Location = New PointU(Unit.Inch(4.816732883453369R), Unit.Inch(0.007932980544865131R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(Unit.Inch(0.6693738102912903R), Unit.Inch(0.1376768797636032R))
        Me.TextBox9.Style.BorderStyle.Bottom = BorderType.Double
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox9.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox9.TextWrap = False
        Me.TextBox9.Value = "= SUM(Fields.IznosBez)"
        '
        'TextBox70
        '
        Me.TextBox70.Format = "{0:N0}"
        Me.TextBox70.Location = New PointU(Unit.Inch(6.0701117515563965R), Unit.Inch(0.007932980544865131R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New SizeU(Unit.Inch(0.5972557067871094R), Unit.Inch(0.1376768797636032R))
        Me.TextBox70.Style.BorderStyle.Bottom = BorderType.Double
        Me.TextBox70.Style.Font.Bold = True
        Me.TextBox70.Style.Font.Name = "Tahoma"
        Me.TextBox70.Style.Font.Size = Unit.Pixel(8.0R)
        Me.TextBox70.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox70.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox70.TextWrap = False
        Me.TextBox70.Value = "= SUM(Fields.DDV18Vlezen)"
        '
        'Rpt_MatEX_Kalkulacii_Browse
        '
        Me.DataSource = Me.RptSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageHeaderSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Rpt_Mat_Kalkulacii_Browse"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(15.0R), Unit.Mm(15.0R), Unit.Mm(15.0R), Unit.Mm(15.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New ISelector() {New TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New StyleRule() {StyleRule1})
        Me.Width = Unit.Mm(267.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' The constructor does nothing but build the layout, so header values must be set on the
    ''' Friend fields after New returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
