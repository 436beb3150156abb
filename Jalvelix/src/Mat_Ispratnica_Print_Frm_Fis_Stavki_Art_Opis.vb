''' <summary>
''' A4 portrait report bound to RptSQL. Several seller and total boxes hold only a single space and
''' have no expression; nothing in this class fills them.
''' </summary>
Public Class Mat_Ispratnica_Print_Frm_Fis_Stavki_Art_Opis
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds the designer layout, then reads My.Settings.Prg_Opt_Art_Paket once, so a changed
    ''' setting affects only reports constructed after the change.
    ''' </summary>
    Public Sub New()
        ' Visual Basic requires the base report constructor to be the first statement, before
        ' InitializeComponent adds sections to Me.Items.
        MyBase.New()
        ' This must run first. It creates TextBox58 and TextBox46, and later steps overwrite the
        ' values it assigns to them.
        Me.InitializeComponent()
        ' When the setting is 1, the quantity cell shows the quantity and the package count
        ' together, for example "12, 2" for 12 units in 2 packages. Any other value keeps the
        ' designer's quantity-only column.
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            ' The line break sits between tokens of the expression, not inside the quoted ', ', so
            ' the printed value has no break of its own.
            TextBox58.Value = "= Fields.Mat_Isprat_Out_Kolicina + ', ' + " & vbCrLf & " Fields.Mat_Isprat_Out_PaketKol"
            ' The column is about 11 mm wide and can grow. Wrapping lets the longer combined text
            ' take extra lines instead of being cut off.
            TextBox58.TextWrap = True
            ' The column header becomes a two-line caption to match the combined cell. Keep it in
            ' step with TextBox58.
            TextBox46.Value = "Кол ," & vbCrLf & "Пак."
        End If
    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Ispratnica_Print_Frm_Fis_Stavki_Art_Opis))
        Dim TitleStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim CaptionStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim DataStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim PageInfoStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox25 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.txt_FAdresa = New Telerik.Reporting.TextBox()
        Me.txt_email = New Telerik.Reporting.TextBox()
        Me.txt_FZiro1 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.txt_FDeponent1 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.txt_FEDB = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.txt_KupEmri = New Telerik.Reporting.TextBox()
        Me.txt_KupAdresa = New Telerik.Reporting.TextBox()
        Me.txt_KupVendiTel = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txt_KupKonto = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_TipDok = New Telerik.Reporting.TextBox()
        Me.txt_FakturaBr = New Telerik.Reporting.TextBox()
        Me.txt_DatumOD = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.txt_BrDOK = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.txt_FDepo2 = New Telerik.Reporting.TextBox()
        Me.txt_FZiro2 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.txt_DDV18 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.txt_DDV5 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.txt_VkupnoPlat = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'RptSQL
        '
        Me.RptSQL.ConnectionString = "Jalvelix.My.MySettings.TTestfirma"
        Me.RptSQL.Name = "RptSQL"
        Me.RptSQL.SelectCommand = resources.GetString("RptSQL.SelectCommand")
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.3543696105480194R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4})
        Me.detail.Name = "detail"
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox54, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox55, Me.TextBox8})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(-0.2645833194255829R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(179.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(9.26557064056396R))
        Me.Panel4.Style.BorderColor.Default = System.Drawing.SystemColors.GrayText
        Me.Panel4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox54
        '
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7R), Telerik.Reporting.Drawing.Unit.Mm(5.262569904327393R))
        Me.TextBox54.Style.Font.Bold = False
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "= Fields.Mat_Isprat_Out_Rbr"
        '
        'TextBox56
        '
        Me.TextBox56.CanGrow = False
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(25R), Telerik.Reporting.Drawing.Unit.Mm(0.26657772064208984R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.997989654541016R), Telerik.Reporting.Drawing.Unit.Mm(4.99699592590332R))
        Me.TextBox56.Style.Font.Bold = False
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox56.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox56.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox56.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox56.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.TextWrap = True
        Me.TextBox56.Value = "= Fields.Mat_Isprat_Out_Naziv"
        '
        'TextBox57
        '
        Me.TextBox57.CanGrow = False
        Me.TextBox57.Format = "{0:N2}"
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(71.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.998000144958496R), Telerik.Reporting.Drawing.Unit.Mm(5.262569904327393R))
        Me.TextBox57.Style.Font.Bold = False
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.TextWrap = False
        Me.TextBox57.Value = "= Fields.Mat_Isprat_Out_EdMera"
        '
        'TextBox58
        '
        Me.TextBox58.CanGrow = True
        Me.TextBox58.Format = ""
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(82R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.997995376586914R), Telerik.Reporting.Drawing.Unit.Mm(5.262569904327393R))
        Me.TextBox58.Style.Font.Bold = False
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.TextWrap = False
        Me.TextBox58.Value = "= Fields.Mat_Isprat_Out_Kolicina"
        '
        'TextBox59
        '
        Me.TextBox59.CanGrow = False
        Me.TextBox59.Format = "{0:N2}"
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(93R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.99900245666504R), Telerik.Reporting.Drawing.Unit.Mm(5.262569904327393R))
        Me.TextBox59.Style.Font.Bold = False
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.TextWrap = False
        Me.TextBox59.Value = "= Fields.Mat_Isprat_Out_CenaBezDDV"
        '
        'TextBox61
        '
        Me.TextBox61.CanGrow = False
        Me.TextBox61.Format = "{0:N2}"
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(110.00099182128906R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.997002601623535R), Telerik.Reporting.Drawing.Unit.Mm(5.262569904327393R))
        Me.TextBox61.Style.Font.Bold = False
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.TextWrap = False
        Me.TextBox61.Value = "= Fields.Mat_Isprat_Out_RabatPos"
        '
        'TextBox62
        '
        Me.TextBox62.CanGrow = False
        Me.TextBox62.Format = "{0:N0}"
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(121R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.998993873596191R), Telerik.Reporting.Drawing.Unit.Mm(5.262569904327393R))
        Me.TextBox62.Style.Font.Bold = False
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.TextWrap = False
        Me.TextBox62.Value = "= Fields.Mat_Isprat_Out_DDVStapka"
        '
        'TextBox63
        '
        Me.TextBox63.CanGrow = False
        Me.TextBox63.Format = "{0:N2}"
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(129.00099182128906R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.99798583984375R), Telerik.Reporting.Drawing.Unit.Mm(5.262569904327393R))
        Me.TextBox63.Style.Font.Bold = False
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.TextWrap = False
        Me.TextBox63.Value = "= Fields.Mat_Isprat_Out_PresmDDV"
        '
        'TextBox64
        '
        Me.TextBox64.CanGrow = False
        Me.TextBox64.Format = "{0:N2}"
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(146.00100708007812R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(5.262569904327393R))
        Me.TextBox64.Style.Font.Bold = False
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.TextWrap = False
        Me.TextBox64.Value = "= Fields.Mat_Isprat_Out_ProdCenaSoDDV"
        '
        'TextBox65
        '
        Me.TextBox65.CanGrow = False
        Me.TextBox65.Format = "{0:N2}"
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(161.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(0.2655845582485199R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.998998641967773R), Telerik.Reporting.Drawing.Unit.Mm(4.997986316680908R))
        Me.TextBox65.Style.Font.Bold = False
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.TextWrap = False
        Me.TextBox65.Value = "= Fields.Mat_Isprat_Out_ProdIznosSoDDV"
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = False
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.0030012130737305R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.994998931884766R), Telerik.Reporting.Drawing.Unit.Mm(5.262562274932861R))
        Me.TextBox55.Style.Font.Bold = False
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.TextWrap = False
        Me.TextBox55.Value = "= Fields.Mat_Isprat_Out_Sifra"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(25R), Telerik.Reporting.Drawing.Unit.Mm(5.265577793121338R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(153.99801635742188R), Telerik.Reporting.Drawing.Unit.Mm(3.999988079071045R))
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox8.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox8.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.TextWrap = True
        Me.TextBox8.Value = "= Fields.Mat_Isprat_Out_Opis_Art_Opis"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.1574804037809372R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.textBox25})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.93729019165039R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.1754150390625R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.170000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.textBox26.Value = "= PageNumber"
        '
        'textBox25
        '
        Me.textBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox25.Name = "textBox25"
        Me.textBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2697997093200684R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox25.Style.Font.Name = "Tahoma"
        Me.textBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.textBox25.Value = "Страна :"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(2.598386287689209R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.Panel3, Me.txt_EmriFirme, Me.txt_FAdresa, Me.txt_email, Me.txt_FZiro1, Me.TextBox17, Me.txt_FDeponent1, Me.TextBox19, Me.txt_FEDB, Me.TextBox21, Me.Panel1, Me.PictureBox1, Me.txt_TipDok, Me.txt_FakturaBr, Me.txt_DatumOD, Me.TextBox34, Me.txt_BrDOK, Me.TextBox41, Me.txt_FDepo2, Me.txt_FZiro2, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox6, Me.TextBox7})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(48.999996185302734R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(96.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(3.997995615005493R))
        Me.Panel2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox9
        '
        Me.TextBox9.Format = "{0:d}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.9970083236694336R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(70.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox9.Style.Color = System.Drawing.Color.Gray
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.Mat_Isprat_Out_GUI"
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(58R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(179.37115478515625R), Telerik.Reporting.Drawing.Unit.Mm(7.999011039733887R))
        Me.Panel3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.TextBox42.Style.Font.Bold = True
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "Ред. Бр."
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.0030012130737305R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.993995666503906R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.TextBox43.Style.Font.Bold = True
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "Шифра" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Баркод"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(24.999004364013672R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(46.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.TextBox44.Style.Font.Bold = True
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "Име на Артикал"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(71.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.998000144958496R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.TextBox45.Style.Font.Bold = True
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "Ед. мера"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(81.9990005493164R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.997995376586914R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "Коли-чина"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(92.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.TextBox47.Style.Font.Bold = True
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "Цена без ДДВ"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(109.9990005493164R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.996994972229004R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.TextBox49.Style.Font.Bold = True
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "Рабат %"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(120.99799346923828R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.998993873596191R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "ДДВ %"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(128.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.TextBox51.Style.Font.Bold = True
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "Вред. на ДДВ"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(145.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.TextBox52.Style.Font.Bold = True
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "Цена со ДДВ"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(160.99900817871094R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.99801254272461R), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152R))
        Me.TextBox53.Style.Font.Bold = True
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "Износ со ДДВ"
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0.0009992122650146484R))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119R), Telerik.Reporting.Drawing.Unit.Mm(5.996999263763428R))
        Me.txt_EmriFirme.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_EmriFirme.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Style.Font.Name = "Tahoma"
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12R)
        Me.txt_EmriFirme.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_EmriFirme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EmriFirme.Value = "TextBox1"
        '
        'txt_FAdresa
        '
        Me.txt_FAdresa.CanGrow = False
        Me.txt_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0020004152320325375R), Telerik.Reporting.Drawing.Unit.Mm(5.999997138977051R))
        Me.txt_FAdresa.Name = "txt_FAdresa"
        Me.txt_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.000000476837158R))
        Me.txt_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FAdresa.TextWrap = False
        Me.txt_FAdresa.Value = " "
        '
        'txt_email
        '
        Me.txt_email.CanGrow = False
        Me.txt_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.002000443171709776R), Telerik.Reporting.Drawing.Unit.Mm(9.001996040344238R))
        Me.txt_email.Name = "txt_email"
        Me.txt_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(2.9899861812591553R))
        Me.txt_email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_email.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_email.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_email.TextWrap = False
        Me.txt_email.Value = " "
        '
        'txt_FZiro1
        '
        Me.txt_FZiro1.CanGrow = False
        Me.txt_FZiro1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(14.001999855041504R), Telerik.Reporting.Drawing.Unit.Mm(14.999998092651367R))
        Me.txt_FZiro1.Name = "txt_FZiro1"
        Me.txt_FZiro1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FZiro1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_FZiro1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2R)
        Me.txt_FZiro1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0R)
        Me.txt_FZiro1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FZiro1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FZiro1.TextWrap = False
        Me.txt_FZiro1.Value = " "
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(14.999998092651367R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.000000953674316R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "Ж-сметка:"
        '
        'txt_FDeponent1
        '
        Me.txt_FDeponent1.CanGrow = False
        Me.txt_FDeponent1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(14.001999855041504R), Telerik.Reporting.Drawing.Unit.Mm(17.989980697631836R))
        Me.txt_FDeponent1.Name = "txt_FDeponent1"
        Me.txt_FDeponent1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FDeponent1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_FDeponent1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2R)
        Me.txt_FDeponent1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0R)
        Me.txt_FDeponent1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FDeponent1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FDeponent1.TextWrap = False
        Me.txt_FDeponent1.Value = " "
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(17.989980697631836R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.000000953674316R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Депонент:"
        '
        'txt_FEDB
        '
        Me.txt_FEDB.CanGrow = False
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(14.001999855041504R), Telerik.Reporting.Drawing.Unit.Mm(20.979963302612305R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_FEDB.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2R)
        Me.txt_FEDB.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0R)
        Me.txt_FEDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB.TextWrap = False
        Me.txt_FEDB.Value = " "
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(20.979963302612305R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.000000953674316R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "ЕДБ :"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_KupEmri, Me.txt_KupAdresa, Me.txt_KupVendiTel, Me.TextBox29, Me.txt_KupKonto, Me.TextBox1})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(105.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(26.00001335144043R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(71.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(31R))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'txt_KupEmri
        '
        Me.txt_KupEmri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999909400939941R), Telerik.Reporting.Drawing.Unit.Mm(8.01002025604248R))
        Me.txt_KupEmri.Name = "txt_KupEmri"
        Me.txt_KupEmri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.99901580810547R), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316R))
        Me.txt_KupEmri.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_KupEmri.Style.Font.Bold = True
        Me.txt_KupEmri.Style.Font.Name = "Tahoma"
        Me.txt_KupEmri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11R)
        Me.txt_KupEmri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupEmri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupEmri.Value = " "
        '
        'txt_KupAdresa
        '
        Me.txt_KupAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999909400939941R), Telerik.Reporting.Drawing.Unit.Mm(15.010021209716797R))
        Me.txt_KupAdresa.Name = "txt_KupAdresa"
        Me.txt_KupAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.99901580810547R), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316R))
        Me.txt_KupAdresa.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_KupAdresa.Style.Font.Bold = True
        Me.txt_KupAdresa.Style.Font.Name = "Tahoma"
        Me.txt_KupAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11R)
        Me.txt_KupAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupAdresa.Value = " "
        '
        'txt_KupVendiTel
        '
        Me.txt_KupVendiTel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999909400939941R), Telerik.Reporting.Drawing.Unit.Mm(23.01001739501953R))
        Me.txt_KupVendiTel.Name = "txt_KupVendiTel"
        Me.txt_KupVendiTel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.99901580810547R), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316R))
        Me.txt_KupVendiTel.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_KupVendiTel.Style.Font.Bold = True
        Me.txt_KupVendiTel.Style.Font.Name = "Tahoma"
        Me.txt_KupVendiTel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11R)
        Me.txt_KupVendiTel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupVendiTel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupVendiTel.Value = " "
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(19.002012252807617R), Telerik.Reporting.Drawing.Unit.Mm(2.0100152492523193R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.991960525512695R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "Интерен бр.:"
        '
        'txt_KupKonto
        '
        Me.txt_KupKonto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(39.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(2.0100173950195312R))
        Me.txt_KupKonto.Name = "txt_KupKonto"
        Me.txt_KupKonto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.99799156188965R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.txt_KupKonto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_KupKonto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_KupKonto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupKonto.Value = "= Fields.Mat_Isprat_Out_Kupuvac"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(2.0100152492523193R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.99799346923828R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Купувач:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(136.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(0.001996405888348818R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.36913299560547R), Telerik.Reporting.Drawing.Unit.Mm(23.96595573425293R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txt_TipDok
        '
        Me.txt_TipDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(3.00000262260437R), Telerik.Reporting.Drawing.Unit.Mm(25.00000762939453R))
        Me.txt_TipDok.Name = "txt_TipDok"
        Me.txt_TipDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55R), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316R))
        Me.txt_TipDok.Style.Font.Bold = True
        Me.txt_TipDok.Style.Font.Name = "Tahoma"
        Me.txt_TipDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11R)
        Me.txt_TipDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_TipDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_TipDok.Value = "Испратница  Бр.:"
        '
        'txt_FakturaBr
        '
        Me.txt_FakturaBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(59.000003814697266R), Telerik.Reporting.Drawing.Unit.Mm(25.00000762939453R))
        Me.txt_FakturaBr.Name = "txt_FakturaBr"
        Me.txt_FakturaBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(38.99799728393555R), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316R))
        Me.txt_FakturaBr.Style.Font.Bold = True
        Me.txt_FakturaBr.Style.Font.Name = "Tahoma"
        Me.txt_FakturaBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11R)
        Me.txt_FakturaBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FakturaBr.Value = "= Fields.Mat_Isprat_Out_IspBr"
        '
        'txt_DatumOD
        '
        Me.txt_DatumOD.Format = "{0:d}"
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(25R), Telerik.Reporting.Drawing.Unit.Mm(32.999996185302734R))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumOD.Value = "= Fields.Mat_Isprat_Out_Datum.Date.Date"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(8.999999046325684R), Telerik.Reporting.Drawing.Unit.Mm(32.999996185302734R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "Датум :"
        '
        'txt_BrDOK
        '
        Me.txt_BrDOK.Format = "{0:N0}"
        Me.txt_BrDOK.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75R), Telerik.Reporting.Drawing.Unit.Mm(32.999996185302734R))
        Me.txt_BrDOK.Name = "txt_BrDOK"
        Me.txt_BrDOK.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_BrDOK.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_BrDOK.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_BrDOK.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_BrDOK.Value = "= Fields.Mat_Isprat_Out_BrDok"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(47.00199890136719R), Telerik.Reporting.Drawing.Unit.Mm(32.999996185302734R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.99600601196289R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Инт. бр. на док. :"
        '
        'txt_FDepo2
        '
        Me.txt_FDepo2.CanGrow = False
        Me.txt_FDepo2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(59R), Telerik.Reporting.Drawing.Unit.Mm(17.987966537475586R))
        Me.txt_FDepo2.Name = "txt_FDepo2"
        Me.txt_FDepo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42.999996185302734R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FDepo2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_FDepo2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FDepo2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FDepo2.TextWrap = False
        Me.txt_FDepo2.Value = " "
        '
        'txt_FZiro2
        '
        Me.txt_FZiro2.CanGrow = False
        Me.txt_FZiro2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(59R), Telerik.Reporting.Drawing.Unit.Mm(14.999998092651367R))
        Me.txt_FZiro2.Name = "txt_FZiro2"
        Me.txt_FZiro2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42.999996185302734R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FZiro2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_FZiro2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FZiro2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FZiro2.TextWrap = False
        Me.txt_FZiro2.Value = " "
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(47.00199890136719R), Telerik.Reporting.Drawing.Unit.Mm(38R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.99600601196289R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Издадено од :"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:N0}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75R), Telerik.Reporting.Drawing.Unit.Mm(38R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.Mat_Isprat_Out_ProdMesto"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.9999995231628418R), Telerik.Reporting.Drawing.Unit.Mm(54R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(96.99800109863281R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Доленаведените Артикли се испратени до купувачот."
        '
        'TextBox6
        '
        Me.TextBox6.Format = "{0:d}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26R), Telerik.Reporting.Drawing.Unit.Mm(43.895442962646484R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(70.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.Mat_Isprat_Out_Opis"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(8.999999046325684R), Telerik.Reporting.Drawing.Unit.Mm(43.895442962646484R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Опис :"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(1.6141732931137085R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox66, Me.txt_DDV18, Me.TextBox68, Me.txt_DDV5, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.txt_VkupnoPlat, Me.TextBox76, Me.Panel6, Me.TextBox94, Me.TextBox95, Me.TextBox96})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox66
        '
        Me.TextBox66.CanGrow = False
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(121.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(0.9999982714653015R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox66.Style.Font.Bold = True
        Me.TextBox66.Style.Font.Name = "Tahoma"
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.TextWrap = False
        Me.TextBox66.Value = "Вкупно :"
        '
        'txt_DDV18
        '
        Me.txt_DDV18.CanGrow = False
        Me.txt_DDV18.Format = "{0:N2}"
        Me.txt_DDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(145.9980010986328R), Telerik.Reporting.Drawing.Unit.Mm(16.006010055541992R))
        Me.txt_DDV18.Name = "txt_DDV18"
        Me.txt_DDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_DDV18.Style.Font.Bold = True
        Me.txt_DDV18.Style.Font.Name = "Tahoma"
        Me.txt_DDV18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_DDV18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_DDV18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DDV18.TextWrap = False
        Me.txt_DDV18.Value = " "
        '
        'TextBox68
        '
        Me.TextBox68.CanGrow = False
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(121.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(16.006010055541992R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox68.Style.Font.Bold = True
        Me.TextBox68.Style.Font.Name = "Tahoma"
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.TextWrap = False
        Me.TextBox68.Value = "ДДВ 18 % :"
        '
        'txt_DDV5
        '
        Me.txt_DDV5.CanGrow = False
        Me.txt_DDV5.Format = "{0:N2}"
        Me.txt_DDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(145.9980010986328R), Telerik.Reporting.Drawing.Unit.Mm(11.00401496887207R))
        Me.txt_DDV5.Name = "txt_DDV5"
        Me.txt_DDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_DDV5.Style.Font.Bold = True
        Me.txt_DDV5.Style.Font.Name = "Tahoma"
        Me.txt_DDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_DDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_DDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DDV5.TextWrap = False
        Me.txt_DDV5.Value = " "
        '
        'TextBox70
        '
        Me.TextBox70.CanGrow = False
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(121.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(11.004006385803223R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox70.Style.Font.Bold = True
        Me.TextBox70.Style.Font.Name = "Tahoma"
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.TextWrap = False
        Me.TextBox70.Value = "ДДВ 5 % :"
        '
        'TextBox71
        '
        Me.TextBox71.CanGrow = False
        Me.TextBox71.Format = "{0:N2}"
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(145.9980010986328R), Telerik.Reporting.Drawing.Unit.Mm(6.002009868621826R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox71.Style.Font.Bold = True
        Me.TextBox71.Style.Font.Name = "Tahoma"
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.TextWrap = False
        Me.TextBox71.Value = "= Sum(Fields.Mat_Isprat_Out_RabatDen)"
        '
        'TextBox72
        '
        Me.TextBox72.CanGrow = False
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(121.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(6.002001762390137R))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox72.Style.Font.Bold = True
        Me.TextBox72.Style.Font.Name = "Tahoma"
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.TextWrap = False
        Me.TextBox72.Value = "Рабат :"
        '
        'TextBox73
        '
        Me.TextBox73.CanGrow = False
        Me.TextBox73.Format = "{0:N2}"
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(145.9980010986328R), Telerik.Reporting.Drawing.Unit.Mm(0.9999982714653015R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox73.Style.Font.Bold = True
        Me.TextBox73.Style.Font.Name = "Tahoma"
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.TextWrap = False
        Me.TextBox73.Value = "= Sum(Fields.Mat_Isprat_Out_CenaBezDDV * Fields.Mat_Isprat_Out_Kolicina) "
        '
        'TextBox74
        '
        Me.TextBox74.CanGrow = False
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(121.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(21.008012771606445R))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox74.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox74.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox74.Style.Font.Bold = True
        Me.TextBox74.Style.Font.Name = "Tahoma"
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.TextWrap = False
        Me.TextBox74.Value = "За наплата :"
        '
        'txt_VkupnoPlat
        '
        Me.txt_VkupnoPlat.CanGrow = False
        Me.txt_VkupnoPlat.Format = "{0:N2}"
        Me.txt_VkupnoPlat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(145.9980010986328R), Telerik.Reporting.Drawing.Unit.Mm(21.008012771606445R))
        Me.txt_VkupnoPlat.Name = "txt_VkupnoPlat"
        Me.txt_VkupnoPlat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_VkupnoPlat.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_VkupnoPlat.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_VkupnoPlat.Style.Font.Bold = True
        Me.txt_VkupnoPlat.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoPlat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_VkupnoPlat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VkupnoPlat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoPlat.TextWrap = False
        Me.txt_VkupnoPlat.Value = " "
        '
        'TextBox76
        '
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(169.99600219726562R), Telerik.Reporting.Drawing.Unit.Mm(21.008005142211914R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(9.003003120422363R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox76.Style.Font.Bold = True
        Me.TextBox76.Style.Font.Name = "Tahoma"
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.Value = "ден."
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox97, Me.TextBox5})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.002000443171709776R), Telerik.Reporting.Drawing.Unit.Mm(26.9999942779541R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(178.9969940185547R), Telerik.Reporting.Drawing.Unit.Mm(8.000011444091797R))
        Me.Panel6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox97
        '
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.998000144958496R), Telerik.Reporting.Drawing.Unit.Mm(1.0000144243240356R))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(174.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.9999945163726807R))
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox97.Value = "За испорачаната стока рекламации се примаат во рок од 3 дена. За лично превземен" & _
    "а стока не примаме рекламации."
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.998009443283081R), Telerik.Reporting.Drawing.Unit.Mm(4.000014305114746R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(174.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.9999945163726807R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox5.Value = "Платено во Готово со издадена Фискална Сметка."
        '
        'TextBox94
        '
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.9999995231628418R), Telerik.Reporting.Drawing.Unit.Mm(35R))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox94.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Value = "Одобрил,"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(69R), Telerik.Reporting.Drawing.Unit.Mm(35R))
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox95.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Value = "Предал,"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(131.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(35R))
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox96.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox96.Value = "Примил,"
        '
        'Mat_Ispratnica_Print_Frm_Fis_Stavki_Art_Opis
        '
        Me.DataSource = Me.RptSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageHeaderSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Mat_Izlezni_Fakturi_Print_Frm_Stavki"
        Me.PageNumberingStyle = Telerik.Reporting.PageNumberingStyle.ResetNumberingAndCount
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(15R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        TitleStyle.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        TitleStyle.Style.Color = System.Drawing.Color.Black
        TitleStyle.Style.Font.Bold = True
        TitleStyle.Style.Font.Italic = False
        TitleStyle.Style.Font.Name = "Tahoma"
        TitleStyle.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        TitleStyle.Style.Font.Strikeout = False
        TitleStyle.Style.Font.Underline = False
        CaptionStyle.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        CaptionStyle.Style.Color = System.Drawing.Color.Black
        CaptionStyle.Style.Font.Name = "Tahoma"
        CaptionStyle.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        CaptionStyle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        DataStyle.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        DataStyle.Style.Font.Name = "Tahoma"
        DataStyle.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        DataStyle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        PageInfoStyle.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        PageInfoStyle.Style.Font.Name = "Tahoma"
        PageInfoStyle.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        PageInfoStyle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {TitleStyle, CaptionStyle, DataStyle, PageInfoStyle})
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.061855316162109R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The report's DataSource. Its query text is loaded from the class resources. Every "=
    ''' Fields.Mat_Isprat_Out_..." expression in the layout names a column the query must return,
    ''' including Mat_Isprat_Out_PaketKol when the package setting is 1.
    ''' </summary>
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Repeats once per data row and holds only Panel4.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Prints "Страна : N / M" on every page. Because PageNumberingStyle is ResetNumberingAndCount,
    ''' N and M count the pages of this report only.
    ''' </summary>
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' The four page boxes sit side by side by absolute position: label at 14.9 cm, PageNumber at
    ''' 16.17 cm, slash at 16.94 cm, PageCount at 17.18 cm. Widening one means shifting the others.
    ''' </summary>
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents textBox25 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Printed once, before the first row. It includes the column captions in Panel3 at 58 mm, so
    ''' later pages show rows without captions.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' These are Friend, so other code in the same assembly can set the placeholder boxes before
    ''' the report renders.
    ''' </summary>
    Friend WithEvents txt_EmriFirme As Telerik.Reporting.TextBox
    Friend WithEvents txt_FAdresa As Telerik.Reporting.TextBox
    Friend WithEvents txt_email As Telerik.Reporting.TextBox
    Friend WithEvents txt_FZiro1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FDeponent1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FEDB As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents txt_KupEmri As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupAdresa As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupVendiTel As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Unlike the three buyer lines above it, this box is bound to the Mat_Isprat_Out_Kupuvac
    ''' column.
    ''' </summary>
    Friend WithEvents txt_KupKonto As Telerik.Reporting.TextBox
    ''' <summary>
    ''' No image is set here. With Stretch sizing, any image assigned later is forced to 43 × 24 mm,
    ''' whatever its aspect ratio.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents txt_TipDok As Telerik.Reporting.TextBox
    Friend WithEvents txt_FakturaBr As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows the date column's date part with the "{0:d}" short-date format of the current culture.
    ''' </summary>
    Friend WithEvents txt_DatumOD As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its default caption "Коли-чина" is replaced by the constructor when the package setting is
    ''' 1.
    ''' </summary>
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' "{0:N0}" prints the document number with no decimals and with group separators.
    ''' </summary>
    Friend WithEvents txt_BrDOK As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    ''' <summary>
    ''' Each child cell lines up with a Panel3 caption by X position and width; for example,
    ''' quantity sits at 82 mm with an 11 mm width under the caption at 82 mm. Moving a column means
    ''' moving both.
    ''' </summary>
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This is the only row cell with CanGrow set, so it alone can make a row taller.
    ''' </summary>
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sums the discount column over every row, because it sits in the report footer.
    ''' </summary>
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sums unit price times quantity per row; for example, rows 2 × 10.00 and 3 × 5.00 give 35.00.
    ''' The discount is not subtracted here and is shown separately in TextBox71.
    ''' </summary>
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents txt_VkupnoPlat As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FDepo2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FZiro2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its "{0:N2}" format only takes effect once code assigns a numeric value.
    ''' </summary>
    Friend WithEvents txt_DDV18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents txt_DDV5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' A second line under each row, 154 mm wide, starting at 25 mm. With CanGrow off, its text is
    ''' limited to the 4 mm height.
    ''' </summary>
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Printed in gray inside Panel2 at 49 mm. The "{0:d}" format changes the output only when the
    ''' bound value is a date.
    ''' </summary>
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
End Class
