''' <summary>
''' Summary description for Report1.
''' </summary>
Public Class RPT_ObveLix_Opomena_MKSQ
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each new instance reads the stamp file from disk once, so a stamp replaced later shows only
    ''' in reports created afterwards.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' InitializeComponent must run first because it binds pecat to the Firma_Logo_Pecat field.
        ' Both branches below replace that binding, so the stamp never comes from the data source.
        ' The file is looked up as AppStartup\Pecat_<Firma_Emri>.jpg; for example, Firma_Emri
        ' "ABC" gives Pecat_ABC.jpg.
        If System.IO.File.Exists(AppStartup & "\Pecat_" & My.Settings.Firma_Emri & ".jpg") Then
            ' Image.FromFile keeps the file locked while the image lives, so the image is copied
            ' into a new Bitmap and the original is disposed at End Using, which releases the file
            ' at once.
            Using img As Image = Image.FromFile(AppStartup & "\Pecat_" & My.Settings.Firma_Emri & ".jpg")
                pecat.Value = New Bitmap(img)
            End Using
        Else
            ' With no stamp file, the footer prints without a stamp instead of failing.
            pecat.Value = Nothing
        End If
    End Sub

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RPT_ObveLix_Opomena_MKSQ))
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.t_Emri = New Telerik.Reporting.TextBox()
        Me.t_Ulica = New Telerik.Reporting.TextBox()
        Me.t_Stan = New Telerik.Reporting.TextBox()
        Me.t_Posta = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.t_datumdolg = New Telerik.Reporting.TextBox()
        Me.t_datumDolgDo = New Telerik.Reporting.TextBox()
        Me.t_Klientbr = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.t_datumOd = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.t_borxh1 = New Telerik.Reporting.TextBox()
        Me.t_borxh2 = New Telerik.Reporting.TextBox()
        Me.t_datumdo = New Telerik.Reporting.TextBox()
        Me.t_klientbr2 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.potpis = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.pecat = New Telerik.Reporting.PictureBox()
        Me.RPTSQL = New Telerik.Reporting.SqlDataSource()
        Me.t_datumdo3 = New Telerik.Reporting.TextBox()
        Me.t_Borxhi3 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.700000047683716R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(9.98539399006404E-05R))
        Me.PictureBox1.MimeType = "image/png"
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.19999885559082R), Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox1.Value = resources.GetObject("PictureBox1.Value")
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(18.46146011352539R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_Emri, Me.t_Ulica, Me.t_Stan, Me.t_Posta, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.t_datumdolg, Me.t_datumDolgDo, Me.t_Klientbr, Me.TextBox2, Me.TextBox3, Me.t_datumOd, Me.TextBox5, Me.t_borxh1, Me.t_borxh2, Me.t_datumdo, Me.t_klientbr2, Me.TextBox13, Me.TextBox14, Me.t_datumdo3, Me.t_Borxhi3})
        Me.detail.Name = "detail"
        '
        't_Emri
        '
        Me.t_Emri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5999994277954102R))
        Me.t_Emri.Name = "t_Emri"
        Me.t_Emri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.799599647521973R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.t_Emri.Style.Font.Bold = True
        Me.t_Emri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_Emri.Value = " "
        '
        't_Ulica
        '
        Me.t_Ulica.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(1.1999993324279785R))
        Me.t_Ulica.Name = "t_Ulica"
        Me.t_Ulica.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.799599647521973R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.t_Ulica.Style.Font.Bold = True
        Me.t_Ulica.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_Ulica.Value = " "
        '
        't_Stan
        '
        Me.t_Stan.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(1.799999475479126R))
        Me.t_Stan.Name = "t_Stan"
        Me.t_Stan.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.799599647521973R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.t_Stan.Style.Font.Bold = True
        Me.t_Stan.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_Stan.Value = " "
        '
        't_Posta
        '
        Me.t_Posta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(2.3999993801116943R))
        Me.t_Posta.Name = "t_Posta"
        Me.t_Posta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.799599647521973R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.t_Posta.Style.Font.Bold = True
        Me.t_Posta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_Posta.Value = " "
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8000001311302185R), Telerik.Reporting.Drawing.Unit.Cm(-4.205438663973382E-09R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox6.Value = "До / Deri :"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(2.9114582538604736R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.89999771118164R), Telerik.Reporting.Drawing.Unit.Cm(1.6998014450073242R))
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "ОПОМЕНА ЗА ДОЛГ" & vbCrLf & "PARALAJMËRIM PËR BORXH"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(4.561458587646484R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.89999771118164R), Telerik.Reporting.Drawing.Unit.Cm(4.199800491333008R))
        Me.TextBox8.Value = resources.GetString("TextBox8.Value")
        '
        't_datumdolg
        '
        Me.t_datumdolg.CanGrow = False
        Me.t_datumdolg.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(8.761458396911621R))
        Me.t_datumdolg.Name = "t_datumdolg"
        Me.t_datumdolg.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.50010085105896R))
        Me.t_datumdolg.Value = "- на ден / më datën" & vbCrLf & vbCrLf & vbCrLf
        '
        't_datumDolgDo
        '
        Me.t_datumDolgDo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(9.961159706115723R))
        Me.t_datumDolgDo.Name = "t_datumDolgDo"
        Me.t_datumDolgDo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.89999771118164R), Telerik.Reporting.Drawing.Unit.Cm(2.5960278511047363R))
        Me.t_datumDolgDo.Value = resources.GetString("t_datumDolgDo.Value")
        '
        't_Klientbr
        '
        Me.t_Klientbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(13.261459350585938R))
        Me.t_Klientbr.Name = "t_Klientbr"
        Me.t_Klientbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.89999771118164R), Telerik.Reporting.Drawing.Unit.Cm(5.199999809265137R))
        Me.t_Klientbr.Value = resources.GetString("t_Klientbr.Value")
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(9.261759757995605R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.4997994303703308R))
        Me.TextBox2.Value = "- изнесува / është" & vbCrLf & vbCrLf
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(8.761458396911621R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999993562698364R), Telerik.Reporting.Drawing.Unit.Cm(0.5001007914543152R))
        Me.TextBox3.Value = " "
        '
        't_datumOd
        '
        Me.t_datumOd.CanGrow = False
        Me.t_datumOd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.000200271606445R), Telerik.Reporting.Drawing.Unit.Cm(8.761458396911621R))
        Me.t_datumOd.Name = "t_datumOd"
        Me.t_datumOd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5001007914543152R))
        Me.t_datumOd.Style.Font.Bold = True
        Me.t_datumOd.Value = "88.88.8888"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(9.261759757995605R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.49979910254478455R))
        Me.TextBox5.Value = "денари. / denarë"
        '
        't_borxh1
        '
        Me.t_borxh1.CanGrow = False
        Me.t_borxh1.Format = "{0:N0}"
        Me.t_borxh1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.400599956512451R), Telerik.Reporting.Drawing.Unit.Cm(9.261759757995605R))
        Me.t_borxh1.Name = "t_borxh1"
        Me.t_borxh1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5996003150939941R), Telerik.Reporting.Drawing.Unit.Cm(0.49979910254478455R))
        Me.t_borxh1.Style.Font.Bold = True
        Me.t_borxh1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_borxh1.Value = "888.888"
        '
        't_borxh2
        '
        Me.t_borxh2.CanGrow = False
        Me.t_borxh2.Format = "{0:N0}"
        Me.t_borxh2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.16031265258789R), Telerik.Reporting.Drawing.Unit.Cm(10.000848770141602R))
        Me.t_borxh2.Name = "t_borxh2"
        Me.t_borxh2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5996003150939941R), Telerik.Reporting.Drawing.Unit.Cm(0.4003009796142578R))
        Me.t_borxh2.Style.Font.Bold = True
        Me.t_borxh2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_borxh2.Value = "888.888"
        '
        't_datumdo
        '
        Me.t_datumdo.CanGrow = False
        Me.t_datumdo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.286770820617676R), Telerik.Reporting.Drawing.Unit.Cm(10.427605628967285R))
        Me.t_datumdo.Name = "t_datumdo"
        Me.t_datumdo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.4003009796142578R))
        Me.t_datumdo.Style.Font.Bold = True
        Me.t_datumdo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_datumdo.Value = "88.88.8888"
        '
        't_klientbr2
        '
        Me.t_klientbr2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(16.361459732055664R))
        Me.t_klientbr2.Name = "t_klientbr2"
        Me.t_klientbr2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7996015548706055R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.t_klientbr2.Style.Font.Bold = True
        Me.t_klientbr2.Value = "888888"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7997994422912598R), Telerik.Reporting.Drawing.Unit.Cm(12.644095420837402R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox13.Value = "Шпаркасе Банка АД Скопје"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(12.644095420837402R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Value = "250-0000000000-00"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.500098943710327R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.potpis, Me.TextBox1, Me.pecat})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'potpis
        '
        Me.potpis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.7283534407615662R))
        Me.potpis.MimeType = ""
        Me.potpis.Name = "potpis"
        Me.potpis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.8000010251998901R))
        Me.potpis.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.potpis.Value = "= Fields.User_Potpis"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(9.958478767657652E-05R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.600000858306885R), Telerik.Reporting.Drawing.Unit.Cm(1.9998003244400024R))
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Value = vbCrLf & "OBVELIX ДООЕЛ – Гостивар" & vbCrLf & "OBVELIX DOOEL - Gostivar"
        '
        'pecat
        '
        Me.pecat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        Me.pecat.MimeType = ""
        Me.pecat.Name = "pecat"
        Me.pecat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.pecat.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pecat.Value = "=Fields.Firma_Logo_Pecat"
        '
        'RPTSQL
        '
        Me.RPTSQL.Name = "RPTSQL"
        '
        't_datumdo3
        '
        Me.t_datumdo3.CanGrow = False
        Me.t_datumdo3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.605833053588867R), Telerik.Reporting.Drawing.Unit.Cm(11.627606391906738R))
        Me.t_datumdo3.Name = "t_datumdo3"
        Me.t_datumdo3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.4003009796142578R))
        Me.t_datumdo3.Style.Font.Bold = True
        Me.t_datumdo3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_datumdo3.Value = "88.88.8888"
        '
        't_Borxhi3
        '
        Me.t_Borxhi3.CanGrow = False
        Me.t_Borxhi3.Format = "{0:N0}"
        Me.t_Borxhi3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.273941040039062R), Telerik.Reporting.Drawing.Unit.Cm(11.201146125793457R))
        Me.t_Borxhi3.Name = "t_Borxhi3"
        Me.t_Borxhi3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5996003150939941R), Telerik.Reporting.Drawing.Unit.Cm(0.4003009796142578R))
        Me.t_Borxhi3.Style.Font.Bold = True
        Me.t_Borxhi3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_Borxhi3.Value = "888.888"
        '
        'Report1
        '
        Me.DataSource = Me.RPTSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Report1"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Unlike pecat, the signature stays bound to the User_Potpis field and is scaled
    ''' proportionally inside its 4.6 by 1.8 cm box.
    ''' </summary>
    Friend WithEvents potpis As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents pecat As Telerik.Reporting.PictureBox
    Friend WithEvents t_Emri As Telerik.Reporting.TextBox
    Friend WithEvents t_Ulica As Telerik.Reporting.TextBox
    Friend WithEvents t_Stan As Telerik.Reporting.TextBox
    Friend WithEvents t_Posta As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' CanGrow is False, so the trailing line breaks in its text cannot make the box taller and
    ''' push the items below it down.
    ''' </summary>
    Friend WithEvents t_datumdolg As Telerik.Reporting.TextBox
    Friend WithEvents t_datumDolgDo As Telerik.Reporting.TextBox
    Friend WithEvents t_Klientbr As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents t_datumOd As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The amount boxes use the N0 format: a value of 12345.6 prints rounded with group separators,
    ''' as 12,346 under an English culture.
    ''' </summary>
    Friend WithEvents t_borxh1 As Telerik.Reporting.TextBox
    Friend WithEvents t_borxh2 As Telerik.Reporting.TextBox
    Friend WithEvents t_datumdo As Telerik.Reporting.TextBox
    Friend WithEvents t_klientbr2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This is the report's DataSource, and the field expressions on potpis and pecat read from its
    ''' rows.
    ''' </summary>
    Friend WithEvents RPTSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents t_datumdo3 As Telerik.Reporting.TextBox
    Friend WithEvents t_Borxhi3 As Telerik.Reporting.TextBox
End Class
