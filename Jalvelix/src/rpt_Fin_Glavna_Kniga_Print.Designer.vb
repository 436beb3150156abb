<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_Fin_Glavna_Kniga_Print
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_Fin_Glavna_Kniga_Print))
        Group1 = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.j_dolzi = New Telerik.Reporting.TextBox()
        Me.j_tipNalog = New Telerik.Reporting.TextBox()
        Me.j_Datum = New Telerik.Reporting.TextBox()
        Me.J_Brnalog = New Telerik.Reporting.TextBox()
        Me.j_Opis = New Telerik.Reporting.TextBox()
        Me.j_Pobaruva = New Telerik.Reporting.TextBox()
        Me.j_Konto = New Telerik.Reporting.TextBox()
        Me.j_NazivKonto = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.j_strana = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.j_Titulli = New Telerik.Reporting.TextBox()
        Me.pictureBox1 = New Telerik.Reporting.PictureBox()
        Me.t_Firma = New Telerik.Reporting.TextBox()
        Me.j_OD = New Telerik.Reporting.TextBox()
        Me.j_Do = New Telerik.Reporting.TextBox()
        Me.txt_Data_Do = New Telerik.Reporting.TextBox()
        Me.txt_Data_Od = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.j_VkupnoDolzi = New Telerik.Reporting.TextBox()
        Me.j_VkupnoPobaruva = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083324640989304R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.299999862909317R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_dolzi, Me.j_tipNalog, Me.j_Datum, Me.J_Brnalog, Me.j_Opis, Me.j_Pobaruva, Me.j_Konto, Me.j_NazivKonto})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.groupHeaderSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'j_dolzi
        '
        Me.j_dolzi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.097000122070312R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_dolzi.Name = "j_dolzi"
        Me.j_dolzi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.158799886703491R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_dolzi.Style.Font.Bold = True
        Me.j_dolzi.Style.Font.Name = "Tahoma"
        Me.j_dolzi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_dolzi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_dolzi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_dolzi.Value = "Должи"
        '
        'j_tipNalog
        '
        Me.j_tipNalog.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5190093517303467R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_tipNalog.Name = "j_tipNalog"
        Me.j_tipNalog.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1479909420013428R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_tipNalog.Style.Font.Bold = True
        Me.j_tipNalog.Style.Font.Name = "Tahoma"
        Me.j_tipNalog.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_tipNalog.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_tipNalog.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_tipNalog.Value = "Тип. Налог"
        '
        'j_Datum
        '
        Me.j_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_Datum.Name = "j_Datum"
        Me.j_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5187084674835205R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Datum.Style.Font.Bold = True
        Me.j_Datum.Style.Font.Name = "Tahoma"
        Me.j_Datum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Datum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Datum.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Datum.Value = "Датум"
        '
        'J_Brnalog
        '
        Me.J_Brnalog.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6672005653381348R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.J_Brnalog.Name = "J_Brnalog"
        Me.J_Brnalog.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1477911472320557R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.J_Brnalog.Style.Font.Bold = True
        Me.J_Brnalog.Style.Font.Name = "Tahoma"
        Me.J_Brnalog.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.J_Brnalog.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_Brnalog.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_Brnalog.Value = "Бр. Налог"
        '
        'j_Opis
        '
        Me.j_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.270997047424316R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_Opis.Name = "j_Opis"
        Me.j_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.825801849365234R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Opis.Style.Font.Bold = True
        Me.j_Opis.Style.Font.Name = "Tahoma"
        Me.j_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Opis.Value = "Опис"
        '
        'j_Pobaruva
        '
        Me.j_Pobaruva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.256000518798828R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_Pobaruva.Name = "j_Pobaruva"
        Me.j_Pobaruva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.15899920463562R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Pobaruva.Style.Font.Bold = True
        Me.j_Pobaruva.Style.Font.Name = "Tahoma"
        Me.j_Pobaruva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Pobaruva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Pobaruva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Pobaruva.Value = "Побарува"
        '
        'j_Konto
        '
        Me.j_Konto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.815192222595215R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_Konto.Name = "j_Konto"
        Me.j_Konto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2700002193450928R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Konto.Style.Font.Bold = True
        Me.j_Konto.Style.Font.Name = "Tahoma"
        Me.j_Konto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Konto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Konto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Konto.Value = "Конто"
        '
        'j_NazivKonto
        '
        Me.j_NazivKonto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.08539342880249R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_NazivKonto.Name = "j_NazivKonto"
        Me.j_NazivKonto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.185403347015381R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_NazivKonto.Style.Font.Bold = True
        Me.j_NazivKonto.Style.Font.Name = "Tahoma"
        Me.j_NazivKonto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_NazivKonto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_NazivKonto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_NazivKonto.Value = "Назив на Конто"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.20003964006900787R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.j_strana})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.277292251586914R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.515417098999023R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.510000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox26.Value = "= PageNumber"
        '
        'j_strana
        '
        Me.j_strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.390413284301758R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_strana.Name = "j_strana"
        Me.j_strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.119386672973633R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_strana.Style.Font.Name = "Tahoma"
        Me.j_strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_strana.Value = "Страна :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2000003308057785R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox19, Me.TextBox20, Me.TextBox5, Me.TextBox11})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(15.0577974319458R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.4799165725708R), Telerik.Reporting.Drawing.Unit.Mm(5.0790019035339355R))
        Me.TextBox10.Style.Font.Name = "Tahoma"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.TextWrap = False
        Me.TextBox10.Value = "= Fields.Fin_Stav_PocSaldo_tip_nal_ID"
        '
        'TextBox12
        '
        Me.TextBox12.Format = "{0:N0}"
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(162.55999755859375R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.45772361755371R), Telerik.Reporting.Drawing.Unit.Mm(5.0789995193481445R))
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= Fields.Fin_Stav_PocSaldo_Pobaruva"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(92.70996856689453R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48.125728607177734R), Telerik.Reporting.Drawing.Unit.Mm(5.0790019035339355R))
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.TextWrap = False
        Me.TextBox13.Value = "= Fields.Fin_Stav_PocSaldo_Opis"
        '
        'TextBox14
        '
        Me.TextBox14.Format = "{0:N0}"
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.96998596191406R), Telerik.Reporting.Drawing.Unit.Mm(0.0009971936233341694R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.588010787963867R), Telerik.Reporting.Drawing.Unit.Mm(5.0790019035339355R))
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= Fields.Fin_Stav_PocSaldo_Dolzi"
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:d}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010066138347610831R), Telerik.Reporting.Drawing.Unit.Mm(0.0010052680736407638R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.18708610534668R), Telerik.Reporting.Drawing.Unit.Mm(5.0790019035339355R))
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.TextWrap = False
        Me.TextBox19.Value = "= Fields.Fin_Stav_PocSaldo_Datum_evid.date"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.539714813232422R), Telerik.Reporting.Drawing.Unit.Mm(0.0010052680736407638R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.477910995483398R), Telerik.Reporting.Drawing.Unit.Mm(5.078997611999512R))
        Me.TextBox20.Style.Font.Name = "Tahoma"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.TextWrap = False
        Me.TextBox20.Value = "= Fields.Fin_Stav_PocSaldo_Br_nalog"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(38.019630432128906R), Telerik.Reporting.Drawing.Unit.Mm(0.0010093052405864R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.700006484985352R), Telerik.Reporting.Drawing.Unit.Mm(5.078997611999512R))
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.TextWrap = False
        Me.TextBox5.Value = "= Fields.Fin_Stav_PocSaldo_KonPlan_Anal_ID"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(50.72164535522461R), Telerik.Reporting.Drawing.Unit.Mm(0.0010093052405864R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(41.986328125R), Telerik.Reporting.Drawing.Unit.Mm(5.078997611999512R))
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.TextWrap = False
        Me.TextBox11.Value = "= Fields.Anal_Emri"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2000395506620407R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox31})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.588000297546387R), Telerik.Reporting.Drawing.Unit.Cm(0.5080003142356873R))
        Me.TextBox31.Style.Color = System.Drawing.Color.FromArgb(232, 232, 232)
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "JALVELIX Software"
        '
        'RptSQL
        '
        Me.RptSQL.ConnectionString = "Jalvelix.My.MySettings.telravel"
        Me.RptSQL.Name = "RptSQL"
        Me.RptSQL.SelectCommand = resources.GetString("RptSQL.SelectCommand")
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.8999999165534973R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Titulli, Me.pictureBox1, Me.t_Firma, Me.j_OD, Me.j_Do, Me.txt_Data_Do, Me.txt_Data_Od})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.ReportHeaderSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'j_Titulli
        '
        Me.j_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5079997777938843R), Telerik.Reporting.Drawing.Unit.Cm(0.5082998871803284R))
        Me.j_Titulli.Name = "j_Titulli"
        Me.j_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.843000411987305R), Telerik.Reporting.Drawing.Unit.Cm(0.7620006203651428R))
        Me.j_Titulli.Style.Font.Bold = True
        Me.j_Titulli.Style.Font.Name = "Tahoma"
        Me.j_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.j_Titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Titulli.Value = "ГЛАВНА КНИГА"
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.000079154968262R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.267637848854065R), Telerik.Reporting.Drawing.Unit.Inch(0.7999606132507324R))
        Me.pictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        't_Firma
        '
        Me.t_Firma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2381249964237213R), Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R))
        Me.t_Firma.Name = "t_Firma"
        Me.t_Firma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.446000099182129R), Telerik.Reporting.Drawing.Unit.Cm(0.5080001354217529R))
        Me.t_Firma.Style.Font.Bold = True
        Me.t_Firma.Style.Font.Name = "Tahoma"
        Me.t_Firma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.t_Firma.Value = "emri Firmes"
        '
        'j_OD
        '
        Me.j_OD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001006772741675377R), Telerik.Reporting.Drawing.Unit.Mm(12.697997093200684R))
        Me.j_OD.Name = "j_OD"
        Me.j_OD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.66899299621582R), Telerik.Reporting.Drawing.Unit.Mm(3.8099942207336426R))
        Me.j_OD.Style.Font.Name = "Tahoma"
        Me.j_OD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_OD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_OD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_OD.TextWrap = False
        Me.j_OD.Value = "ОД :"
        '
        'j_Do
        '
        Me.j_Do.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001006772741675377R), Telerik.Reporting.Drawing.Unit.Mm(17.779998779296875R))
        Me.j_Do.Name = "j_Do"
        Me.j_Do.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.66899299621582R), Telerik.Reporting.Drawing.Unit.Mm(3.8099942207336426R))
        Me.j_Do.Style.Font.Name = "Tahoma"
        Me.j_Do.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Do.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Do.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Do.TextWrap = False
        Me.j_Do.Value = "ДО :"
        '
        'txt_Data_Do
        '
        Me.txt_Data_Do.Format = "{0:d}"
        Me.txt_Data_Do.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.672006607055664R), Telerik.Reporting.Drawing.Unit.Mm(17.779998779296875R))
        Me.txt_Data_Do.Name = "txt_Data_Do"
        Me.txt_Data_Do.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.85799789428711R), Telerik.Reporting.Drawing.Unit.Mm(3.8099942207336426R))
        Me.txt_Data_Do.Style.Font.Name = "Tahoma"
        Me.txt_Data_Do.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Data_Do.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Data_Do.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Data_Do.TextWrap = False
        Me.txt_Data_Do.Value = "Data DO"
        '
        'txt_Data_Od
        '
        Me.txt_Data_Od.Format = "{0:d}"
        Me.txt_Data_Od.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.6720027923584R), Telerik.Reporting.Drawing.Unit.Mm(12.69899845123291R))
        Me.txt_Data_Od.Name = "txt_Data_Od"
        Me.txt_Data_Od.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.85799789428711R), Telerik.Reporting.Drawing.Unit.Mm(3.8099942207336426R))
        Me.txt_Data_Od.Style.Font.Name = "Tahoma"
        Me.txt_Data_Od.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Data_Od.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Data_Od.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Data_Od.TextWrap = False
        Me.txt_Data_Od.Value = "Data OD"
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:N0}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(154.75558471679688R), Telerik.Reporting.Drawing.Unit.Mm(5.027083396911621R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.39441680908203R), Telerik.Reporting.Drawing.Unit.Mm(3.8099961280822754R))
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "= SUM(Fields.Fin_Stav_PocSaldo_Pobaruva)"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:N0}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(123.90414428710938R), Telerik.Reporting.Drawing.Unit.Mm(5.027075290679932R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.849441528320312R), Telerik.Reporting.Drawing.Unit.Mm(3.8099961280822754R))
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox29.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Name = "Tahoma"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "=SUM( Fields.Fin_Stav_PocSaldo_Dolzi)"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.4479166567325592R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox29, Me.TextBox23, Me.j_VkupnoDolzi, Me.j_VkupnoPobaruva})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'j_VkupnoDolzi
        '
        Me.j_VkupnoDolzi.Format = "{0:N2}"
        Me.j_VkupnoDolzi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(123.90414428710938R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.j_VkupnoDolzi.Name = "j_VkupnoDolzi"
        Me.j_VkupnoDolzi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.48000144958496R), Telerik.Reporting.Drawing.Unit.Mm(3.8099982738494873R))
        Me.j_VkupnoDolzi.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_VkupnoDolzi.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.j_VkupnoDolzi.Style.Font.Bold = True
        Me.j_VkupnoDolzi.Style.Font.Name = "Tahoma"
        Me.j_VkupnoDolzi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_VkupnoDolzi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_VkupnoDolzi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_VkupnoDolzi.Value = "Вкупно Должи"
        '
        'j_VkupnoPobaruva
        '
        Me.j_VkupnoPobaruva.Format = "{0:N2}"
        Me.j_VkupnoPobaruva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(154.1199951171875R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.j_VkupnoPobaruva.Name = "j_VkupnoPobaruva"
        Me.j_VkupnoPobaruva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.48000144958496R), Telerik.Reporting.Drawing.Unit.Mm(3.8099982738494873R))
        Me.j_VkupnoPobaruva.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_VkupnoPobaruva.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.j_VkupnoPobaruva.Style.Font.Bold = True
        Me.j_VkupnoPobaruva.Style.Font.Name = "Tahoma"
        Me.j_VkupnoPobaruva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_VkupnoPobaruva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_VkupnoPobaruva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_VkupnoPobaruva.Value = "Вкупно Подабува"
        '
        'rpt_Fin_Glavna_Kniga_Print
        '
        Me.DataSource = Me.RptSQL
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "rpt_Fin_Saldo_Konti"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.5R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.267677307128906R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents j_strana As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents j_Pobaruva As Telerik.Reporting.TextBox
    Friend WithEvents j_tipNalog As Telerik.Reporting.TextBox
    Friend WithEvents j_Datum As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents J_Brnalog As Telerik.Reporting.TextBox
    Friend WithEvents j_Opis As Telerik.Reporting.TextBox
    Friend WithEvents j_dolzi As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents pictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents t_Firma As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents j_Konto As Telerik.Reporting.TextBox
    Friend WithEvents j_NazivKonto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents j_Titulli As Telerik.Reporting.TextBox
    Friend WithEvents j_OD As Telerik.Reporting.TextBox
    Friend WithEvents j_Do As Telerik.Reporting.TextBox
    Friend WithEvents txt_Data_Do As Telerik.Reporting.TextBox
    Friend WithEvents txt_Data_Od As Telerik.Reporting.TextBox
    Friend WithEvents j_VkupnoDolzi As Telerik.Reporting.TextBox
    Friend WithEvents j_VkupnoPobaruva As Telerik.Reporting.TextBox
End Class
