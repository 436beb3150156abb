' Defines a Telerik report that lists depreciation rows from a SQL data source on an A4 portrait
' page. The constructor calls InitializeComponent, which builds a report header, a page header
' showing the page number and page count, a column-caption group header, two-line detail rows and
' a report footer with a grand total. After that, the constructor branches on the print-language
' setting.
Option Compare Text

''' <summary>
''' A single group with no grouping key, so its header of column captions repeats on every page over
''' all rows. Detail and footer values come from RPT_SQL.
''' </summary>
Public Class Rpt_Amortizacija
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' InitializeComponent must run first, because every field below is Nothing until it does, so
    ''' any caption change in the Case branches has to come after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Option Compare Text makes these matches case-insensitive. Every branch is empty, so the
        ' captions keep their designer text for any setting.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
            Case "SQ"
            ' Select Case runs only the first matching Case, so "MKSQ" reaches this branch alone
            ' and does not also run the MK or SQ branch.
            Case "MKSQ"

        End Select


    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rpt_Amortizacija))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.tj_numri = New Telerik.Reporting.TextBox()
        Me.tj_shifra = New Telerik.Reporting.TextBox()
        Me.tj_artikal = New Telerik.Reporting.TextBox()
        Me.tj_prodIzn = New Telerik.Reporting.TextBox()
        Me.tj_prodcena = New Telerik.Reporting.TextBox()
        Me.tj_nabizn = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox25 = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.tj_popisTitulli = New Telerik.Reporting.TextBox()
        Me.tj_edb = New Telerik.Reporting.TextBox()
        Me.txt_EDB = New Telerik.Reporting.TextBox()
        Me.t_Datum_OD = New Telerik.Reporting.TextBox()
        Me.tj_prodmesto = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.t_Datum_DO = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083332091569901R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.PageBreak = Telerik.Reporting.PageBreak.None
        Me.labelsGroupFooterSection.PrintOnEveryPage = True
        Me.labelsGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.labelsGroupFooterSection.Style.Visible = True
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.31496089696884155R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tj_numri, Me.tj_shifra, Me.tj_artikal, Me.tj_prodIzn, Me.tj_prodcena, Me.tj_nabizn, Me.TextBox10, Me.TextBox11})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.labelsGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'tj_numri
        '
        Me.tj_numri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_numri.Name = "tj_numri"
        Me.tj_numri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.43307092785835266R), Telerik.Reporting.Drawing.Unit.Inch(0.31496089696884155R))
        Me.tj_numri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_numri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_numri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_numri.Value = "Ред. бр."
        '
        'tj_shifra
        '
        Me.tj_shifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.43307095766067505R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_shifra.Name = "tj_shifra"
        Me.tj_shifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6692912578582764R), Telerik.Reporting.Drawing.Unit.Inch(0.31496089696884155R))
        Me.tj_shifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_shifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_shifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_shifra.Value = "Konto"
        '
        'tj_artikal
        '
        Me.tj_artikal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_artikal.Name = "tj_artikal"
        Me.tj_artikal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.771653652191162R), Telerik.Reporting.Drawing.Unit.Inch(0.31496089696884155R))
        Me.tj_artikal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_artikal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_artikal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_artikal.Value = "Име на Артикал"
        '
        'tj_prodIzn
        '
        Me.tj_prodIzn.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.181102275848389R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_prodIzn.Name = "tj_prodIzn"
        Me.tj_prodIzn.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.82999998331069946R), Telerik.Reporting.Drawing.Unit.Inch(0.31000000238418579R))
        Me.tj_prodIzn.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_prodIzn.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_prodIzn.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_prodIzn.Value = "Амортизација"
        '
        'tj_prodcena
        '
        Me.tj_prodcena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.8740158081054688R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_prodcena.Name = "tj_prodcena"
        Me.tj_prodcena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.90551197528839111R), Telerik.Reporting.Drawing.Unit.Inch(0.31000000238418579R))
        Me.tj_prodcena.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_prodcena.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_prodcena.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_prodcena.Value = "Набавна вр." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Претх. Аморт."
        '
        'tj_nabizn
        '
        Me.tj_nabizn.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.3543305397033691R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_nabizn.Name = "tj_nabizn"
        Me.tj_nabizn.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.82999998331069946R), Telerik.Reporting.Drawing.Unit.Inch(0.31000000238418579R))
        Me.tj_nabizn.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_nabizn.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_nabizn.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_nabizn.Value = "Месеци" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Месечно"
        '
        'RPT_SQL
        '
        Me.RPT_SQL.ConnectionString = "Jalvelix.My.MySettings.Lokal_Test_Firma"
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.SelectCommand = resources.GetString("RPT_SQL.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(0.15748031437397003R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.textBox25})
        Me.pageHeader.Name = "pageHeader"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.863750457763672R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.101875305175781R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.096458435058594R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Value = "= PageNumber"
        '
        'textBox25
        '
        Me.textBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox25.Name = "textBox25"
        Me.textBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2697997093200684R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox25.Style.Font.Name = "Tahoma"
        Me.textBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox25.Value = "Страна :"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(1.0629922151565552R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_EmriFirme, Me.PictureBox1, Me.tj_popisTitulli, Me.tj_edb, Me.txt_EDB, Me.t_Datum_OD, Me.t_Datum_DO, Me.TextBox6, Me.tj_prodmesto})
        Me.reportHeader.Name = "reportHeader"
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(5.9969992637634277R))
        Me.txt_EmriFirme.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EmriFirme.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Style.Font.Name = "Tahoma"
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_EmriFirme.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_EmriFirme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EmriFirme.Value = "TextBox1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(134.0R), Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.37115478515625R), Telerik.Reporting.Drawing.Unit.Mm(23.920003890991211R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'tj_popisTitulli
        '
        Me.tj_popisTitulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(63.999996185302734R), Telerik.Reporting.Drawing.Unit.Mm(10.999998092651367R))
        Me.tj_popisTitulli.Name = "tj_popisTitulli"
        Me.tj_popisTitulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(63.99800109863281R), Telerik.Reporting.Drawing.Unit.Mm(8.999998092651367R))
        Me.tj_popisTitulli.Style.Font.Bold = True
        Me.tj_popisTitulli.Style.Font.Name = "Tahoma"
        Me.tj_popisTitulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.tj_popisTitulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_popisTitulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_popisTitulli.Value = "АМОРТИЗАЦИЈА"
        '
        'tj_edb
        '
        Me.tj_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.039370112121105194R), Telerik.Reporting.Drawing.Unit.Inch(0.35433068871498108R))
        Me.tj_edb.Name = "tj_edb"
        Me.tj_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.86614173650741577R), Telerik.Reporting.Drawing.Unit.Inch(0.15748034417629242R))
        Me.tj_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tj_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_edb.Value = "ЕДБ :"
        '
        'txt_EDB
        '
        Me.txt_EDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.90551185607910156R), Telerik.Reporting.Drawing.Unit.Inch(0.35433068871498108R))
        Me.txt_EDB.Name = "txt_EDB"
        Me.txt_EDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.4960629940032959R), Telerik.Reporting.Drawing.Unit.Inch(0.15748034417629242R))
        Me.txt_EDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_EDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_EDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EDB.Value = "ЕДБ :"
        '
        't_Datum_OD
        '
        Me.t_Datum_OD.Format = "{0}"
        Me.t_Datum_OD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0.62992125749588013R))
        Me.t_Datum_OD.Name = "t_Datum_OD"
        Me.t_Datum_OD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.2598425149917603R), Telerik.Reporting.Drawing.Unit.Inch(0.15748034417629242R))
        Me.t_Datum_OD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_Datum_OD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_Datum_OD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Datum_OD.Value = ""
        '
        'tj_prodmesto
        '
        Me.tj_prodmesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0R), Telerik.Reporting.Drawing.Unit.Inch(0.62992125749588013R))
        Me.tj_prodmesto.Name = "tj_prodmesto"
        Me.tj_prodmesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0629922151565552R), Telerik.Reporting.Drawing.Unit.Inch(0.15748034417629242R))
        Me.tj_prodmesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_prodmesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tj_prodmesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_prodmesto.Value = "Од Датум :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.47244071960449219R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox15, Me.TextBox23, Me.TextBox4, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox5, Me.TextBox12, Me.TextBox13})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.Format = "{0}"
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox7.Multiline = False
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.771653652191162R), Telerik.Reporting.Drawing.Unit.Inch(0.47244071960449219R))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.TextWrap = False
        Me.TextBox7.Value = "= Fields.EMRI"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.Format = "{0}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.43307092785835266R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox8.Multiline = False
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6692912578582764R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.TextWrap = False
        Me.TextBox8.Value = "= Fields.AmortPres_Konto"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.Format = "{0:N0}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox9.Multiline = False
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.43307092785835266R), Telerik.Reporting.Drawing.Unit.Inch(0.47244071960449219R))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.TextWrap = False
        Me.TextBox9.Value = "= RowNumber()"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.Format = "{0:N0}"
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.8740158081054688R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox15.Multiline = False
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.90551215410232544R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.TextWrap = False
        Me.TextBox15.Value = "= Fields.AmortPres_NabVred"
        '
        't_Datum_DO
        '
        Me.t_Datum_DO.Format = "{0}"
        Me.t_Datum_DO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0.82677161693572998R))
        Me.t_Datum_DO.Name = "t_Datum_DO"
        Me.t_Datum_DO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.2598425149917603R), Telerik.Reporting.Drawing.Unit.Inch(0.15748034417629242R))
        Me.t_Datum_DO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_Datum_DO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_Datum_DO.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Datum_DO.Value = ""
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0R), Telerik.Reporting.Drawing.Unit.Inch(0.82677161693572998R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0629922151565552R), Telerik.Reporting.Drawing.Unit.Inch(0.15748034417629242R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "До Датум :"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.Format = "{0}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.43307092785835266R), Telerik.Reporting.Drawing.Unit.Inch(0.23622004687786102R))
        Me.TextBox4.Multiline = False
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6692912578582764R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.TextWrap = False
        Me.TextBox4.Value = "= Fields.AmortPres_KorKonto"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.7795279026031494R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.86614173650741577R), Telerik.Reporting.Drawing.Unit.Inch(0.31000000238418579R))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Тековна вред." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.6456694602966309R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.70866125822067261R), Telerik.Reporting.Drawing.Unit.Inch(0.31000000238418579R))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "% аморт."
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Format = "{0:N0}"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.8740158081054688R), Telerik.Reporting.Drawing.Unit.Inch(0.23622004687786102R))
        Me.TextBox1.Multiline = False
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.90551215410232544R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.TextWrap = False
        Me.TextBox1.Value = "= Fields.AmortPres_VkupAmort"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Format = "{0:N0}"
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.7795274257659912R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox2.Multiline = False
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.86614197492599487R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.TextWrap = False
        Me.TextBox2.Value = "= Fields.AmortPres_Tekovna"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Format = "{0:N2}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.6456694602966309R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox3.Multiline = False
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.51181125640869141R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.TextWrap = False
        Me.TextBox3.Value = "= Fields.AmortPres_PorcAmort"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Format = "{0:N2}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.1574802398681641R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox5.Multiline = False
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.19685035943984985R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.TextWrap = False
        Me.TextBox5.Value = "%"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.Format = "{0:N0}"
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.3543305397033691R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox12.Multiline = False
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.82677173614501953R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.TextWrap = False
        Me.TextBox12.Value = "= Fields.AmortPres_Meseci"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.Format = "{0:N0}"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.3543305397033691R), Telerik.Reporting.Drawing.Unit.Inch(0.23622004687786102R))
        Me.TextBox13.Multiline = False
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.82677173614501953R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.TextWrap = False
        Me.TextBox13.Value = "= Fields.AmortPres_AmortMesecno"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = False
        Me.TextBox23.Format = "{0:N0}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.181102752685547R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox23.Multiline = False
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.82677173614501953R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.TextWrap = False
        Me.TextBox23.Value = "= Fields.AmortPres_Amortizzacija"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.Format = "{0:N0}"
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.9842519760131836R), Telerik.Reporting.Drawing.Unit.Inch(2.1192762744703941E-07R))
        Me.TextBox14.Multiline = False
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0629922151565552R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.TextWrap = False
        Me.TextBox14.Value = "= SUM(Fields.AmortPres_Amortizzacija)"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.881889820098877R), Telerik.Reporting.Drawing.Unit.Inch(2.1192762744703941E-07R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1023623943328857R), Telerik.Reporting.Drawing.Unit.Inch(0.23622015118598938R))
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Вкупно :"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.60000014305114746R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox14, Me.TextBox16})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Rpt_Amortizacija
        '
        Me.DataSource = Me.RPT_SQL
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.reportHeader, Me.detail, Me.ReportFooterSection1})
        Me.Name = "RPT_Mat_ETKNIGA"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule1.Style.Color = System.Drawing.Color.Black
        styleRule1.Style.Font.Bold = True
        styleRule1.Style.Font.Italic = False
        styleRule1.Style.Font.Name = "Tahoma"
        styleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        styleRule1.Style.Font.Strikeout = False
        styleRule1.Style.Font.Underline = False
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        styleRule2.Style.Color = System.Drawing.Color.Black
        styleRule2.Style.Font.Name = "Tahoma"
        styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        styleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        styleRule3.Style.Font.Name = "Tahoma"
        styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule4.Style.Font.Name = "Tahoma"
        styleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4})
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.0472445487976074R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The detail and footer expressions name AmortPres_* columns of this query. Renaming one in
    ''' the resource SQL blanks its cell, and for AmortPres_Amortizzacija the grand total as well.
    ''' </summary>
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' With PrintOnEveryPage and GroupKeepTogether.FirstDetail, the captions repeat after each page
    ''' break and never print without at least one detail row under them.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Left to right, textBox25, textBox26, textBox28 and textBox27 start at 14.8, 16.10, 16.86 and
    ''' 17.10 cm, so the header reads like "Страна : 2 / 5".
    ''' </summary>
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents textBox25 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Not data-bound. It prints its placeholder unless assigned before rendering, which Friend
    ''' access allows within the assembly.
    ''' </summary>
    Friend WithEvents txt_EmriFirme As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents tj_popisTitulli As Telerik.Reporting.TextBox
    Friend WithEvents tj_numri As Telerik.Reporting.TextBox
    Friend WithEvents tj_shifra As Telerik.Reporting.TextBox
    Friend WithEvents tj_artikal As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Because the single group has no key, RowNumber() counts across the whole report instead of
    ''' restarting.
    ''' </summary>
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents tj_edb As Telerik.Reporting.TextBox
    Friend WithEvents txt_EDB As Telerik.Reporting.TextBox
    ''' <summary>
    ''' t_Datum_OD and t_Datum_DO have an empty Value and no field expression, so they print blank
    ''' unless assigned before rendering.
    ''' </summary>
    Friend WithEvents t_Datum_OD As Telerik.Reporting.TextBox
    Friend WithEvents tj_prodmesto As Telerik.Reporting.TextBox
    Friend WithEvents tj_prodIzn As Telerik.Reporting.TextBox
    Friend WithEvents tj_prodcena As Telerik.Reporting.TextBox
    Friend WithEvents tj_nabizn As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents t_Datum_DO As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This box starts at 5.157 in, where TextBox3 ends (4.646 + 0.512), so the sign follows the N2
    ''' percentage.
    ''' </summary>
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits in the report footer, so the sum covers all rows and prints once, after the last one.
    ''' </summary>
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
End Class
