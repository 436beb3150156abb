''' <summary>
''' Dispatch note report. Row fields come from RptSQL, whose query text is kept in the resource file
''' under "RptSQL.SelectCommand", so every Fields name used here must match a column that query
''' returns.
''' </summary>
Public Class Mat_Izlezni_Ispratnica_Print_Frm_Stavki_PaCmime
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not change
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Izlezni_Ispratnica_Print_Frm_Stavki_PaCmime))
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Me.RptSQL = New Telerik.Reporting.SqlDataSource
        Me.detail = New Telerik.Reporting.DetailSection
        Me.Panel4 = New Telerik.Reporting.Panel
        Me.TextBox54 = New Telerik.Reporting.TextBox
        Me.TextBox56 = New Telerik.Reporting.TextBox
        Me.TextBox57 = New Telerik.Reporting.TextBox
        Me.TextBox58 = New Telerik.Reporting.TextBox
        Me.TextBox62 = New Telerik.Reporting.TextBox
        Me.Barcode1 = New Telerik.Reporting.Barcode
        Me.TextBox55 = New Telerik.Reporting.TextBox
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
        Me.textBox28 = New Telerik.Reporting.TextBox
        Me.textBox27 = New Telerik.Reporting.TextBox
        Me.textBox26 = New Telerik.Reporting.TextBox
        Me.textBox25 = New Telerik.Reporting.TextBox
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection
        Me.Panel2 = New Telerik.Reporting.Panel
        Me.txt_Prod2Emri = New Telerik.Reporting.TextBox
        Me.Panel3 = New Telerik.Reporting.Panel
        Me.TextBox42 = New Telerik.Reporting.TextBox
        Me.TextBox43 = New Telerik.Reporting.TextBox
        Me.TextBox44 = New Telerik.Reporting.TextBox
        Me.TextBox45 = New Telerik.Reporting.TextBox
        Me.TextBox46 = New Telerik.Reporting.TextBox
        Me.TextBox50 = New Telerik.Reporting.TextBox
        Me.TextBox4 = New Telerik.Reporting.TextBox
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox
        Me.txt_FAdresa = New Telerik.Reporting.TextBox
        Me.txt_email = New Telerik.Reporting.TextBox
        Me.txt_FZiro1 = New Telerik.Reporting.TextBox
        Me.TextBox17 = New Telerik.Reporting.TextBox
        Me.txt_FDeponent1 = New Telerik.Reporting.TextBox
        Me.TextBox19 = New Telerik.Reporting.TextBox
        Me.txt_FEDB = New Telerik.Reporting.TextBox
        Me.TextBox21 = New Telerik.Reporting.TextBox
        Me.Panel1 = New Telerik.Reporting.Panel
        Me.txt_KupEmri = New Telerik.Reporting.TextBox
        Me.txt_KupAdresa = New Telerik.Reporting.TextBox
        Me.txt_KupVendiTel = New Telerik.Reporting.TextBox
        Me.TextBox29 = New Telerik.Reporting.TextBox
        Me.txt_KupKonto = New Telerik.Reporting.TextBox
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.PictureBox1 = New Telerik.Reporting.PictureBox
        Me.TextBox31 = New Telerik.Reporting.TextBox
        Me.txt_FakturaBr = New Telerik.Reporting.TextBox
        Me.txt_DatumOD = New Telerik.Reporting.TextBox
        Me.TextBox34 = New Telerik.Reporting.TextBox
        Me.txt_BrDOK = New Telerik.Reporting.TextBox
        Me.TextBox41 = New Telerik.Reporting.TextBox
        Me.txt_FDepo2 = New Telerik.Reporting.TextBox
        Me.txt_FZiro2 = New Telerik.Reporting.TextBox
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection
        Me.TextBox94 = New Telerik.Reporting.TextBox
        Me.TextBox95 = New Telerik.Reporting.TextBox
        Me.TextBox96 = New Telerik.Reporting.TextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'RptSQL
        '
        Me.RptSQL.ConnectionString = "Jalvelix.My.MySettings.MYSQLCONNSTR"
        Me.RptSQL.Name = "RptSQL"
        Me.RptSQL.SelectCommand = resources.GetString("RptSQL.SelectCommand")
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.40407702326774597)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4})
        Me.detail.Name = "detail"
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox54, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox62, Me.Barcode1, Me.TextBox55})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0), Telerik.Reporting.Drawing.Unit.Mm(-0.2645833194255829))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(179.37115478515625), Telerik.Reporting.Drawing.Unit.Mm(10.528139114379883))
        Me.Panel4.Style.BorderColor.Default = Global.System.Drawing.SystemColors.GrayText
        Me.Panel4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'TextBox54
        '
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7), Telerik.Reporting.Drawing.Unit.Mm(10.262555122375488))
        Me.TextBox54.Style.Font.Bold = False
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "= Fields.Mat_Stavki_Out_Rbr"
        '
        'TextBox56
        '
        Me.TextBox56.CanGrow = False
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(60.000003814697266), Telerik.Reporting.Drawing.Unit.Mm(0.26657772064208984))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(63.999996185302734), Telerik.Reporting.Drawing.Unit.Mm(10.262555122375488))
        Me.TextBox56.Style.Font.Bold = False
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox56.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1)
        Me.TextBox56.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1)
        Me.TextBox56.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1)
        Me.TextBox56.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.TextWrap = True
        Me.TextBox56.Value = "= Fields.Mat_Stavki_Out_Naziv"
        '
        'TextBox57
        '
        Me.TextBox57.CanGrow = False
        Me.TextBox57.Format = "{0:N2}"
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(123.99999237060547), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.000004768371582), Telerik.Reporting.Drawing.Unit.Mm(10.262555122375488))
        Me.TextBox57.Style.Font.Bold = False
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.TextWrap = False
        Me.TextBox57.Value = "= Fields.Mat_Stavki_Out_EdMera"
        '
        'TextBox58
        '
        Me.TextBox58.CanGrow = False
        Me.TextBox58.Format = "{0:N2}"
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(137), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.000001907348633), Telerik.Reporting.Drawing.Unit.Mm(10.262555122375488))
        Me.TextBox58.Style.Font.Bold = False
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.TextWrap = False
        Me.TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina"
        '
        'TextBox62
        '
        Me.TextBox62.CanGrow = False
        Me.TextBox62.Format = "{0:N0}"
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(151.0019989013672), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.997995376586914), Telerik.Reporting.Drawing.Unit.Mm(10.262555122375488))
        Me.TextBox62.Style.Font.Bold = False
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.TextWrap = False
        Me.TextBox62.Value = "= Fields.Mat_Stavki_Out_ProCenaSoDDV"
        '
        'Barcode1
        '
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.004001140594482), Telerik.Reporting.Drawing.Unit.Mm(0.2665777802467346))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.ShowText = False
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.993988037109375), Telerik.Reporting.Drawing.Unit.Mm(8.9979887008667))
        Me.Barcode1.Stretch = True
        Me.Barcode1.Value = "= Fields.Art_ID"
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = False
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(33.00200271606445), Telerik.Reporting.Drawing.Unit.Mm(3.2660715579986572))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.994991302490234), Telerik.Reporting.Drawing.Unit.Mm(4.263559818267822))
        Me.TextBox55.Style.Font.Bold = False
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.TextWrap = False
        Me.TextBox55.Value = "= Fields.Mat_Stavki_Out_Sifra"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.1574804037809372)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.textBox25})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.93729019165039), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.1754150390625), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.170000076293945), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.textBox26.Value = "= PageNumber"
        '
        'textBox25
        '
        Me.textBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.899999618530273), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666))
        Me.textBox25.Name = "textBox25"
        Me.textBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2697997093200684), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866))
        Me.textBox25.Style.Font.Name = "Tahoma"
        Me.textBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.textBox25.Value = "Страна :"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(2.5680387020111084)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.Panel3, Me.txt_EmriFirme, Me.txt_FAdresa, Me.txt_email, Me.txt_FZiro1, Me.TextBox17, Me.txt_FDeponent1, Me.TextBox19, Me.txt_FEDB, Me.TextBox21, Me.Panel1, Me.PictureBox1, Me.TextBox31, Me.txt_FakturaBr, Me.txt_DatumOD, Me.TextBox34, Me.txt_BrDOK, Me.TextBox41, Me.txt_FDepo2, Me.txt_FZiro2, Me.TextBox2, Me.TextBox3})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Prod2Emri})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888), Telerik.Reporting.Drawing.Unit.Mm(52.999996185302734))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(116.9990005493164), Telerik.Reporting.Drawing.Unit.Mm(4.008019924163818))
        Me.Panel2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txt_Prod2Emri
        '
        Me.txt_Prod2Emri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(68.9990005493164), Telerik.Reporting.Drawing.Unit.Mm(0.010020382702350616))
        Me.txt_Prod2Emri.Name = "txt_Prod2Emri"
        Me.txt_Prod2Emri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(47), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.txt_Prod2Emri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_Prod2Emri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_Prod2Emri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Prod2Emri.Value = " "
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox50, Me.TextBox4})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888), Telerik.Reporting.Drawing.Unit.Mm(57.22916793823242))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(179.37115478515625), Telerik.Reporting.Drawing.Unit.Mm(7.999011039733887))
        Me.Panel3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152))
        Me.TextBox42.Style.Font.Bold = True
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "Ред. Бр."
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.0030012130737305), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152))
        Me.TextBox43.Style.Font.Bold = True
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "Шифра" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Баркод"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(59.99900436401367), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(64), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152))
        Me.TextBox44.Style.Font.Bold = True
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "Име на Артикал"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(123.9990005493164), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.000004768371582), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152))
        Me.TextBox45.Style.Font.Bold = True
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "Ед. мера"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(136.99899291992188), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.000001907348633), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152))
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "Количина"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(151.00099182128906), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.997995376586914), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152))
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "Продажна цена"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(33.000999450683594), Telerik.Reporting.Drawing.Unit.Mm(0))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.994991302490234), Telerik.Reporting.Drawing.Unit.Mm(7.999014854431152))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Интерна Шифра"
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0), Telerik.Reporting.Drawing.Unit.Mm(0.0009992122650146484))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119), Telerik.Reporting.Drawing.Unit.Mm(5.996999263763428))
        Me.txt_EmriFirme.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EmriFirme.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Style.Font.Name = "Tahoma"
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12)
        Me.txt_EmriFirme.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_EmriFirme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EmriFirme.Value = "TextBox1"
        '
        'txt_FAdresa
        '
        Me.txt_FAdresa.CanGrow = False
        Me.txt_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0020004152320325375), Telerik.Reporting.Drawing.Unit.Mm(5.999997138977051))
        Me.txt_FAdresa.Name = "txt_FAdresa"
        Me.txt_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469), Telerik.Reporting.Drawing.Unit.Mm(3.000000476837158))
        Me.txt_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FAdresa.TextWrap = False
        Me.txt_FAdresa.Value = " "
        '
        'txt_email
        '
        Me.txt_email.CanGrow = False
        Me.txt_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.002000443171709776), Telerik.Reporting.Drawing.Unit.Mm(9.001996040344238))
        Me.txt_email.Name = "txt_email"
        Me.txt_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469), Telerik.Reporting.Drawing.Unit.Mm(2.9899861812591553))
        Me.txt_email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_email.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_email.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_email.TextWrap = False
        Me.txt_email.Value = " "
        '
        'txt_FZiro1
        '
        Me.txt_FZiro1.CanGrow = False
        Me.txt_FZiro1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(14.001999855041504), Telerik.Reporting.Drawing.Unit.Mm(14.999998092651367))
        Me.txt_FZiro1.Name = "txt_FZiro1"
        Me.txt_FZiro1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
        Me.txt_FZiro1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_FZiro1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2)
        Me.txt_FZiro1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0)
        Me.txt_FZiro1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FZiro1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FZiro1.TextWrap = False
        Me.txt_FZiro1.Value = " "
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0), Telerik.Reporting.Drawing.Unit.Mm(14.999998092651367))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.000000953674316), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "Ж-сметка:"
        '
        'txt_FDeponent1
        '
        Me.txt_FDeponent1.CanGrow = False
        Me.txt_FDeponent1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(14.001999855041504), Telerik.Reporting.Drawing.Unit.Mm(17.989980697631836))
        Me.txt_FDeponent1.Name = "txt_FDeponent1"
        Me.txt_FDeponent1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
        Me.txt_FDeponent1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_FDeponent1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2)
        Me.txt_FDeponent1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0)
        Me.txt_FDeponent1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FDeponent1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FDeponent1.TextWrap = False
        Me.txt_FDeponent1.Value = " "
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0), Telerik.Reporting.Drawing.Unit.Mm(17.989980697631836))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.000000953674316), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Депонент:"
        '
        'txt_FEDB
        '
        Me.txt_FEDB.CanGrow = False
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(14.001999855041504), Telerik.Reporting.Drawing.Unit.Mm(20.979963302612305))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_FEDB.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2)
        Me.txt_FEDB.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0)
        Me.txt_FEDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB.TextWrap = False
        Me.txt_FEDB.Value = " "
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0), Telerik.Reporting.Drawing.Unit.Mm(20.979963302612305))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.000000953674316), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "ЕДБ :"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_KupEmri, Me.txt_KupAdresa, Me.txt_KupVendiTel, Me.TextBox29, Me.txt_KupKonto, Me.TextBox1})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(118), Telerik.Reporting.Drawing.Unit.Mm(26.00200080871582))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(60.000003814697266), Telerik.Reporting.Drawing.Unit.Mm(31))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txt_KupEmri
        '
        Me.txt_KupEmri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999909400939941), Telerik.Reporting.Drawing.Unit.Mm(8.01002025604248))
        Me.txt_KupEmri.Name = "txt_KupEmri"
        Me.txt_KupEmri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(57.00001525878906), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316))
        Me.txt_KupEmri.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_KupEmri.Style.Font.Bold = True
        Me.txt_KupEmri.Style.Font.Name = "Tahoma"
        Me.txt_KupEmri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11)
        Me.txt_KupEmri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupEmri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupEmri.Value = " "
        '
        'txt_KupAdresa
        '
        Me.txt_KupAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999909400939941), Telerik.Reporting.Drawing.Unit.Mm(15.010021209716797))
        Me.txt_KupAdresa.Name = "txt_KupAdresa"
        Me.txt_KupAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(57.00001525878906), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316))
        Me.txt_KupAdresa.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_KupAdresa.Style.Font.Bold = True
        Me.txt_KupAdresa.Style.Font.Name = "Tahoma"
        Me.txt_KupAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11)
        Me.txt_KupAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupAdresa.Value = " "
        '
        'txt_KupVendiTel
        '
        Me.txt_KupVendiTel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999909400939941), Telerik.Reporting.Drawing.Unit.Mm(23.01001739501953))
        Me.txt_KupVendiTel.Name = "txt_KupVendiTel"
        Me.txt_KupVendiTel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(57.00001525878906), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316))
        Me.txt_KupVendiTel.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_KupVendiTel.Style.Font.Bold = True
        Me.txt_KupVendiTel.Style.Font.Name = "Tahoma"
        Me.txt_KupVendiTel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11)
        Me.txt_KupVendiTel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupVendiTel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupVendiTel.Value = " "
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(21.002002716064453), Telerik.Reporting.Drawing.Unit.Mm(2.0100152492523193))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.99197006225586), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "Интерен бр.:"
        '
        'txt_KupKonto
        '
        Me.txt_KupKonto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(39.00000762939453), Telerik.Reporting.Drawing.Unit.Mm(2.0100173950195312))
        Me.txt_KupKonto.Name = "txt_KupKonto"
        Me.txt_KupKonto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.99799156188965), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.txt_KupKonto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_KupKonto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_KupKonto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupKonto.Value = "= Fields.Mat_Stavki_Out_Kupuvac"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836), Telerik.Reporting.Drawing.Unit.Mm(2.0100152492523193))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(19.000019073486328), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Промено во :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(136.00201416015625), Telerik.Reporting.Drawing.Unit.Mm(0.001996405888348818))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.36913299560547), Telerik.Reporting.Drawing.Unit.Mm(25.998001098632812))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0020005423575639725), Telerik.Reporting.Drawing.Unit.Mm(33.89544677734375))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(64.99299621582031), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316))
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.Font.Name = "Tahoma"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "Испратница / Преносница Бр.:"
        '
        'txt_FakturaBr
        '
        Me.txt_FakturaBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.99800109863281), Telerik.Reporting.Drawing.Unit.Mm(33.89544677734375))
        Me.txt_FakturaBr.Name = "txt_FakturaBr"
        Me.txt_FakturaBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(38.99799728393555), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316))
        Me.txt_FakturaBr.Style.Font.Bold = True
        Me.txt_FakturaBr.Style.Font.Name = "Tahoma"
        Me.txt_FakturaBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11)
        Me.txt_FakturaBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FakturaBr.Value = "= Fields.Mat_Stavki_Out_BrDok"
        '
        'txt_DatumOD
        '
        Me.txt_DatumOD.Format = "{0:d}"
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(25), Telerik.Reporting.Drawing.Unit.Mm(45))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumOD.Value = "= Fields.Mat_Stavki_Out_Datum.Date.Date"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(8.999999046325684), Telerik.Reporting.Drawing.Unit.Mm(45))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.998001098632812), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "Датум :"
        '
        'txt_BrDOK
        '
        Me.txt_BrDOK.Format = "{0:N0}"
        Me.txt_BrDOK.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(69), Telerik.Reporting.Drawing.Unit.Mm(45.0100212097168))
        Me.txt_BrDOK.Name = "txt_BrDOK"
        Me.txt_BrDOK.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.txt_BrDOK.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_BrDOK.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_BrDOK.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_BrDOK.Value = "= Fields.Mat_Stavki_Out_BrDok"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(46.00200271606445), Telerik.Reporting.Drawing.Unit.Mm(45.0100212097168))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.99800682067871), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Инт. бр. на док. :"
        '
        'txt_FDepo2
        '
        Me.txt_FDepo2.CanGrow = False
        Me.txt_FDepo2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(59), Telerik.Reporting.Drawing.Unit.Mm(17.987966537475586))
        Me.txt_FDepo2.Name = "txt_FDepo2"
        Me.txt_FDepo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42.999996185302734), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
        Me.txt_FDepo2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_FDepo2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FDepo2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FDepo2.TextWrap = False
        Me.txt_FDepo2.Value = " "
        '
        'txt_FZiro2
        '
        Me.txt_FZiro2.CanGrow = False
        Me.txt_FZiro2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(59), Telerik.Reporting.Drawing.Unit.Mm(14.999998092651367))
        Me.txt_FZiro2.Name = "txt_FZiro2"
        Me.txt_FZiro2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42.999996185302734), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
        Me.txt_FZiro2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txt_FZiro2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FZiro2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FZiro2.TextWrap = False
        Me.txt_FZiro2.Value = " "
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(46.00200271606445), Telerik.Reporting.Drawing.Unit.Mm(48.92152404785156))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.99800682067871), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Издадено од :"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:N0}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(69), Telerik.Reporting.Drawing.Unit.Mm(49.0100212097168))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.Mat_Stavki_Out_ProdMesto"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.38332390785217285)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox94, Me.TextBox95, Me.TextBox96})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox94
        '
        Me.TextBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(3.089087963104248), Telerik.Reporting.Drawing.Unit.Mm(2.7364284992218018))
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475))
        Me.TextBox94.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Value = "Одобрил,"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(69.9990005493164), Telerik.Reporting.Drawing.Unit.Mm(2.7364284992218018))
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475))
        Me.TextBox95.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Value = "Предал,"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(132.9980010986328), Telerik.Reporting.Drawing.Unit.Mm(2.7364284992218018))
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475))
        Me.TextBox96.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox96.Value = "Примил,"
        '
        'Mat_Izlezni_Ispratnica_Print_Frm_Stavki_PaCmime
        '
        Me.DataSource = Me.RptSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageHeaderSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Mat_Izlezni_Fakturi_Print_Frm_Stavki"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15), Telerik.Reporting.Drawing.Unit.Mm(15), Telerik.Reporting.Drawing.Unit.Mm(15), Telerik.Reporting.Drawing.Unit.Mm(15))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = Global.System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule1.Style.Color = Global.System.Drawing.Color.Black
        StyleRule1.Style.Font.Bold = True
        StyleRule1.Style.Font.Italic = False
        StyleRule1.Style.Font.Name = "Tahoma"
        StyleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18)
        StyleRule1.Style.Font.Strikeout = False
        StyleRule1.Style.Font.Underline = False
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        StyleRule2.Style.Color = Global.System.Drawing.Color.Black
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        StyleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9)
        StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.061895847320557)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The connection string is given as a settings name, not a literal, so renaming that setting
    ''' stops this report loading data.
    ''' </summary>
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Prints "Страна : N / M". The four boxes sit at 14.9, 16.17, 16.94 and 17.18 cm, so they read
    ''' label, page number, slash, page count from left to right.
    ''' </summary>
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents textBox25 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Prints once, before the first row. It also holds the column caption row Panel3, so the
    ''' captions appear only on the first page and are not repeated on later pages.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' Boxes whose Value is a single space print blank unless a value is assigned at run time.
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
    ''' <summary>
    ''' A box with a border on all four sides, 60 mm wide at x = 118 mm. It groups the customer
    ''' lines with txt_KupKonto, which is bound to Mat_Stavki_Out_Kupuvac.
    ''' </summary>
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents txt_KupEmri As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupAdresa As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupVendiTel As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupKonto As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Stretch sizing fits any image assigned to this box to 43.4 × 26 mm without keeping its
    ''' aspect ratio.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows the same Mat_Stavki_Out_BrDok field as txt_BrDOK. Header boxes read Fields once per
    ''' report, so all query rows need the same document values.
    ''' </summary>
    Friend WithEvents txt_FakturaBr As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Takes only the date part of Mat_Stavki_Out_Datum, and {0:d} prints it as a short date in the
    ''' rendering culture.
    ''' </summary>
    Friend WithEvents txt_DatumOD As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each caption's x position and width match a box in Panel4. For example, "Количина" starts at
    ''' 137 mm and is 14 mm wide, like TextBox58, so moving a row box means moving its caption too.
    ''' </summary>
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents txt_BrDOK As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    ''' <summary>
    ''' Panel4 spans the detail section exactly: −0.26 mm + 10.53 mm = 10.26 mm, which is the
    ''' section's 0.404 inch. Its dotted bottom border separates the rows.
    ''' </summary>
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Long names wrap, but CanGrow False clips them at 10.26 mm, so they never push the row
    ''' taller.
    ''' </summary>
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' {0:N2} changes only numeric values; a string unit prints unchanged.
    ''' </summary>
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' {0:N0} rounds to a whole number, so 149.6 prints as 150.
    ''' </summary>
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Encodes Art_ID with its text hidden.
    ''' </summary>
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    ''' <summary>
    ''' Prints once, after the last row. The three underlined captions give space for signatures.
    ''' </summary>
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FDepo2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FZiro2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Prod2Emri As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Sections, data source and styles exist only after InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
