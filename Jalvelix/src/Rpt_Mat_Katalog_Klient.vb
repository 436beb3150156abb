''' <summary>
''' Portrait A4 with 15 mm margins leaves 210 - 30 = 180 mm, hence the 18 cm body width; wider items
''' would overflow the page.
''' </summary>
Public Class Rpt_Mat_Katalog_Klient
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds every section and item in InitializeComponent, binds the report to PRT_SQL and sets
    ''' A4 portrait with 15 mm margins.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Is 4 mm high and holds the "Страна :" label and the page counter, laid out right to left so
    ''' the counter ends at 17.96 cm, inside the 18 cm body.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' Each row prints two 3 mm lines at the same X offsets as the header captions, so moving a
    ''' column means moving all three boxes.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' textBox26, textBox28 and textBox27 print "PageNumber / PageCount" side by side.
    ''' </summary>
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Runs from 13.10 to 16.17 cm and is right-aligned, so the label ends where textBox26 begins.
    ''' </summary>
    Friend WithEvents j_strana As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Has CanGrow off and no wrapping, so a longer caption is clipped at 58 mm instead of pushing
    ''' the header down.
    ''' </summary>
    Friend WithEvents J_Titulli As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Starts as a single space, as do t_Edb and t_Deponent; each sits beside a right-aligned label
    ''' at the same Y (15, 18.2 and 21.2 mm).
    ''' </summary>
    Friend WithEvents txt_FZiro1 As Telerik.Reporting.TextBox
    Friend WithEvents j_ziro As Telerik.Reporting.TextBox
    Friend WithEvents t_Edb As Telerik.Reporting.TextBox
    Friend WithEvents j_deponent As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Has no image set here; ScaleProportional fits any image into 48.6 × 25 mm without
    ''' distortion.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents txt_EmriFirme As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Is 26 mm high, enough for the 25 mm picture that starts 0.45 mm down.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' The group has no grouping expression, so it spans all rows; PrintOnEveryPage repeats the
    ''' captions on every page.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Is 2 mm high; its double top border closes the table after the last row.
    ''' </summary>
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents j_NabCenaSoDDV2 As Telerik.Reporting.TextBox
    Friend WithEvents j_nabCenaBezDDV2 As Telerik.Reporting.TextBox
    Friend WithEvents j_DDVstapka2 As Telerik.Reporting.TextBox
    Friend WithEvents j_Edmera2 As Telerik.Reporting.TextBox
    Friend WithEvents j_ImeArt2 As Telerik.Reporting.TextBox
    Friend WithEvents j_Shifra2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Is 6 mm tall, so the ID spans both detail lines.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Must return every field the detail boxes bind to, such as Klient_ID, konto and mesecno.
    ''' </summary>
    Friend WithEvents PRT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents t_Deponent As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.j_NabCenaSoDDV2 = New Telerik.Reporting.TextBox()
        Me.j_nabCenaBezDDV2 = New Telerik.Reporting.TextBox()
        Me.j_DDVstapka2 = New Telerik.Reporting.TextBox()
        Me.j_Edmera2 = New Telerik.Reporting.TextBox()
        Me.j_ImeArt2 = New Telerik.Reporting.TextBox()
        Me.j_Shifra2 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.j_strana = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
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
        Me.PRT_SQL = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.19989806413650513)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7000996470451355)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_NabCenaSoDDV2, Me.j_nabCenaBezDDV2, Me.j_DDVstapka2, Me.j_Edmera2, Me.j_ImeArt2, Me.j_Shifra2})
        Me.groupHeaderSection.KeepTogether = False
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        Me.groupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        'j_NabCenaSoDDV2
        '
        Me.j_NabCenaSoDDV2.CanGrow = False
        Me.j_NabCenaSoDDV2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(163.0458221435547), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.j_NabCenaSoDDV2.Name = "j_NabCenaSoDDV2"
        Me.j_NabCenaSoDDV2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.582576751708984), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734))
        Me.j_NabCenaSoDDV2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_NabCenaSoDDV2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_NabCenaSoDDV2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.j_NabCenaSoDDV2.Style.Font.Bold = True
        Me.j_NabCenaSoDDV2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_NabCenaSoDDV2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_NabCenaSoDDV2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_NabCenaSoDDV2.TextWrap = True
        Me.j_NabCenaSoDDV2.Value = "Конто" & vbCrLf & "Месечно"
        '
        'j_nabCenaBezDDV2
        '
        Me.j_nabCenaBezDDV2.CanGrow = False
        Me.j_nabCenaBezDDV2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(138.17498779296875), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.j_nabCenaBezDDV2.Name = "j_nabCenaBezDDV2"
        Me.j_nabCenaBezDDV2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.720312118530273), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734))
        Me.j_nabCenaBezDDV2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_nabCenaBezDDV2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_nabCenaBezDDV2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.j_nabCenaBezDDV2.Style.Font.Bold = True
        Me.j_nabCenaBezDDV2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_nabCenaBezDDV2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_nabCenaBezDDV2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_nabCenaBezDDV2.TextWrap = True
        Me.j_nabCenaBezDDV2.Value = "ЕДБ" & vbCrLf & "ЕМБС"
        '
        'j_DDVstapka2
        '
        Me.j_DDVstapka2.CanGrow = False
        Me.j_DDVstapka2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(91.87290954589844), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.j_DDVstapka2.Name = "j_DDVstapka2"
        Me.j_DDVstapka2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.273658752441406), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734))
        Me.j_DDVstapka2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_DDVstapka2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_DDVstapka2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.j_DDVstapka2.Style.Font.Bold = True
        Me.j_DDVstapka2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_DDVstapka2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_DDVstapka2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_DDVstapka2.TextWrap = True
        Me.j_DDVstapka2.Value = "Адреса" & vbCrLf & "Место"
        '
        'j_Edmera2
        '
        Me.j_Edmera2.CanGrow = False
        Me.j_Edmera2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(56.68333053588867), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.j_Edmera2.Name = "j_Edmera2"
        Me.j_Edmera2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35.20277404785156), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734))
        Me.j_Edmera2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_Edmera2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_Edmera2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.j_Edmera2.Style.Font.Bold = True
        Me.j_Edmera2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_Edmera2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Edmera2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Edmera2.TextWrap = True
        Me.j_Edmera2.Value = "Тел на Клиент" & vbCrLf & "Тел на Конт. лице"
        '
        'j_ImeArt2
        '
        Me.j_ImeArt2.CanGrow = False
        Me.j_ImeArt2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.j_ImeArt2.Name = "j_ImeArt2"
        Me.j_ImeArt2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48.69900894165039), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734))
        Me.j_ImeArt2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_ImeArt2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_ImeArt2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.j_ImeArt2.Style.Font.Bold = True
        Me.j_ImeArt2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_ImeArt2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_ImeArt2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_ImeArt2.TextWrap = True
        Me.j_ImeArt2.Value = "Име на Купувач / Колиент" & vbCrLf & "Контакт Лице"
        '
        'j_Shifra2
        '
        Me.j_Shifra2.CanGrow = False
        Me.j_Shifra2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.06250022351741791), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.j_Shifra2.Name = "j_Shifra2"
        Me.j_Shifra2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.999000549316406), Telerik.Reporting.Drawing.Unit.Mm(6.999996185302734))
        Me.j_Shifra2.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.j_Shifra2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_Shifra2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.j_Shifra2.Style.Font.Bold = True
        Me.j_Shifra2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_Shifra2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Shifra2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Shifra2.TextWrap = True
        Me.j_Shifra2.Value = "ID"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3999997079372406)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.j_strana})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.936458587646484), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.201040267944336), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.169166564941406), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox26.Value = "= PageNumber"
        '
        'j_strana
        '
        Me.j_strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.09999942779541), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05))
        Me.j_strana.Name = "j_strana"
        Me.j_strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0697996616363525), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866))
        Me.j_strana.Style.Font.Name = "Tahoma"
        Me.j_strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_strana.Value = "Страна :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6000024080276489)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.TextBox10, Me.TextBox9, Me.TextBox8, Me.TextBox7, Me.TextBox6, Me.TextBox5, Me.TextBox4, Me.TextBox3, Me.TextBox2, Me.TextBox1})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0020064988639205694))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48.963592529296875), Telerik.Reporting.Drawing.Unit.Mm(2.9980080127716064))
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.TextWrap = True
        Me.TextBox11.Value = "=Fields.Klient_Emri"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Mm(2.9124231338500977))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48.963592529296875), Telerik.Reporting.Drawing.Unit.Mm(2.9980080127716064))
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.TextWrap = True
        Me.TextBox10.Value = "=Fields.Klient_PersonKontakt"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(163.0458221435547), Telerik.Reporting.Drawing.Unit.Mm(2.9124231338500977))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.954169273376465), Telerik.Reporting.Drawing.Unit.Mm(2.9980080127716064))
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.TextWrap = True
        Me.TextBox9.Value = "=Fields.mesecno"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(163.0458221435547), Telerik.Reporting.Drawing.Unit.Mm(0.0020064988639205694))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.582578659057617), Telerik.Reporting.Drawing.Unit.Mm(2.9980080127716064))
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.TextWrap = True
        Me.TextBox8.Value = "=Fields.konto"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(138.17498779296875), Telerik.Reporting.Drawing.Unit.Mm(0.0020064988639205694))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.849241256713867), Telerik.Reporting.Drawing.Unit.Mm(2.9980080127716064))
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.TextWrap = True
        Me.TextBox7.Value = "=Fields.Klient_NrTatimor"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(138.17498779296875), Telerik.Reporting.Drawing.Unit.Mm(2.9124231338500977))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.849241256713867), Telerik.Reporting.Drawing.Unit.Mm(2.9980080127716064))
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.TextWrap = True
        Me.TextBox6.Value = "=Fields.Klient_NrBiznisit"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(91.87290954589844), Telerik.Reporting.Drawing.Unit.Mm(2.9124231338500977))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.273643493652344), Telerik.Reporting.Drawing.Unit.Mm(2.9980080127716064))
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.TextWrap = True
        Me.TextBox5.Value = "=Fields.Klient_Vendi"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(91.87290954589844), Telerik.Reporting.Drawing.Unit.Mm(0.0020064988639205694))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.27363204956055), Telerik.Reporting.Drawing.Unit.Mm(2.9980080127716064))
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.TextWrap = True
        Me.TextBox4.Value = "=Fields.Klient_Rruga"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(56.947914123535156), Telerik.Reporting.Drawing.Unit.Mm(0.0020064988639205694))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35.03240203857422), Telerik.Reporting.Drawing.Unit.Mm(2.9980080127716064))
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.TextWrap = True
        Me.TextBox3.Value = "=Fields.Klient_Tel"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(56.947914123535156), Telerik.Reporting.Drawing.Unit.Mm(2.9124231338500977))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(35.03240203857422), Telerik.Reporting.Drawing.Unit.Mm(2.9980080127716064))
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.TextWrap = True
        Me.TextBox2.Value = "=Fields.Klient_PersonKontaktTel"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.327083557844162), Telerik.Reporting.Drawing.Unit.Mm(0.0020064988639205694))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.590281963348389), Telerik.Reporting.Drawing.Unit.Mm(5.998018741607666))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.TextWrap = True
        Me.TextBox1.Value = "=Fields.Klient_ID"
        '
        'J_Titulli
        '
        Me.J_Titulli.CanGrow = False
        Me.J_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(73.0R), Telerik.Reporting.Drawing.Unit.Mm(15.00000286102295))
        Me.J_Titulli.Name = "J_Titulli"
        Me.J_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(57.99799728393555), Telerik.Reporting.Drawing.Unit.Mm(10.19332504272461))
        Me.J_Titulli.Style.Font.Bold = True
        Me.J_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.J_Titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_Titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_Titulli.TextWrap = False
        Me.J_Titulli.Value = "Листа на Купувачи / Клиенти"
        '
        'txt_FZiro1
        '
        Me.txt_FZiro1.CanGrow = False
        Me.txt_FZiro1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(27.018747329711914), Telerik.Reporting.Drawing.Unit.Mm(15.00000286102295))
        Me.txt_FZiro1.Name = "txt_FZiro1"
        Me.txt_FZiro1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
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
        Me.j_ziro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.354164719581604), Telerik.Reporting.Drawing.Unit.Mm(15.089508056640625))
        Me.j_ziro.Name = "j_ziro"
        Me.j_ziro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.15099334716797), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.j_ziro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_ziro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_ziro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_ziro.Value = "Ж-ро С-тка :"
        '
        't_Edb
        '
        Me.t_Edb.CanGrow = False
        Me.t_Edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(27.018747329711914), Telerik.Reporting.Drawing.Unit.Mm(18.175003051757812))
        Me.t_Edb.Name = "t_Edb"
        Me.t_Edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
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
        Me.j_deponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.354164719581604), Telerik.Reporting.Drawing.Unit.Mm(18.175003051757812))
        Me.j_deponent.Name = "j_deponent"
        Me.j_deponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.15099334716797), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.j_deponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_deponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_deponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_deponent.Value = "ЕДБ :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(131.0R), Telerik.Reporting.Drawing.Unit.Mm(0.4479196071624756))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48.6284065246582), Telerik.Reporting.Drawing.Unit.Mm(25.0R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.354164719581604), Telerik.Reporting.Drawing.Unit.Mm(1.2416695356369019))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(5.996999263763428))
        Me.txt_EmriFirme.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txt_EmriFirme.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Style.Font.Name = "Tahoma"
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_EmriFirme.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_EmriFirme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EmriFirme.Value = "TextBox1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.txt_FZiro1, Me.j_ziro, Me.t_Edb, Me.j_deponent, Me.J_Titulli, Me.txt_EmriFirme, Me.TextBox12, Me.t_Deponent})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.354164719581604), Telerik.Reporting.Drawing.Unit.Mm(21.16700553894043))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.15099334716797), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Депонент :"
        '
        't_Deponent
        '
        Me.t_Deponent.CanGrow = False
        Me.t_Deponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(27.018747329711914), Telerik.Reporting.Drawing.Unit.Mm(21.16700553894043))
        Me.t_Deponent.Name = "t_Deponent"
        Me.t_Deponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
        Me.t_Deponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Deponent.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_Deponent.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_Deponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_Deponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Deponent.TextWrap = False
        Me.t_Deponent.Value = " "
        '
        'PRT_SQL
        '
        Me.PRT_SQL.Name = "PRT_SQL"
        '
        'Rpt_Mat_Katalog_Klient
        '
        Me.DataSource = Me.PRT_SQL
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(17.99989891052246)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
