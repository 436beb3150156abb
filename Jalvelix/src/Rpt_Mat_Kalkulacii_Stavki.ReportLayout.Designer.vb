Partial Public Class Rpt_Mat_Kalkulacii_Stavki
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.t_nabcena = New Telerik.Reporting.TextBox()
        Me.t_nabiznos = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox25 = New Telerik.Reporting.TextBox()
        Me.t_J_obrazecPLT = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.t_nabcenasoddv = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.pan_0 = New Telerik.Reporting.Panel()
        Me.t_marza0 = New Telerik.Reporting.TextBox()
        Me.t_prodDDV_0 = New Telerik.Reporting.TextBox()
        Me.t_prod_0 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.t_nab_Iznos_0 = New Telerik.Reporting.TextBox()
        Me.t_nab_DDV0 = New Telerik.Reporting.TextBox()
        Me.pan5 = New Telerik.Reporting.Panel()
        Me.t_marza5 = New Telerik.Reporting.TextBox()
        Me.t_prodDDV_5 = New Telerik.Reporting.TextBox()
        Me.t_prod_5 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.t_nab_Iznos_5 = New Telerik.Reporting.TextBox()
        Me.t_nab_DDV5 = New Telerik.Reporting.TextBox()
        Me.pan10 = New Telerik.Reporting.Panel()
        Me.t_marza10 = New Telerik.Reporting.TextBox()
        Me.t_prodDDV_10 = New Telerik.Reporting.TextBox()
        Me.t_prod_10 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.t_nab_Iznos_10 = New Telerik.Reporting.TextBox()
        Me.t_nab_DDV10 = New Telerik.Reporting.TextBox()
        Me.pan18 = New Telerik.Reporting.Panel()
        Me.t_marza18 = New Telerik.Reporting.TextBox()
        Me.t_prodDDV_18 = New Telerik.Reporting.TextBox()
        Me.t_prod_18 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.t_nab_Iznos_18 = New Telerik.Reporting.TextBox()
        Me.t_nab_DDV18 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.pictureBox1 = New Telerik.Reporting.PictureBox()
        Me.t_Emri = New Telerik.Reporting.TextBox()
        Me.t_mesto = New Telerik.Reporting.TextBox()
        Me.textBox3 = New Telerik.Reporting.TextBox()
        Me.t_ziro = New Telerik.Reporting.TextBox()
        Me.textBox5 = New Telerik.Reporting.TextBox()
        Me.t_edb = New Telerik.Reporting.TextBox()
        Me.textBox7 = New Telerik.Reporting.TextBox()
        Me.text_Titulli = New Telerik.Reporting.TextBox()
        Me.text_numri = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.txt_ProdMesto = New Telerik.Reporting.TextBox()
        Me.txt_ProdMestoEmri = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.1900463104248047R)
        Me.labelsGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.TextBox49, Me.TextBox51, Me.TextBox52, Me.TextBox72})
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.labelsGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.labelsGroupFooterSection.Style.Visible = True
        '
        'TextBox48
        '
        Me.TextBox48.Format = "{0:N2}"
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.454151153564453R), Telerik.Reporting.Drawing.Unit.Inch(7.904900121502578E-05R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9877578020095825R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.TextWrap = False
        Me.TextBox48.Value = "=SUM(Fields.Mat_ST_IN_PDDVIznosIzlez)"
        '
        'TextBox49
        '
        Me.TextBox49.Format = "{0:N2}"
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.464567184448242R), Telerik.Reporting.Drawing.Unit.Inch(7.904900121502578E-05R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9877573847770691R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.TextWrap = False
        Me.TextBox49.Value = "=SUM(Fields.Mat_ST_IN_PIznosSoDDV)"
        '
        'TextBox51
        '
        Me.TextBox51.Format = "{0:N2}"
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.027067184448242R), Telerik.Reporting.Drawing.Unit.Inch(7.904900121502578E-05R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841732382774353R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.TextWrap = False
        Me.TextBox51.Value = "=SUM(Fields.Mat_ST_IN_KIznosDDVVlez)"
        '
        'TextBox52
        '
        Me.TextBox52.Format = "{0:N2}"
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.037484169006348R), Telerik.Reporting.Drawing.Unit.Inch(7.904900121502578E-05R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841732382774353R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.TextWrap = False
        Me.TextBox52.Value = "=SUM(IIf(Fields.Mat_ST_IN_Kol < 0,(Fields.Mat_ST_IN_KEdinCenBezDDV * Fields.Mat_" & _
            "ST_IN_Kol) * -1, (Fields.Mat_ST_IN_KEdinCenBezDDV * Fields.Mat_ST_IN_Kol)))"
        '
        'TextBox72
        '
        Me.TextBox72.Format = "{0:N2}"
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.0740649700164795R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841732382774353R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.TextWrap = False
        Me.TextBox72.Value = "Вкупно :"
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2649470865726471R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox15, Me.TextBox32, Me.TextBox33, Me.TextBox35, Me.TextBox34, Me.t_nabcena, Me.t_nabiznos, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox38})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.labelsGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.labelsGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.04343922808766365R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.2715214192867279R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "Р.Бр."
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.31503939628601074R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5904723405838013R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "Шифра"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.9055907726287842R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.086456775665283R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "Артикли"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.992126226425171R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3933863341808319R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "Един. Мера"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.3855912685394287R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6693689227104187R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "Количина"
        '
        't_nabcena
        '
        Me.t_nabcena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.055038928985596R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.t_nabcena.Name = "t_nabcena"
        Me.t_nabcena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.t_nabcena.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_nabcena.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_nabcena.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nabcena.Value = "Набавна цена без ДДВ"
        '
        't_nabiznos
        '
        Me.t_nabiznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.039291858673096R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.t_nabiznos.Name = "t_nabiznos"
        Me.t_nabiznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.t_nabiznos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_nabiznos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_nabiznos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nabiznos.Value = "Набавен износ без ДДВ"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.007874011993408R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.46877941489219666R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "Тарифа на ДДВ"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.480316638946533R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "Продажна цена со ДДВ"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.464567184448242R), Telerik.Reporting.Drawing.Unit.Inch(0.000118255615234375R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Продажен износ со ДДВ"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.448819160461426R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "Продажен ДДВ"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.027284145355225R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "Набавен ДДВ"
        '
        'RptSQL
        '
        Me.RptSQL.Name = "RptSQL"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2000395655632019R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.textBox25, Me.t_J_obrazecPLT})
        Me.pageHeader.Name = "pageHeader"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.437292098999023R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.675416946411133R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.670000076293945R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Value = "= PageNumber"
        '
        'textBox25
        '
        Me.textBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox25.Name = "textBox25"
        Me.textBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2697997093200684R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox25.Style.Font.Name = "Tahoma"
        Me.textBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox25.Value = "Страна :"
        '
        't_J_obrazecPLT
        '
        Me.t_J_obrazecPLT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R))
        Me.t_J_obrazecPLT.Name = "t_J_obrazecPLT"
        Me.t_J_obrazecPLT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.812608242034912R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.t_J_obrazecPLT.Style.Font.Name = "Tahoma"
        Me.t_J_obrazecPLT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_obrazecPLT.Value = "Образец ""ПЛТ„"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Inch(1.1422061920166016R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox53, Me.t_nabcenasoddv, Me.TextBox37, Me.TextBox75, Me.TextBox57, Me.TextBox55, Me.TextBox54, Me.TextBox58, Me.TextBox59, Me.TextBox36, Me.pan_0, Me.pan5, Me.pan10, Me.pan18})
        Me.reportFooter.Name = "reportFooter"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.39362192153930664R), Telerik.Reporting.Drawing.Unit.Inch(0.05553298816084862R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0.29879826307296753R))
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "Вкупна набавна вредност со ДДВ"
        '
        't_nabcenasoddv
        '
        Me.t_nabcenasoddv.Format = "{0:N2}"
        Me.t_nabcenasoddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.39362192153930664R), Telerik.Reporting.Drawing.Unit.Inch(0.3544100522994995R))
        Me.t_nabcenasoddv.Name = "t_nabcenasoddv"
        Me.t_nabcenasoddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0.29879826307296753R))
        Me.t_nabcenasoddv.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.t_nabcenasoddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_nabcenasoddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_nabcenasoddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nabcenasoddv.Value = ""
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.7322834730148315R), Telerik.Reporting.Drawing.Unit.Inch(0.05553298816084862R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0.29879826307296753R))
        Me.TextBox37.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "Вкупна продажна вредност со ДДВ"
        '
        'TextBox75
        '
        Me.TextBox75.Format = "{0:N2}"
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.7322834730148315R), Telerik.Reporting.Drawing.Unit.Inch(0.3544100522994995R))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0.29879826307296753R))
        Me.TextBox75.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.Value = "= SUM(Fields.Mat_ST_IN_PIznosSoDDV)"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.47956657409668R), Telerik.Reporting.Drawing.Unit.Inch(0.0962667465209961R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4638727605342865R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "Тарифа на ДДВ"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.890871047973633R), Telerik.Reporting.Drawing.Unit.Inch(0.0939931869506836R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox55.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "Продажен износ со ДДВ"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.875123023986816R), Telerik.Reporting.Drawing.Unit.Inch(0.09403260797262192R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0851143598556519R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "Продажен ДДВ"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.927770137786865R), Telerik.Reporting.Drawing.Unit.Inch(0.0962667465209961R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "Набавен ДДВ"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.943517684936523R), Telerik.Reporting.Drawing.Unit.Inch(0.09626642614603043R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "Набавен износ без ДДВ"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.912021636962891R), Telerik.Reporting.Drawing.Unit.Inch(0.0962667465209961R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "Маржа"
        '
        'pan_0
        '
        Me.pan_0.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_marza0, Me.t_prodDDV_0, Me.t_prod_0, Me.TextBox6, Me.t_nab_Iznos_0, Me.t_nab_DDV0})
        Me.pan_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.9002017974853516R))
        Me.pan_0.Name = "pan_0"
        Me.pan_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.099003791809082R), Telerik.Reporting.Drawing.Unit.Cm(0.500100314617157R))
        Me.pan_0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        't_marza0
        '
        Me.t_marza0.Format = "{0:N2}"
        Me.t_marza0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.519606590270996R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_marza0.Name = "t_marza0"
        Me.t_marza0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9671391248703003R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.t_marza0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_marza0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_marza0.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_marza0.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_marza0.Value = ""
        '
        't_prodDDV_0
        '
        Me.t_prodDDV_0.Format = "{0:N2}"
        Me.t_prodDDV_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.46567440032959R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_prodDDV_0.Name = "t_prodDDV_0"
        Me.t_prodDDV_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0851143598556519R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.t_prodDDV_0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_prodDDV_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_prodDDV_0.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_prodDDV_0.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_prodDDV_0.Value = ""
        '
        't_prod_0
        '
        Me.t_prod_0.Format = "{0:N2}"
        Me.t_prod_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.4868245124816895R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.t_prod_0.Name = "t_prod_0"
        Me.t_prod_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9787707328796387R), Telerik.Reporting.Drawing.Unit.Inch(0.19681106507778168R))
        Me.t_prod_0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_prod_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_prod_0.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_prod_0.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_prod_0.Value = ""
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.07881927490234375R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4638727605342865R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "0 %"
        '
        't_nab_Iznos_0
        '
        Me.t_nab_Iznos_0.Format = "{0:N2}"
        Me.t_nab_Iznos_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5427706837654114R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_nab_Iznos_0.Name = "t_nab_Iznos_0"
        Me.t_nab_Iznos_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504786491394R))
        Me.t_nab_Iznos_0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_nab_Iznos_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_nab_Iznos_0.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_nab_Iznos_0.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nab_Iznos_0.Value = ""
        '
        't_nab_DDV0
        '
        Me.t_nab_DDV0.Format = "{0:N2}"
        Me.t_nab_DDV0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.527022361755371R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_nab_DDV0.Name = "t_nab_DDV0"
        Me.t_nab_DDV0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.19688989222049713R))
        Me.t_nab_DDV0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_nab_DDV0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_nab_DDV0.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_nab_DDV0.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nab_DDV0.Value = ""
        '
        'pan5
        '
        Me.pan5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_marza5, Me.t_prodDDV_5, Me.t_prod_5, Me.TextBox62, Me.t_nab_Iznos_5, Me.t_nab_DDV5})
        Me.pan5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(1.400502324104309R))
        Me.pan5.Name = "pan5"
        Me.pan5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.099003791809082R), Telerik.Reporting.Drawing.Unit.Cm(0.500100314617157R))
        Me.pan5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        't_marza5
        '
        Me.t_marza5.Format = "{0:N2}"
        Me.t_marza5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.519606590270996R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_marza5.Name = "t_marza5"
        Me.t_marza5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9671391248703003R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.t_marza5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_marza5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_marza5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_marza5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_marza5.Value = ""
        '
        't_prodDDV_5
        '
        Me.t_prodDDV_5.Format = "{0:N2}"
        Me.t_prodDDV_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.472485542297363R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_prodDDV_5.Name = "t_prodDDV_5"
        Me.t_prodDDV_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0782643556594849R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.t_prodDDV_5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_prodDDV_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_prodDDV_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_prodDDV_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_prodDDV_5.Value = ""
        '
        't_prod_5
        '
        Me.t_prod_5.Format = "{0:N2}"
        Me.t_prod_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.5038583278656006R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.t_prod_5.Name = "t_prod_5"
        Me.t_prod_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9685486555099487R), Telerik.Reporting.Drawing.Unit.Inch(0.19681106507778168R))
        Me.t_prod_5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_prod_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_prod_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_prod_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_prod_5.Value = ""
        '
        'TextBox62
        '
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.07881927490234375R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4638727605342865R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "5 %"
        '
        't_nab_Iznos_5
        '
        Me.t_nab_Iznos_5.Format = "{0:N2}"
        Me.t_nab_Iznos_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5427706837654114R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_nab_Iznos_5.Name = "t_nab_Iznos_5"
        Me.t_nab_Iznos_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504786491394R))
        Me.t_nab_Iznos_5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_nab_Iznos_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_nab_Iznos_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_nab_Iznos_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nab_Iznos_5.Value = ""
        '
        't_nab_DDV5
        '
        Me.t_nab_DDV5.Format = "{0:N2}"
        Me.t_nab_DDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.527022361755371R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_nab_DDV5.Name = "t_nab_DDV5"
        Me.t_nab_DDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.19688989222049713R))
        Me.t_nab_DDV5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_nab_DDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_nab_DDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_nab_DDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nab_DDV5.Value = ""
        '
        'pan10
        '
        Me.pan10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_marza10, Me.t_prodDDV_10, Me.t_prod_10, Me.TextBox70, Me.t_nab_Iznos_10, Me.t_nab_DDV10})
        Me.pan10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(1.9008028507232666R))
        Me.pan10.Name = "pan10"
        Me.pan10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.098904609680176R), Telerik.Reporting.Drawing.Unit.Cm(0.500100314617157R))
        Me.pan10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        't_marza10
        '
        Me.t_marza10.Format = "{0:N2}"
        Me.t_marza10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.519606590270996R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_marza10.Name = "t_marza10"
        Me.t_marza10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9671391248703003R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.t_marza10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_marza10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_marza10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_marza10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_marza10.Value = ""
        '
        't_prodDDV_10
        '
        Me.t_prodDDV_10.Format = "{0:N2}"
        Me.t_prodDDV_10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.472485542297363R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_prodDDV_10.Name = "t_prodDDV_10"
        Me.t_prodDDV_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0782643556594849R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.t_prodDDV_10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_prodDDV_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_prodDDV_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_prodDDV_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_prodDDV_10.Value = ""
        '
        't_prod_10
        '
        Me.t_prod_10.Format = "{0:N2}"
        Me.t_prod_10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.5038583278656006R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.t_prod_10.Name = "t_prod_10"
        Me.t_prod_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9685486555099487R), Telerik.Reporting.Drawing.Unit.Inch(0.19681106507778168R))
        Me.t_prod_10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_prod_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_prod_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_prod_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_prod_10.Value = ""
        '
        'TextBox70
        '
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.07881927490234375R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4638727605342865R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "10 %"
        '
        't_nab_Iznos_10
        '
        Me.t_nab_Iznos_10.Format = "{0:N2}"
        Me.t_nab_Iznos_10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5427706837654114R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_nab_Iznos_10.Name = "t_nab_Iznos_10"
        Me.t_nab_Iznos_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504786491394R))
        Me.t_nab_Iznos_10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_nab_Iznos_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_nab_Iznos_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_nab_Iznos_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nab_Iznos_10.Value = ""
        '
        't_nab_DDV10
        '
        Me.t_nab_DDV10.Format = "{0:N2}"
        Me.t_nab_DDV10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.527022361755371R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_nab_DDV10.Name = "t_nab_DDV10"
        Me.t_nab_DDV10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.19688989222049713R))
        Me.t_nab_DDV10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_nab_DDV10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_nab_DDV10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_nab_DDV10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nab_DDV10.Value = ""
        '
        'pan18
        '
        Me.pan18.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_marza18, Me.t_prodDDV_18, Me.t_prod_18, Me.TextBox78, Me.t_nab_Iznos_18, Me.t_nab_DDV18})
        Me.pan18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(2.4011032581329346R))
        Me.pan18.Name = "pan18"
        Me.pan18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.098904609680176R), Telerik.Reporting.Drawing.Unit.Cm(0.500100314617157R))
        Me.pan18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        't_marza18
        '
        Me.t_marza18.Format = "{0:N2}"
        Me.t_marza18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.519606590270996R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_marza18.Name = "t_marza18"
        Me.t_marza18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9671391248703003R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.t_marza18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_marza18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_marza18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_marza18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_marza18.Value = ""
        '
        't_prodDDV_18
        '
        Me.t_prodDDV_18.Format = "{0:N2}"
        Me.t_prodDDV_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.488110065460205R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_prodDDV_18.Name = "t_prodDDV_18"
        Me.t_prodDDV_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0626400709152222R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.t_prodDDV_18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_prodDDV_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_prodDDV_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_prodDDV_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_prodDDV_18.Value = ""
        '
        't_prod_18
        '
        Me.t_prod_18.Format = "{0:N2}"
        Me.t_prod_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.4868245124816895R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.t_prod_18.Name = "t_prod_18"
        Me.t_prod_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9855825304985046R), Telerik.Reporting.Drawing.Unit.Inch(0.19681106507778168R))
        Me.t_prod_18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_prod_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_prod_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_prod_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_prod_18.Value = ""
        '
        'TextBox78
        '
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.07881927490234375R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4638727605342865R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.TextBox78.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "18 %"
        '
        't_nab_Iznos_18
        '
        Me.t_nab_Iznos_18.Format = "{0:N2}"
        Me.t_nab_Iznos_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5427706837654114R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_nab_Iznos_18.Name = "t_nab_Iznos_18"
        Me.t_nab_Iznos_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504786491394R))
        Me.t_nab_Iznos_18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_nab_Iznos_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_nab_Iznos_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_nab_Iznos_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nab_Iznos_18.Value = ""
        '
        't_nab_DDV18
        '
        Me.t_nab_DDV18.Format = "{0:N2}"
        Me.t_nab_DDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.527022361755371R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_nab_DDV18.Name = "t_nab_DDV18"
        Me.t_nab_DDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.19688989222049713R))
        Me.t_nab_DDV18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_nab_DDV18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_nab_DDV18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_nab_DDV18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nab_DDV18.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox24, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox23, Me.TextBox43})
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.31503942608833313R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5904724597930908R), Telerik.Reporting.Drawing.Unit.Inch(0.1748880296945572R))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.TextWrap = False
        Me.TextBox16.Value = "=Fields.Mat_ST_IN_Sifra"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.04343922808766365R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.2715214192867279R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.TextWrap = False
        Me.TextBox17.Value = "=Fields.Mat_ST_IN_Rbr"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.992126226425171R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.39338621497154236R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.TextWrap = False
        Me.TextBox18.Value = "=Fields.Mat_ST_IN_EdMera"
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:N2}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.3855907917022705R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6693691611289978R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.TextWrap = False
        Me.TextBox19.Value = "=Fields.Mat_ST_IN_Kol"
        '
        'TextBox20
        '
        Me.TextBox20.Format = "{0:N2}"
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.055038928985596R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841732382774353R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.TextWrap = False
        Me.TextBox20.Value = "=Fields.Mat_ST_IN_KEdinCenBezDDV"
        '
        'TextBox21
        '
        Me.TextBox21.Format = "{0:N2}"
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.039290904998779R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841732382774353R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.TextWrap = False
        Me.TextBox21.Value = "= IIf(Fields.Mat_ST_IN_Kol < 0,(Fields.Mat_ST_IN_KEdinCenBezDDV * Fields.Mat_ST_I" & _
            "N_Kol) * -1, (Fields.Mat_ST_IN_KEdinCenBezDDV * Fields.Mat_ST_IN_Kol))"
        '
        'TextBox22
        '
        Me.TextBox22.Format = "{0:N2}"
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.027284145355225R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841732382774353R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.TextWrap = False
        Me.TextBox22.Value = "=Fields.Mat_ST_IN_KIznosDDVVlez"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N2}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.47673225402832R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.98775714635849R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.TextWrap = False
        Me.TextBox24.Value = "=Fields.Mat_ST_IN_PCenaSoDDV"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:N2}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.464567184448242R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9877573847770691R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.TextWrap = False
        Me.TextBox29.Value = "=Fields.Mat_ST_IN_PIznosSoDDV"
        '
        'TextBox30
        '
        Me.TextBox30.Format = "{0:N2}"
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.45240306854248R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9877578020095825R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.TextWrap = False
        Me.TextBox30.Value = "=Fields.Mat_ST_IN_PDDVIznosIzlez"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.9055907130241394R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.086456537246704R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.TextWrap = False
        Me.TextBox31.Value = "=Fields.Art_Emri"
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:N0}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.007874488830566R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.314959853887558R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.TextWrap = False
        Me.TextBox23.Value = "=Fields.Mat_ST_IN_DDVStapka"
        '
        'TextBox43
        '
        Me.TextBox43.Format = "{0:N0}"
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.322913646697998R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.15373994410037994R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.TextWrap = False
        Me.TextBox43.Value = "%"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(1.4141730070114136R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pictureBox1, Me.t_Emri, Me.t_mesto, Me.textBox3, Me.t_ziro, Me.textBox5, Me.t_edb, Me.textBox7, Me.text_Titulli, Me.text_numri, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox8, Me.TextBox9, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox50, Me.txt_ProdMesto, Me.txt_ProdMestoEmri, Me.TextBox1, Me.TextBox2})
        Me.reportHeader.Name = "reportHeader"
        Me.reportHeader.Style.BackgroundColor = System.Drawing.Color.Empty
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.03125R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.3857479095458984R), Telerik.Reporting.Drawing.Unit.Inch(0.9916669726371765R))
        Me.pictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        't_Emri
        '
        Me.t_Emri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.11033564060926437R), Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R))
        Me.t_Emri.Name = "t_Emri"
        Me.t_Emri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.446000099182129R), Telerik.Reporting.Drawing.Unit.Cm(0.5080001354217529R))
        Me.t_Emri.Style.Font.Bold = True
        Me.t_Emri.Style.Font.Name = "Tahoma"
        Me.t_Emri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.t_Emri.Value = "= Parameters.par_EmriFirme.Value"
        '
        't_mesto
        '
        Me.t_mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6238772869110107R), Telerik.Reporting.Drawing.Unit.Cm(0.5029081702232361R))
        Me.t_mesto.Name = "t_mesto"
        Me.t_mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.t_mesto.Style.Font.Name = "Tahoma"
        Me.t_mesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_mesto.Value = "= Parameters.Par_Vendi.Value"
        '
        'textBox3
        '
        Me.textBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21616896986961365R), Telerik.Reporting.Drawing.Unit.Cm(0.5029081702232361R))
        Me.textBox3.Name = "textBox3"
        Me.textBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox3.Style.Font.Name = "Tahoma"
        Me.textBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox3.Value = "Место :"
        '
        't_ziro
        '
        Me.t_ziro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6238772869110107R), Telerik.Reporting.Drawing.Unit.Cm(1.0056164264678955R))
        Me.t_ziro.Name = "t_ziro"
        Me.t_ziro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.t_ziro.Style.Font.Name = "Tahoma"
        Me.t_ziro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_ziro.Value = "= Parameters.Par_Ziro1.Value"
        '
        'textBox5
        '
        Me.textBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21616896986961365R), Telerik.Reporting.Drawing.Unit.Cm(1.0056164264678955R))
        Me.textBox5.Name = "textBox5"
        Me.textBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox5.Style.Font.Name = "Tahoma"
        Me.textBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox5.Value = "Жиро С-ка :"
        '
        't_edb
        '
        Me.t_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6238772869110107R), Telerik.Reporting.Drawing.Unit.Cm(1.5083247423171997R))
        Me.t_edb.Name = "t_edb"
        Me.t_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.t_edb.Style.Font.Name = "Tahoma"
        Me.t_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_edb.Value = "= Parameters.Par_EDB.Value"
        '
        'textBox7
        '
        Me.textBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21616896986961365R), Telerik.Reporting.Drawing.Unit.Cm(1.5083247423171997R))
        Me.textBox7.Name = "textBox7"
        Me.textBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox7.Style.Font.Name = "Tahoma"
        Me.textBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox7.Value = "ЕДБ :"
        '
        'text_Titulli
        '
        Me.text_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5084001421928406R))
        Me.text_Titulli.Name = "text_Titulli"
        Me.text_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
        Me.text_Titulli.Style.Font.Bold = True
        Me.text_Titulli.Style.Font.Name = "Tahoma"
        Me.text_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.text_Titulli.Value = "Приемен Лист во Трговија на Мало"
        '
        'text_numri
        '
        Me.text_numri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.2919995784759521R))
        Me.text_numri.Name = "text_numri"
        Me.text_numri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.794664144515991R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.text_numri.Style.Font.Name = "Tahoma"
        Me.text_numri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.text_numri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.text_numri.Value = "Број ПЛТ :"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(2.0165257453918457R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000524520874R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox44.Style.Font.Name = "Tahoma"
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= Fields.Mat_ST_IN_Dobavuvac"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21616896986961365R), Telerik.Reporting.Drawing.Unit.Cm(2.0165257453918457R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5836305618286133R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox45.Style.Font.Name = "Tahoma"
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "Конто добавувач :"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(2.524726390838623R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox46.Style.Font.Name = "Tahoma"
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= Fields.Anal_Emri"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21616896986961365R), Telerik.Reporting.Drawing.Unit.Cm(2.524726390838623R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5836305618286133R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox47.Style.Font.Name = "Tahoma"
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "Име на добавувач :"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.094863891601562R), Telerik.Reporting.Drawing.Unit.Cm(1.2919995784759521R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0946640968322754R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.Mat_ST_IN_BrDok"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.005136489868164R), Telerik.Reporting.Drawing.Unit.Cm(1.2919995784759521R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.794664144515991R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Број на ф-ра :"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.2919995784759521R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.759913444519043R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= Fields.Mat_ST_IN_BrFaktura"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.80020010471344R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.794664144515991R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Датум на ф-ра :"
        '
        'TextBox14
        '
        Me.TextBox14.Format = "{0:d}"
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.094863891601562R), Telerik.Reporting.Drawing.Unit.Cm(1.80020010471344R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0946640968322754R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= Fields.Mat_ST_IN_Datum.Date"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.100200653076172R), Telerik.Reporting.Drawing.Unit.Cm(2.3084006309509277R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9944636821746826R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox50.Style.Font.Name = "Tahoma"
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "Продажно место :"
        '
        'txt_ProdMesto
        '
        Me.txt_ProdMesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.094863891601562R), Telerik.Reporting.Drawing.Unit.Cm(2.3084006309509277R))
        Me.txt_ProdMesto.Name = "txt_ProdMesto"
        Me.txt_ProdMesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.094663381576538R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.txt_ProdMesto.Style.Font.Name = "Tahoma"
        Me.txt_ProdMesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ProdMesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ProdMesto.Value = " "
        '
        'txt_ProdMestoEmri
        '
        Me.txt_ProdMestoEmri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.189727783203125R), Telerik.Reporting.Drawing.Unit.Cm(2.3084003925323486R))
        Me.txt_ProdMestoEmri.Name = "txt_ProdMestoEmri"
        Me.txt_ProdMestoEmri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.51027250289917R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.txt_ProdMestoEmri.Style.Font.Name = "Tahoma"
        Me.txt_ProdMestoEmri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ProdMestoEmri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ProdMestoEmri.Value = " "
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8053364157676697R), Telerik.Reporting.Drawing.Unit.Cm(3.0329267978668213R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9944636821746826R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Жиро-Сметка :"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8000004291534424R), Telerik.Reporting.Drawing.Unit.Cm(3.0329267978668213R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.51027250289917R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=Fields.Klient_ZiroLlog1"
        '
        'Rpt_Mat_Kalkulacii_Stavki
        '
        Me.DataSource = Me.RptSQL
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Rpt_Mat_Kalkulacii_Stavki"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(10.82677173614502R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
