Partial Class rpt_Fin_Pren_Stavki
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents textBox8 As Telerik.Reporting.TextBox
    Friend WithEvents textBox9 As Telerik.Reporting.TextBox
    Friend WithEvents textBox10 As Telerik.Reporting.TextBox
    Friend WithEvents textBox11 As Telerik.Reporting.TextBox
    Friend WithEvents textBox13 As Telerik.Reporting.TextBox
    Friend WithEvents textBox19 As Telerik.Reporting.TextBox
    Friend WithEvents textBox12 As Telerik.Reporting.TextBox
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents j_Strana As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents textBox1 As Telerik.Reporting.TextBox
    Friend WithEvents j_NalogBr As Telerik.Reporting.TextBox
    Friend WithEvents textBox3 As Telerik.Reporting.TextBox
    Friend WithEvents j_VrstaNalog As Telerik.Reporting.TextBox
    Friend WithEvents textBox7 As Telerik.Reporting.TextBox
    Friend WithEvents j_brb As Telerik.Reporting.TextBox
    Friend WithEvents j_datum As Telerik.Reporting.TextBox
    Friend WithEvents j_konto As Telerik.Reporting.TextBox
    Friend WithEvents j_Pobaruva As Telerik.Reporting.TextBox
    Friend WithEvents j_Dolzi As Telerik.Reporting.TextBox
    Friend WithEvents j_NazivKOnto As Telerik.Reporting.TextBox
    Friend WithEvents textBox5 As Telerik.Reporting.TextBox
    Friend WithEvents j_opis As Telerik.Reporting.TextBox
    Friend WithEvents j_DatumNalog As Telerik.Reporting.TextBox
    Friend WithEvents panel1 As Telerik.Reporting.Panel
    Friend WithEvents pictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents j_Vkupno As Telerik.Reporting.TextBox
    Friend WithEvents textBox23 As Telerik.Reporting.TextBox
    Friend WithEvents textBox22 As Telerik.Reporting.TextBox
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents textBox29 As Telerik.Reporting.TextBox

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim reportParameter3 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.textBox8 = New Telerik.Reporting.TextBox()
        Me.textBox9 = New Telerik.Reporting.TextBox()
        Me.textBox10 = New Telerik.Reporting.TextBox()
        Me.textBox11 = New Telerik.Reporting.TextBox()
        Me.textBox13 = New Telerik.Reporting.TextBox()
        Me.textBox19 = New Telerik.Reporting.TextBox()
        Me.textBox12 = New Telerik.Reporting.TextBox()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.j_Strana = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.panel1 = New Telerik.Reporting.Panel()
        Me.pictureBox1 = New Telerik.Reporting.PictureBox()
        Me.textBox1 = New Telerik.Reporting.TextBox()
        Me.j_NalogBr = New Telerik.Reporting.TextBox()
        Me.textBox3 = New Telerik.Reporting.TextBox()
        Me.j_VrstaNalog = New Telerik.Reporting.TextBox()
        Me.textBox7 = New Telerik.Reporting.TextBox()
        Me.j_brb = New Telerik.Reporting.TextBox()
        Me.j_datum = New Telerik.Reporting.TextBox()
        Me.j_konto = New Telerik.Reporting.TextBox()
        Me.j_Pobaruva = New Telerik.Reporting.TextBox()
        Me.j_Dolzi = New Telerik.Reporting.TextBox()
        Me.j_NazivKOnto = New Telerik.Reporting.TextBox()
        Me.textBox5 = New Telerik.Reporting.TextBox()
        Me.j_opis = New Telerik.Reporting.TextBox()
        Me.j_DatumNalog = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.j_Vkupno = New Telerik.Reporting.TextBox()
        Me.textBox23 = New Telerik.Reporting.TextBox()
        Me.textBox22 = New Telerik.Reporting.TextBox()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.textBox29 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox8, Me.textBox9, Me.textBox10, Me.textBox11, Me.textBox13, Me.textBox19, Me.textBox12})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'textBox8
        '
        Me.textBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox8.Name = "textBox8"
        Me.textBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50999999046325684R))
        Me.textBox8.Style.Font.Name = "Tahoma"
        Me.textBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.textBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.textBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox8.Value = "=Fin_Stav_PocSaldo_Nr_rend"
        '
        'textBox9
        '
        Me.textBox9.Format = "{0:d}"
        Me.textBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.76729166507720947R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox9.Name = "textBox9"
        Me.textBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5187085866928101R), Telerik.Reporting.Drawing.Unit.Cm(0.50789976119995117R))
        Me.textBox9.Style.Font.Name = "Tahoma"
        Me.textBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.textBox9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.textBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox9.Value = "=Fin_Stav_PocSaldo_Datum_evid"
        '
        'textBox10
        '
        Me.textBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2862007617950439R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox10.Name = "textBox10"
        Me.textBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.50789976119995117R))
        Me.textBox10.Style.Font.Name = "Tahoma"
        Me.textBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.textBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox10.Value = "=Fin_Stav_PocSaldo_KonPlan_Anal_ID"
        '
        'textBox11
        '
        Me.textBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1280002593994141R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox11.Name = "textBox11"
        Me.textBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3175997734069824R), Telerik.Reporting.Drawing.Unit.Cm(0.50789976119995117R))
        Me.textBox11.Style.Font.Name = "Tahoma"
        Me.textBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.textBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox11.TextWrap = False
        Me.textBox11.Value = "=Fin_Stav_PocSaldo_Opis"
        '
        'textBox13
        '
        Me.textBox13.Format = "{0:N2}"
        Me.textBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.520459175109863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox13.Name = "textBox13"
        Me.textBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9394409656524658R), Telerik.Reporting.Drawing.Unit.Cm(0.50789976119995117R))
        Me.textBox13.Style.Font.Name = "Tahoma"
        Me.textBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox13.Value = "=Fin_Stav_PocSaldo_Pobaruva"
        '
        'textBox19
        '
        Me.textBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5564010143280029R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox19.Name = "textBox19"
        Me.textBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5612168312072754R), Telerik.Reporting.Drawing.Unit.Cm(0.5079998970031738R))
        Me.textBox19.Style.Font.Name = "Tahoma"
        Me.textBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox19.TextWrap = False
        Me.textBox19.Value = "=Anal_Emri"
        '
        'textBox12
        '
        Me.textBox12.Format = "{0:N2}"
        Me.textBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.450891494750977R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox12.Name = "textBox12"
        Me.textBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0431087017059326R), Telerik.Reporting.Drawing.Unit.Cm(0.50789976119995117R))
        Me.textBox12.Style.Font.Name = "Tahoma"
        Me.textBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox12.Value = "=Fin_Stav_PocSaldo_Dolzi"
        '
        'RptSQL
        '
        Me.RptSQL.Name = "RptSQL"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2000395506620407R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Strana, Me.textBox26, Me.textBox27, Me.textBox28})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'j_Strana
        '
        Me.j_Strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.494000434875488R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_Strana.Name = "j_Strana"
        Me.j_Strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2697997093200684R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.j_Strana.Style.Font.Name = "Tahoma"
        Me.j_Strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Strana.Value = "Страна :"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.763999938964844R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76179945468902588R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox26.Value = "= PageNumber"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.769416809082031R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76179945468902588R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.531291961669922R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(1.4102983474731445R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.panel1, Me.textBox1, Me.j_brb, Me.j_datum, Me.j_konto, Me.j_Pobaruva, Me.j_Dolzi, Me.j_NazivKOnto, Me.j_opis})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.ReportHeaderSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'panel1
        '
        Me.panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pictureBox1, Me.textBox7, Me.textBox5, Me.textBox3, Me.j_NalogBr, Me.j_VrstaNalog, Me.j_DatumNalog})
        Me.panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0.01577463373541832R))
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.459699630737305R), Telerik.Reporting.Drawing.Unit.Cm(2.7940003871917725R))
        Me.panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.panel1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.9000396728515625R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.2676378488540649R), Telerik.Reporting.Drawing.Unit.Inch(0.79996061325073242R))
        Me.pictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'textBox1
        '
        Me.textBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.26458331942558289R), Telerik.Reporting.Drawing.Unit.Cm(0.25389963388442993R))
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.446000099182129R), Telerik.Reporting.Drawing.Unit.Cm(0.50800013542175293R))
        Me.textBox1.Style.Font.Bold = True
        Me.textBox1.Style.Font.Name = "Tahoma"
        Me.textBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.textBox1.Value = "= Parameters.par_EmriFirme.Value"
        '
        'j_NalogBr
        '
        Me.j_NalogBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.23812499642372131R), Telerik.Reporting.Drawing.Unit.Cm(1.0282230377197266R))
        Me.j_NalogBr.Name = "j_NalogBr"
        Me.j_NalogBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8352165222167969R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.j_NalogBr.Style.Font.Name = "Tahoma"
        Me.j_NalogBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_NalogBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_NalogBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_NalogBr.Value = "Налог за книжење бр:"
        '
        'textBox3
        '
        Me.textBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0735421180725098R), Telerik.Reporting.Drawing.Unit.Cm(1.0618127584457397R))
        Me.textBox3.Name = "textBox3"
        Me.textBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5839986801147461R), Telerik.Reporting.Drawing.Unit.Cm(0.5079998970031738R))
        Me.textBox3.Style.Font.Bold = True
        Me.textBox3.Value = "=Fin_Stav_PocSaldo_Br_nalog"
        '
        'j_VrstaNalog
        '
        Me.j_VrstaNalog.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.23812499642372131R), Telerik.Reporting.Drawing.Unit.Cm(1.5700130462646484R))
        Me.j_VrstaNalog.Name = "j_VrstaNalog"
        Me.j_VrstaNalog.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8352165222167969R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.j_VrstaNalog.Style.Font.Name = "Tahoma"
        Me.j_VrstaNalog.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_VrstaNalog.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_VrstaNalog.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_VrstaNalog.Value = "Врста на налог :"
        '
        'textBox7
        '
        Me.textBox7.Format = "{0:d}"
        Me.textBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0735421180725098R), Telerik.Reporting.Drawing.Unit.Cm(2.0444231033325195R))
        Me.textBox7.Name = "textBox7"
        Me.textBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2659251689910889R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.textBox7.Value = "=Fin_Stav_PocSaldo_Datum_nal"
        '
        'j_brb
        '
        Me.j_brb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(2.7938995361328125R))
        Me.j_brb.Name = "j_brb"
        Me.j_brb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76200008392333984R), Telerik.Reporting.Drawing.Unit.Cm(0.76179981231689453R))
        Me.j_brb.Style.Font.Bold = True
        Me.j_brb.Style.Font.Name = "Tahoma"
        Me.j_brb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_brb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_brb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_brb.Value = "Ред бр."
        '
        'j_datum
        '
        Me.j_datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.76729166507720947R), Telerik.Reporting.Drawing.Unit.Cm(2.7938995361328125R))
        Me.j_datum.Name = "j_datum"
        Me.j_datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5187084674835205R), Telerik.Reporting.Drawing.Unit.Cm(0.76179981231689453R))
        Me.j_datum.Style.Font.Bold = True
        Me.j_datum.Style.Font.Name = "Tahoma"
        Me.j_datum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_datum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_datum.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_datum.Value = "Датум"
        '
        'j_konto
        '
        Me.j_konto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2862005233764648R), Telerik.Reporting.Drawing.Unit.Cm(2.8203577995300293R))
        Me.j_konto.Name = "j_konto"
        Me.j_konto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2700002193450928R), Telerik.Reporting.Drawing.Unit.Cm(0.76179981231689453R))
        Me.j_konto.Style.Font.Bold = True
        Me.j_konto.Style.Font.Name = "Tahoma"
        Me.j_konto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_konto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_konto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_konto.Value = "Конто"
        '
        'j_Pobaruva
        '
        Me.j_Pobaruva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.520459175109863R), Telerik.Reporting.Drawing.Unit.Cm(2.8203577995300293R))
        Me.j_Pobaruva.Name = "j_Pobaruva"
        Me.j_Pobaruva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9394407272338867R), Telerik.Reporting.Drawing.Unit.Cm(0.76179981231689453R))
        Me.j_Pobaruva.Style.Font.Bold = True
        Me.j_Pobaruva.Style.Font.Name = "Tahoma"
        Me.j_Pobaruva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Pobaruva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Pobaruva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Pobaruva.Value = "Побарува"
        '
        'j_Dolzi
        '
        Me.j_Dolzi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.446000099182129R), Telerik.Reporting.Drawing.Unit.Cm(2.7938995361328125R))
        Me.j_Dolzi.Name = "j_Dolzi"
        Me.j_Dolzi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0480000972747803R), Telerik.Reporting.Drawing.Unit.Cm(0.76179981231689453R))
        Me.j_Dolzi.Style.Font.Bold = True
        Me.j_Dolzi.Style.Font.Name = "Tahoma"
        Me.j_Dolzi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Dolzi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Dolzi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Dolzi.Value = "Должи"
        '
        'j_NazivKOnto
        '
        Me.j_NazivKOnto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.556401014328003R), Telerik.Reporting.Drawing.Unit.Cm(2.7938995361328125R))
        Me.j_NazivKOnto.Name = "j_NazivKOnto"
        Me.j_NazivKOnto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5610156059265137R), Telerik.Reporting.Drawing.Unit.Cm(0.76179981231689453R))
        Me.j_NazivKOnto.Style.Font.Bold = True
        Me.j_NazivKOnto.Style.Font.Name = "Tahoma"
        Me.j_NazivKOnto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_NazivKOnto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_NazivKOnto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_NazivKOnto.Value = "Назив на конто"
        '
        'textBox5
        '
        Me.textBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.0735421180725098R), Telerik.Reporting.Drawing.Unit.Cm(1.5700126886367798R))
        Me.textBox5.Name = "textBox5"
        Me.textBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6999988555908203R), Telerik.Reporting.Drawing.Unit.Cm(0.47421017289161682R))
        Me.textBox5.Value = "=Fin_Stav_PocSaldo_tip_nal_emri"
        '
        'j_opis
        '
        Me.j_opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1280002593994141R), Telerik.Reporting.Drawing.Unit.Cm(2.7938995361328125R))
        Me.j_opis.Name = "j_opis"
        Me.j_opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3175997734069824R), Telerik.Reporting.Drawing.Unit.Cm(0.76179981231689453R))
        Me.j_opis.Style.Font.Bold = True
        Me.j_opis.Style.Font.Name = "Tahoma"
        Me.j_opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_opis.Value = "Опис"
        '
        'j_DatumNalog
        '
        Me.j_DatumNalog.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.23812499642372131R), Telerik.Reporting.Drawing.Unit.Cm(2.0782139301300049R))
        Me.j_DatumNalog.Name = "j_DatumNalog"
        Me.j_DatumNalog.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8352165222167969R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.j_DatumNalog.Style.Font.Name = "Tahoma"
        Me.j_DatumNalog.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_DatumNalog.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_DatumNalog.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_DatumNalog.Value = "Датум на налог :"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2896622121334076R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Vkupno, Me.textBox23, Me.textBox22})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'j_Vkupno
        '
        Me.j_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1280012130737305R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.j_Vkupno.Name = "j_Vkupno"
        Me.j_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3175988197326660R), Telerik.Reporting.Drawing.Unit.Cm(0.50779926776885986R))
        Me.j_Vkupno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Vkupno.Style.Font.Bold = True
        Me.j_Vkupno.Style.Font.Name = "Tahoma"
        Me.j_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Vkupno.Value = "Вкупно :"
        '
        'textBox23
        '
        Me.textBox23.Format = "{0:N2}"
        Me.textBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.446001052856445R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox23.Name = "textBox23"
        Me.textBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0480000972747803R), Telerik.Reporting.Drawing.Unit.Cm(0.50799971818923950R))
        Me.textBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.textBox23.Style.Font.Bold = True
        Me.textBox23.Style.Font.Name = "Tahoma"
        Me.textBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.textBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox23.Value = "= Sum(Fields.Fin_Stav_PocSaldo_Dolzi)"
        '
        'textBox22
        '
        Me.textBox22.Format = "{0:N2}"
        Me.textBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.520459175109863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox22.Name = "textBox22"
        Me.textBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9655988216400146R), Telerik.Reporting.Drawing.Unit.Cm(0.50779926776885986R))
        Me.textBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.textBox22.Style.Font.Bold = True
        Me.textBox22.Style.Font.Name = "Tahoma"
        Me.textBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.textBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox22.Value = "= Sum(Fields.Fin_Stav_PocSaldo_Pobaruva)"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.5R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox29})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'textBox29
        '
        Me.textBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.26458331942558289R), Telerik.Reporting.Drawing.Unit.Cm(0.7618995308876038R))
        Me.textBox29.Name = "textBox29"
        Me.textBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5880002975463867R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.textBox29.Style.Color = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.textBox29.Style.Font.Bold = True
        Me.textBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.textBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox29.Value = "JALVELIX Software"
        '
        'rpt_Fin_Pren_Stavki
        '
        Me.DataSource = Me.RptSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageHeaderSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1, Me.PageFooterSection1})
        Me.Name = "rpt_Fin_Pren_Stavki"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.5R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        reportParameter3.Name = "par_EmriFirme"
        Me.ReportParameters.Add(reportParameter3)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule4})
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Cm
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.295754909515381R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
