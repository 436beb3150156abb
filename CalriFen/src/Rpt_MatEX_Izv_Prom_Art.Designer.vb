Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Class Rpt_MatEX_Izv_Prom_Art
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents j_strana As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents j_OrgEd As Telerik.Reporting.TextBox
    Friend WithEvents txt_DatumOD As Telerik.Reporting.TextBox
    Friend WithEvents j_titulli As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents txt_email As Telerik.Reporting.TextBox
    Friend WithEvents txt_FAdresa As Telerik.Reporting.TextBox
    Friend WithEvents txt_EmriFirme As Telerik.Reporting.TextBox
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents j_datum As Telerik.Reporting.TextBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents j_Shifra As Telerik.Reporting.TextBox
    Friend WithEvents j_Imeart As Telerik.Reporting.TextBox
    Friend WithEvents j_Kolicina As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents j_Primil As Telerik.Reporting.TextBox
    Friend WithEvents j_Predal As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents j_Cena As Telerik.Reporting.TextBox
    Friend WithEvents j_Iznos As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents j_Vkupno As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rpt_MatEX_Izv_Prom_Art))
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.j_strana = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.j_OrgEd = New Telerik.Reporting.TextBox()
        Me.txt_DatumOD = New Telerik.Reporting.TextBox()
        Me.j_titulli = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_email = New Telerik.Reporting.TextBox()
        Me.txt_FAdresa = New Telerik.Reporting.TextBox()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.j_Shifra = New Telerik.Reporting.TextBox()
        Me.j_Imeart = New Telerik.Reporting.TextBox()
        Me.j_Kolicina = New Telerik.Reporting.TextBox()
        Me.j_Cena = New Telerik.Reporting.TextBox()
        Me.j_Iznos = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.j_datum = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.j_Primil = New Telerik.Reporting.TextBox()
        Me.j_Predal = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.j_Vkupno = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.15748040378093719)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_strana, Me.textBox26, Me.textBox27, Me.textBox28})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'j_strana
        '
        Me.j_strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.061453819274902R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_strana.Name = "j_strana"
        Me.j_strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4118826389312744R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.j_strana.Style.Font.Name = "Tahoma"
        Me.j_strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_strana.Value = "Страна :"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.47353744506836R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Value = "= PageNumber"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.478954315185547R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.240829467773438R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.1968509405851364R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox9, Me.TextBox11, Me.TextBox3, Me.TextBox4, Me.TextBox10})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox7
        '
        Me.TextBox7.Format = "{0:N2}"
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(101.99600982666016R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox7.Multiline = False
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.00198745727539R), Telerik.Reporting.Drawing.Unit.Mm(4.7354302406311035R))
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.TextWrap = False
        Me.TextBox7.Value = "= Fields.Prom_Art_Kol"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(23.00200080871582R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox9.Multiline = False
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(78.99199676513672R), Telerik.Reporting.Drawing.Unit.Mm(4.7354302406311035R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.TextWrap = False
        Me.TextBox9.Value = "= Fields.Prom_Art_ArtEmri + ""  "" + Fields.Prom_Art_Opis"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.08442535996437073R), Telerik.Reporting.Drawing.Unit.Mm(0.2645833194255829R))
        Me.TextBox11.Multiline = False
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.91557502746582R), Telerik.Reporting.Drawing.Unit.Mm(4.7354302406311035R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.TextWrap = False
        Me.TextBox11.Value = "= Fields.Prom_Art_Sifra"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:N2}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(119.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox3.Multiline = False
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.99799919128418R), Telerik.Reporting.Drawing.Unit.Mm(4.7354302406311035R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.TextWrap = False
        Me.TextBox3.Value = "= Fields.Prom_Art_Cena"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0:N2}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(146.0R), Telerik.Reporting.Drawing.Unit.Mm(0.2645833194255829R))
        Me.TextBox4.Multiline = False
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.614540100097656R), Telerik.Reporting.Drawing.Unit.Mm(4.7354302406311035R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.TextWrap = False
        Me.TextBox4.Value = "= Fields.Prom_art_Iznos"
        '
        'TextBox10
        '
        Me.TextBox10.Format = "{0:N2}"
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(174.78953552246094R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox10.Multiline = False
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.325044631958008R), Telerik.Reporting.Drawing.Unit.Mm(4.7354302406311035R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.TextWrap = False
        Me.TextBox10.Value = "= Fields.Prom_Vid"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(1.8503934144973755R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_OrgEd, Me.txt_DatumOD, Me.j_titulli, Me.PictureBox1, Me.txt_email, Me.txt_FAdresa, Me.txt_EmriFirme, Me.Panel3, Me.TextBox16, Me.j_datum})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'j_OrgEd
        '
        Me.j_OrgEd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.999996304512024R), Telerik.Reporting.Drawing.Unit.Mm(28.879486083984375R))
        Me.j_OrgEd.Name = "j_OrgEd"
        Me.j_OrgEd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(38.0R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.j_OrgEd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_OrgEd.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_OrgEd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_OrgEd.Value = "Од организациона ед.:"
        '
        'txt_DatumOD
        '
        Me.txt_DatumOD.Format = "{0}"
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(41.0R), Telerik.Reporting.Drawing.Unit.Mm(28.879486083984375R))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumOD.Value = "= Fields.Prom_Art_OE"
        '
        'j_titulli
        '
        Me.j_titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.08442892879247665R), Telerik.Reporting.Drawing.Unit.Mm(16.114580154418945R))
        Me.j_titulli.Name = "j_titulli"
        Me.j_titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(126.91355895996094R), Telerik.Reporting.Drawing.Unit.Mm(9.877485275268555R))
        Me.j_titulli.Style.Font.Bold = True
        Me.j_titulli.Style.Font.Name = "Tahoma"
        Me.j_titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.j_titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_titulli.Value = "Извештај на продадени артикли по затварање на фискална каса"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(126.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(52.279579162597656R), Telerik.Reporting.Drawing.Unit.Mm(35.999996185302734R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txt_email
        '
        Me.txt_email.CanGrow = False
        Me.txt_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0834251344203949R), Telerik.Reporting.Drawing.Unit.Mm(9.999999046325684R))
        Me.txt_email.Name = "txt_email"
        Me.txt_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(2.9899861812591553R))
        Me.txt_email.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_email.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_email.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_email.TextWrap = False
        Me.txt_email.Value = " "
        '
        'txt_FAdresa
        '
        Me.txt_FAdresa.CanGrow = False
        Me.txt_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0834251344203949R), Telerik.Reporting.Drawing.Unit.Mm(6.998000144958496R))
        Me.txt_FAdresa.Name = "txt_FAdresa"
        Me.txt_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.000000476837158R))
        Me.txt_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FAdresa.TextWrap = False
        Me.txt_FAdresa.Value = " "
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0834251344203949R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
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
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Shifra, Me.j_Imeart, Me.j_Kolicina, Me.j_Cena, Me.j_Iznos, Me.TextBox8})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0834251344203949R), Telerik.Reporting.Drawing.Unit.Mm(38.61457824707031R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(184.9155731201172R), Telerik.Reporting.Drawing.Unit.Mm(8.264663696289062R))
        Me.Panel3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'j_Shifra
        '
        Me.j_Shifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.j_Shifra.Name = "j_Shifra"
        Me.j_Shifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.91557502746582R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.j_Shifra.Style.Font.Bold = True
        Me.j_Shifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_Shifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Shifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Shifra.Value = "Шифра Арт."
        '
        'j_Imeart
        '
        Me.j_Imeart.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(22.918575286865234R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.j_Imeart.Name = "j_Imeart"
        Me.j_Imeart.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(78.99199676513672R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.j_Imeart.Style.Font.Bold = True
        Me.j_Imeart.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_Imeart.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Imeart.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Imeart.Value = "Име на Артикал"
        '
        'j_Kolicina
        '
        Me.j_Kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(101.91258239746094R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.j_Kolicina.Name = "j_Kolicina"
        Me.j_Kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.00198745727539R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.j_Kolicina.Style.Font.Bold = True
        Me.j_Kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_Kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Kolicina.Value = "Количина"
        '
        'j_Cena
        '
        Me.j_Cena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(119.91657257080078R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.j_Cena.Name = "j_Cena"
        Me.j_Cena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.99799919128418R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.j_Cena.Style.Font.Bold = True
        Me.j_Cena.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_Cena.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Cena.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Cena.Value = "Цена"
        '
        'j_Iznos
        '
        Me.j_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(145.91656494140625R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.j_Iznos.Name = "j_Iznos"
        Me.j_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.614547729492188R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.j_Iznos.Style.Font.Bold = True
        Me.j_Iznos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_Iznos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Iznos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Iznos.Value = "Износ"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(174.70611572265625R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.325034141540527R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Х"
        '
        'TextBox16
        '
        Me.TextBox16.Format = "{0:d}"
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(41.0R), Telerik.Reporting.Drawing.Unit.Mm(33.879486083984375R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= Now()"
        '
        'j_datum
        '
        Me.j_datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.999995231628418R), Telerik.Reporting.Drawing.Unit.Mm(33.879486083984375R))
        Me.j_datum.Name = "j_datum"
        Me.j_datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.99800109863281R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.j_datum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_datum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_datum.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_datum.Value = "Датум :"
        '
        'RPT_SQL
        '
        Me.RPT_SQL.ConnectionString = "Jalvelix.My.MySettings.developtestfirma"
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.SelectCommand = resources.GetString("RPT_SQL.SelectCommand")
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.98876291513442993R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.TextBox5, Me.j_Vkupno, Me.TextBox1})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Primil, Me.j_Predal})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(12.114574432373047R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(184.9980010986328R), Telerik.Reporting.Drawing.Unit.Mm(13.00000286102295R))
        Me.Panel2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'j_Primil
        '
        Me.j_Primil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(23.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.j_Primil.Name = "j_Primil"
        Me.j_Primil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(44.999996185302734R), Telerik.Reporting.Drawing.Unit.Mm(11.998997688293457R))
        Me.j_Primil.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_Primil.Style.Font.Bold = True
        Me.j_Primil.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Primil.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Primil.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.j_Primil.Value = "Примил,"
        '
        'j_Predal
        '
        Me.j_Predal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.j_Predal.Name = "j_Predal"
        Me.j_Predal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(38.279541015625R), Telerik.Reporting.Drawing.Unit.Mm(11.998997688293457R))
        Me.j_Predal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_Predal.Style.Font.Bold = True
        Me.j_Predal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Predal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Predal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.j_Predal.Value = "Предал,"
        '
        'TextBox5
        '
        Me.TextBox5.Format = "{0:N2}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(148.99998474121094R), Telerik.Reporting.Drawing.Unit.Mm(2.7353196144104004R))
        Me.TextBox5.Multiline = False
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.0R), Telerik.Reporting.Drawing.Unit.Mm(4.7354302406311035R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.TextWrap = False
        Me.TextBox5.Value = "= SUM( Fields.Prom_art_Iznos)"
        '
        'j_Vkupno
        '
        Me.j_Vkupno.Format = "{0:N2}"
        Me.j_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(106.61458587646484R), Telerik.Reporting.Drawing.Unit.Mm(2.7353196144104004R))
        Me.j_Vkupno.Multiline = False
        Me.j_Vkupno.Name = "j_Vkupno"
        Me.j_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42.383399963378906R), Telerik.Reporting.Drawing.Unit.Mm(4.7354302406311035R))
        Me.j_Vkupno.Style.Font.Bold = True
        Me.j_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Vkupno.TextWrap = False
        Me.j_Vkupno.Value = "Вкупно :"
        '
        'TextBox1
        '
        Me.TextBox1.Format = "{0:N2}"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(87.61458587646484R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox1.Multiline = False
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.00198745727539R), Telerik.Reporting.Drawing.Unit.Mm(4.7354302406311035R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.TextWrap = False
        Me.TextBox1.Value = "= SUM(Fields.Prom_Art_Kol)"
        '
        'Rpt_MatEX_Izv_Prom_Art
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Rpt_MatEX_Popratnica_Stavki"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.2834248542785645R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
