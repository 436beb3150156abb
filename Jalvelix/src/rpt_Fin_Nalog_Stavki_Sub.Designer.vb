Partial Class rpt_Fin_Nalog_Stavki_Sub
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
    Friend WithEvents j_strana As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents textBox1 As Telerik.Reporting.TextBox
    Friend WithEvents J_NalogZaKnizenje As Telerik.Reporting.TextBox
    Friend WithEvents textBox3 As Telerik.Reporting.TextBox
    Friend WithEvents j_VrstaNalog As Telerik.Reporting.TextBox
    Friend WithEvents textBox7 As Telerik.Reporting.TextBox
    Friend WithEvents j_Rbr As Telerik.Reporting.TextBox
    Friend WithEvents j_Datum As Telerik.Reporting.TextBox
    Friend WithEvents j_Konto As Telerik.Reporting.TextBox
    Friend WithEvents j_Pobaruva As Telerik.Reporting.TextBox
    Friend WithEvents j_Dolzi As Telerik.Reporting.TextBox
    Friend WithEvents j_nazivKonto As Telerik.Reporting.TextBox
    Friend WithEvents textBox5 As Telerik.Reporting.TextBox
    Friend WithEvents j_Opis As Telerik.Reporting.TextBox
    Friend WithEvents j_DatumNalog As Telerik.Reporting.TextBox
    Friend WithEvents panel1 As Telerik.Reporting.Panel
    Friend WithEvents pictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents j_Vkupno As Telerik.Reporting.TextBox
    Friend WithEvents textBox23 As Telerik.Reporting.TextBox
    Friend WithEvents textBox22 As Telerik.Reporting.TextBox
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents textBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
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
        Me.j_strana = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.panel1 = New Telerik.Reporting.Panel()
        Me.pictureBox1 = New Telerik.Reporting.PictureBox()
        Me.textBox7 = New Telerik.Reporting.TextBox()
        Me.textBox3 = New Telerik.Reporting.TextBox()
        Me.j_VrstaNalog = New Telerik.Reporting.TextBox()
        Me.j_DatumNalog = New Telerik.Reporting.TextBox()
        Me.textBox1 = New Telerik.Reporting.TextBox()
        Me.J_NalogZaKnizenje = New Telerik.Reporting.TextBox()
        Me.j_Rbr = New Telerik.Reporting.TextBox()
        Me.j_Datum = New Telerik.Reporting.TextBox()
        Me.j_Konto = New Telerik.Reporting.TextBox()
        Me.j_Pobaruva = New Telerik.Reporting.TextBox()
        Me.j_Dolzi = New Telerik.Reporting.TextBox()
        Me.j_nazivKonto = New Telerik.Reporting.TextBox()
        Me.textBox5 = New Telerik.Reporting.TextBox()
        Me.j_Opis = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.j_Vkupno = New Telerik.Reporting.TextBox()
        Me.textBox23 = New Telerik.Reporting.TextBox()
        Me.textBox22 = New Telerik.Reporting.TextBox()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.textBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox8, Me.textBox9, Me.textBox10, Me.textBox11, Me.textBox13, Me.textBox19, Me.textBox12, Me.TextBox4})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'textBox8
        '
        Me.textBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox8.Name = "textBox8"
        Me.textBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5099999904632568R))
        Me.textBox8.Style.Font.Name = "Tahoma"
        Me.textBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.textBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.textBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox8.Value = "=Fields.Fin_Stav_Nr_rend"
        '
        'textBox9
        '
        Me.textBox9.Format = "{0:d}"
        Me.textBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7672916650772095R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox9.Name = "textBox9"
        Me.textBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.51870858669281R), Telerik.Reporting.Drawing.Unit.Cm(0.5078997611999512R))
        Me.textBox9.Style.Font.Name = "Tahoma"
        Me.textBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.textBox9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.textBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox9.Value = "=Fields.Fin_Stav_Datum_evid"
        '
        'textBox10
        '
        Me.textBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.286200761795044R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox10.Name = "textBox10"
        Me.textBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5078997611999512R))
        Me.textBox10.Style.Font.Name = "Tahoma"
        Me.textBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.textBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox10.Value = "=Fields.Fin_Stav_KonPlan_Anal_ID"
        '
        'textBox11
        '
        Me.textBox11.CanShrink = True
        Me.textBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.610884666442871R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox11.Name = "textBox11"
        Me.textBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.317599773406982R), Telerik.Reporting.Drawing.Unit.Cm(0.5078997611999512R))
        Me.textBox11.Style.Font.Name = "Tahoma"
        Me.textBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.textBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox11.TextWrap = False
        Me.textBox11.Value = "=Fields.Fin_Stav_Opis"
        '
        'textBox13
        '
        Me.textBox13.Format = "{0:N2}"
        Me.textBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox13.Name = "textBox13"
        Me.textBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.259899139404297R), Telerik.Reporting.Drawing.Unit.Cm(0.5078997611999512R))
        Me.textBox13.Style.Font.Name = "Tahoma"
        Me.textBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox13.Value = "=Fields.Fin_Stav_Pobaruva"
        '
        'textBox19
        '
        Me.textBox19.CanShrink = True
        Me.textBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox19.Name = "textBox19"
        Me.textBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.710683822631836R), Telerik.Reporting.Drawing.Unit.Cm(0.5079998970031738R))
        Me.textBox19.Style.Font.Name = "Tahoma"
        Me.textBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox19.TextWrap = True
        Me.textBox19.Value = "=Fields.Emri"
        '
        'textBox12
        '
        Me.textBox12.Format = "{0:N2}"
        Me.textBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.92868423461914R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox12.Name = "textBox12"
        Me.textBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.266226291656494R), Telerik.Reporting.Drawing.Unit.Cm(0.5078997611999512R))
        Me.textBox12.Style.Font.Name = "Tahoma"
        Me.textBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox12.Value = "=Fields.Fin_Stav_Dolzi"
        '
        'RptSQL
        '
        Me.RptSQL.Name = "RptSQL"
        Me.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2000395506620407R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_strana, Me.textBox26, Me.textBox27, Me.textBox28})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'j_strana
        '
        Me.j_strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.92868423461914R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_strana.Name = "j_strana"
        Me.j_strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7637996673583984R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_strana.Style.Font.Name = "Tahoma"
        Me.j_strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_strana.Value = "Страна :"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.692684173583984R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox26.Value = "= PageNumber"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.698101043701172R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.459976196289062R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(1.4102983474731445R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.panel1, Me.textBox1, Me.J_NalogZaKnizenje, Me.j_Rbr, Me.j_Datum, Me.j_Konto, Me.j_Pobaruva, Me.j_Dolzi, Me.j_nazivKonto, Me.textBox5, Me.j_Opis, Me.TextBox2})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.ReportHeaderSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'panel1
        '
        Me.panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pictureBox1, Me.textBox7, Me.textBox3, Me.j_VrstaNalog, Me.j_DatumNalog})
        Me.panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.01577463373541832R))
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.37354278564453R), Telerik.Reporting.Drawing.Unit.Cm(2.7940003871917725R))
        Me.panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.panel1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.9000396728515625R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.267637848854065R), Telerik.Reporting.Drawing.Unit.Inch(0.7999606132507324R))
        Me.pictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'textBox7
        '
        Me.textBox7.Format = "{0:d}"
        Me.textBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.67354154586792R), Telerik.Reporting.Drawing.Unit.Cm(2.0089938640594482R))
        Me.textBox7.Name = "textBox7"
        Me.textBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.317800521850586R), Telerik.Reporting.Drawing.Unit.Cm(0.5080003142356873R))
        Me.textBox7.Value = "=Fields.Fin_Stav_Datum_nal"
        '
        'textBox3
        '
        Me.textBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.67354154586792R), Telerik.Reporting.Drawing.Unit.Cm(1.005416750907898R))
        Me.textBox3.Name = "textBox3"
        Me.textBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.285799980163574R), Telerik.Reporting.Drawing.Unit.Cm(0.5079998970031738R))
        Me.textBox3.Style.Font.Bold = True
        Me.textBox3.Value = "=Fields.Fin_Stav_Br_nalog"
        '
        'j_VrstaNalog
        '
        Me.j_VrstaNalog.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2381249964237213R), Telerik.Reporting.Drawing.Unit.Cm(1.5007929801940918R))
        Me.j_VrstaNalog.Name = "j_VrstaNalog"
        Me.j_VrstaNalog.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.349875450134277R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_VrstaNalog.Style.Font.Name = "Tahoma"
        Me.j_VrstaNalog.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_VrstaNalog.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_VrstaNalog.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_VrstaNalog.Value = "Врста на налог :"
        '
        'j_DatumNalog
        '
        Me.j_DatumNalog.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2381249964237213R), Telerik.Reporting.Drawing.Unit.Cm(2.008993148803711R))
        Me.j_DatumNalog.Name = "j_DatumNalog"
        Me.j_DatumNalog.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.349875450134277R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_DatumNalog.Style.Font.Name = "Tahoma"
        Me.j_DatumNalog.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_DatumNalog.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_DatumNalog.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_DatumNalog.Value = "Датум на налог :"
        '
        'textBox1
        '
        Me.textBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2645833194255829R), Telerik.Reporting.Drawing.Unit.Cm(0.25389963388442993R))
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.446000099182129R), Telerik.Reporting.Drawing.Unit.Cm(0.5080001354217529R))
        Me.textBox1.Style.Font.Bold = True
        Me.textBox1.Style.Font.Name = "Tahoma"
        Me.textBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.textBox1.Value = "= Parameters.par_EmriFirme.Value"
        '
        'J_NalogZaKnizenje
        '
        Me.J_NalogZaKnizenje.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2645833194255829R), Telerik.Reporting.Drawing.Unit.Cm(1.0211912393569946R))
        Me.J_NalogZaKnizenje.Name = "J_NalogZaKnizenje"
        Me.J_NalogZaKnizenje.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.349875450134277R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.J_NalogZaKnizenje.Style.Font.Name = "Tahoma"
        Me.J_NalogZaKnizenje.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.J_NalogZaKnizenje.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.J_NalogZaKnizenje.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_NalogZaKnizenje.Value = "Налог за книжење бр:"
        '
        'j_Rbr
        '
        Me.j_Rbr.CanShrink = True
        Me.j_Rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(2.7938995361328125R))
        Me.j_Rbr.Name = "j_Rbr"
        Me.j_Rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7620000839233398R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Rbr.Style.Font.Bold = True
        Me.j_Rbr.Style.Font.Name = "Tahoma"
        Me.j_Rbr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Rbr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Rbr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Rbr.Value = "Ред бр."
        '
        'j_Datum
        '
        Me.j_Datum.CanShrink = True
        Me.j_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7672916650772095R), Telerik.Reporting.Drawing.Unit.Cm(2.7938995361328125R))
        Me.j_Datum.Name = "j_Datum"
        Me.j_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5187084674835205R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Datum.Style.Font.Bold = True
        Me.j_Datum.Style.Font.Name = "Tahoma"
        Me.j_Datum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Datum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Datum.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Datum.Value = "Датум"
        '
        'j_Konto
        '
        Me.j_Konto.CanShrink = True
        Me.j_Konto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.286200523376465R), Telerik.Reporting.Drawing.Unit.Cm(2.8203577995300293R))
        Me.j_Konto.Name = "j_Konto"
        Me.j_Konto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2700002193450928R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Konto.Style.Font.Bold = True
        Me.j_Konto.Style.Font.Name = "Tahoma"
        Me.j_Konto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Konto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Konto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Konto.Value = "Конто"
        '
        'j_Pobaruva
        '
        Me.j_Pobaruva.CanShrink = True
        Me.j_Pobaruva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.200002670288086R), Telerik.Reporting.Drawing.Unit.Cm(2.8203577995300293R))
        Me.j_Pobaruva.Name = "j_Pobaruva"
        Me.j_Pobaruva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.199998378753662R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Pobaruva.Style.Font.Bold = True
        Me.j_Pobaruva.Style.Font.Name = "Tahoma"
        Me.j_Pobaruva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Pobaruva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Pobaruva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Pobaruva.Value = "Побарува"
        '
        'j_Dolzi
        '
        Me.j_Dolzi.CanShrink = True
        Me.j_Dolzi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.92868423461914R), Telerik.Reporting.Drawing.Unit.Cm(2.7938995361328125R))
        Me.j_Dolzi.Name = "j_Dolzi"
        Me.j_Dolzi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.271117687225342R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Dolzi.Style.Font.Bold = True
        Me.j_Dolzi.Style.Font.Name = "Tahoma"
        Me.j_Dolzi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Dolzi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Dolzi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Dolzi.Value = "Должи"
        '
        'j_nazivKonto
        '
        Me.j_nazivKonto.CanShrink = True
        Me.j_nazivKonto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(2.7938995361328125R))
        Me.j_nazivKonto.Name = "j_nazivKonto"
        Me.j_nazivKonto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.710684776306152R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_nazivKonto.Style.Font.Bold = True
        Me.j_nazivKonto.Style.Font.Name = "Tahoma"
        Me.j_nazivKonto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_nazivKonto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_nazivKonto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_nazivKonto.Value = "Назив на конто"
        '
        'textBox5
        '
        Me.textBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(1.5503579378128052R))
        Me.textBox5.Name = "textBox5"
        Me.textBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.269923210144043R), Telerik.Reporting.Drawing.Unit.Cm(0.4742101728916168R))
        Me.textBox5.Value = "=Fields.Fin_Stav_tip_nal_emri"
        '
        'j_Opis
        '
        Me.j_Opis.CanShrink = True
        Me.j_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.610884666442871R), Telerik.Reporting.Drawing.Unit.Cm(2.8203577995300293R))
        Me.j_Opis.Name = "j_Opis"
        Me.j_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.317599773406982R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Opis.Style.Font.Bold = True
        Me.j_Opis.Style.Font.Name = "Tahoma"
        Me.j_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Opis.Value = "Опис"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2896622121334076R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Vkupno, Me.textBox23, Me.textBox22})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'j_Vkupno
        '
        Me.j_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.j_Vkupno.Name = "j_Vkupno"
        Me.j_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.228484153747559R), Telerik.Reporting.Drawing.Unit.Cm(0.5077992677688599R))
        Me.j_Vkupno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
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
        Me.textBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.928685188293457R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox23.Name = "textBox23"
        Me.textBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.266226291656494R), Telerik.Reporting.Drawing.Unit.Cm(0.5079997181892395R))
        Me.textBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.textBox23.Style.Font.Bold = True
        Me.textBox23.Style.Font.Name = "Tahoma"
        Me.textBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.textBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox23.Value = "= Sum(Fields.Fin_Stav_Dolzi)"
        '
        'textBox22
        '
        Me.textBox22.Format = "{0:N2}"
        Me.textBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox22.Name = "textBox22"
        Me.textBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2860569953918457R), Telerik.Reporting.Drawing.Unit.Cm(0.5077992677688599R))
        Me.textBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.textBox22.Style.Font.Bold = True
        Me.textBox22.Style.Font.Name = "Tahoma"
        Me.textBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.textBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox22.Value = "= Sum(Fields.Fin_Stav_Pobaruva)"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2000395506620407R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox29})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'textBox29
        '
        Me.textBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox29.Name = "textBox29"
        Me.textBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.588000297546387R), Telerik.Reporting.Drawing.Unit.Cm(0.5080003142356873R))
        Me.textBox29.Style.Color = System.Drawing.Color.FromArgb(232, 232, 232)
        Me.textBox29.Style.Font.Bold = True
        Me.textBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.textBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textBox29.Value = "JALVELIX Software"
        '
        'TextBox2
        '
        Me.TextBox2.CanShrink = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.556401014328003R), Telerik.Reporting.Drawing.Unit.Cm(2.8203577995300293R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2700002193450928R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Суб-Конто"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.556401491165161R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5078997611999512R))
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "=Fields.Fin_Stav_SubAnal"
        '
        'rpt_Fin_Nalog_Stavki_Sub
        '
        Me.DataSource = Me.RptSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageHeaderSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1, Me.PageFooterSection1})
        Me.Name = "rpt_Fin_Nalog_Stavki"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.5R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        ReportParameter1.Name = "par_EmriFirme"
        Me.ReportParameters.Add(ReportParameter1)
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Cm
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.277975559234619R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
