Option Compare Text

Public Class rpt_Fin_Kartica_Konti_Print
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents j_Strana As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents J_EmriKonto As Telerik.Reporting.TextBox
    Friend WithEvents j_Pobaruva As Telerik.Reporting.TextBox
    Friend WithEvents j_Saldo As Telerik.Reporting.TextBox
    Friend WithEvents j_TipNalog As Telerik.Reporting.TextBox
    Friend WithEvents j_Datum As Telerik.Reporting.TextBox
    Friend WithEvents j_KontoBR As Telerik.Reporting.TextBox
    Friend WithEvents J_Titulli As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents j_BrNalog As Telerik.Reporting.TextBox
    Friend WithEvents j_Opis As Telerik.Reporting.TextBox
    Friend WithEvents j_Dolzi As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents pictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents t_Firma As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents j_Vkupno As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txt_Od_Datum As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Do_Datum As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_Fin_Kartica_Konti_Print))
        Group1 = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.j_Dolzi = New Telerik.Reporting.TextBox()
        Me.j_Saldo = New Telerik.Reporting.TextBox()
        Me.j_TipNalog = New Telerik.Reporting.TextBox()
        Me.j_Datum = New Telerik.Reporting.TextBox()
        Me.j_BrNalog = New Telerik.Reporting.TextBox()
        Me.j_Opis = New Telerik.Reporting.TextBox()
        Me.j_Pobaruva = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.j_Strana = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.J_EmriKonto = New Telerik.Reporting.TextBox()
        Me.j_KontoBR = New Telerik.Reporting.TextBox()
        Me.J_Titulli = New Telerik.Reporting.TextBox()
        Me.pictureBox1 = New Telerik.Reporting.PictureBox()
        Me.t_Firma = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.txt_Od_Datum = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txt_Do_Datum = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.j_Vkupno = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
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
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Dolzi, Me.j_Saldo, Me.j_TipNalog, Me.j_Datum, Me.j_BrNalog, Me.j_Opis, Me.j_Pobaruva})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.groupHeaderSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'j_Dolzi
        '
        Me.j_Dolzi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.387216567993164R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_Dolzi.Name = "j_Dolzi"
        Me.j_Dolzi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0480000972747803R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Dolzi.Style.Font.Bold = True
        Me.j_Dolzi.Style.Font.Name = "Tahoma"
        Me.j_Dolzi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Dolzi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Dolzi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Dolzi.Value = "Должи"
        '
        'j_Saldo
        '
        Me.j_Saldo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.504583358764648R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_Saldo.Name = "j_Saldo"
        Me.j_Saldo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9394407272338867R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Saldo.Style.Font.Bold = True
        Me.j_Saldo.Style.Font.Name = "Tahoma"
        Me.j_Saldo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Saldo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Saldo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Saldo.Value = "Салдо"
        '
        'j_TipNalog
        '
        Me.j_TipNalog.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5190093517303467R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_TipNalog.Name = "j_TipNalog"
        Me.j_TipNalog.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2700002193450928R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_TipNalog.Style.Font.Bold = True
        Me.j_TipNalog.Style.Font.Name = "Tahoma"
        Me.j_TipNalog.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_TipNalog.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_TipNalog.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_TipNalog.Value = "Тип. Налог"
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
        'j_BrNalog
        '
        Me.j_BrNalog.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7892088890075684R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_BrNalog.Name = "j_BrNalog"
        Me.j_BrNalog.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2700002193450928R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_BrNalog.Style.Font.Bold = True
        Me.j_BrNalog.Style.Font.Name = "Tahoma"
        Me.j_BrNalog.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_BrNalog.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_BrNalog.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_BrNalog.Value = "Бр. Налог"
        '
        'j_Opis
        '
        Me.j_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0594096183776855R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_Opis.Name = "j_Opis"
        Me.j_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.327605724334717R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Opis.Style.Font.Bold = True
        Me.j_Opis.Style.Font.Name = "Tahoma"
        Me.j_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Opis.Value = "Опис"
        '
        'j_Pobaruva
        '
        Me.j_Pobaruva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.435416221618652R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_Pobaruva.Name = "j_Pobaruva"
        Me.j_Pobaruva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0480000972747803R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_Pobaruva.Style.Font.Bold = True
        Me.j_Pobaruva.Style.Font.Name = "Tahoma"
        Me.j_Pobaruva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Pobaruva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Pobaruva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Pobaruva.Value = "Побарува"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.15000000596046448R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.j_Strana})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.277292251586914R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.3808997571468353R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.515417098999023R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3808997571468353R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.510000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3808997571468353R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox26.Value = "= PageNumber"
        '
        'j_Strana
        '
        Me.j_Strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.715999603271484R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_Strana.Name = "j_Strana"
        Me.j_Strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7938010692596436R), Telerik.Reporting.Drawing.Unit.Cm(0.3808997571468353R))
        Me.j_Strana.Style.Font.Name = "Tahoma"
        Me.j_Strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Strana.Value = "Страна :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.20000030100345612R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox19, Me.TextBox20})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(15.190089225769043R), Telerik.Reporting.Drawing.Unit.Mm(4.037221060571028E-06R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.700000762939453R), Telerik.Reporting.Drawing.Unit.Mm(5.0799994468688965R))
        Me.TextBox10.Style.Font.Name = "Tahoma"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.TextWrap = False
        Me.TextBox10.Value = "= Fields.Saldo_Konto_TipNal"
        '
        'TextBox11
        '
        Me.TextBox11.Format = "{0:N2}"
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(155.0458221435547R), Telerik.Reporting.Drawing.Unit.Mm(8.074442121142056E-06R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.39441680908203R), Telerik.Reporting.Drawing.Unit.Mm(5.0799970626831055R))
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.Saldo_Konto_Saldo"
        '
        'TextBox12
        '
        Me.TextBox12.Format = "{0:N2}"
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(124.35416412353516R), Telerik.Reporting.Drawing.Unit.Mm(4.037221060571028E-06R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.480003356933594R), Telerik.Reporting.Drawing.Unit.Mm(5.0799970626831055R))
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= Fields.Saldo_Konto_Pobaruva"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(40.594093322753906R), Telerik.Reporting.Drawing.Unit.Mm(4.037221060571028E-06R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(53.276058197021484R), Telerik.Reporting.Drawing.Unit.Mm(5.0799994468688965R))
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.TextWrap = False
        Me.TextBox13.Value = "= Fields.Saldo_Konto_Opis"
        '
        'TextBox14
        '
        Me.TextBox14.Format = "{0:N2}"
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(93.87216186523438R), Telerik.Reporting.Drawing.Unit.Mm(4.037221060571028E-06R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.48000144958496R), Telerik.Reporting.Drawing.Unit.Mm(5.0799994468688965R))
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= Fields.Saldo_Konto_Dolzi"
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:d}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010066138347610831R), Telerik.Reporting.Drawing.Unit.Mm(8.074442121142056E-06R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.18708610534668R), Telerik.Reporting.Drawing.Unit.Mm(5.0799994468688965R))
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.TextWrap = False
        Me.TextBox19.Value = "= Fields.Saldo_Konto_Datum.Date.Date"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(27.892091751098633R), Telerik.Reporting.Drawing.Unit.Mm(8.074442121142056E-06R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.700006484985352R), Telerik.Reporting.Drawing.Unit.Mm(5.079995155334473R))
        Me.TextBox20.Style.Font.Name = "Tahoma"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.TextWrap = False
        Me.TextBox20.Value = "= Fields.Saldo_Konto_BrNal"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.24791628122329712R)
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
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(1.0R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.J_EmriKonto, Me.j_KontoBR, Me.J_Titulli, Me.pictureBox1, Me.t_Firma, Me.TextBox32, Me.TextBox33, Me.txt_Od_Datum, Me.TextBox2, Me.txt_Do_Datum})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.ReportHeaderSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'J_EmriKonto
        '
        Me.J_EmriKonto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2381249964237213R), Telerik.Reporting.Drawing.Unit.Cm(2.010833263397217R))
        Me.J_EmriKonto.Name = "J_EmriKonto"
        Me.J_EmriKonto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.J_EmriKonto.Style.Font.Name = "Tahoma"
        Me.J_EmriKonto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.J_EmriKonto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.J_EmriKonto.Value = "Име на конто :"
        '
        'j_KontoBR
        '
        Me.j_KontoBR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2381249964237213R), Telerik.Reporting.Drawing.Unit.Cm(1.3972007036209106R))
        Me.j_KontoBR.Name = "j_KontoBR"
        Me.j_KontoBR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_KontoBR.Style.Font.Name = "Tahoma"
        Me.j_KontoBR.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_KontoBR.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_KontoBR.Value = "Конто бр :"
        '
        'J_Titulli
        '
        Me.J_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2381249964237213R), Telerik.Reporting.Drawing.Unit.Cm(0.6350002288818359R))
        Me.J_Titulli.Name = "J_Titulli"
        Me.J_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.366875648498535R), Telerik.Reporting.Drawing.Unit.Cm(0.7620006203651428R))
        Me.J_Titulli.Style.Font.Bold = True
        Me.J_Titulli.Style.Font.Name = "Tahoma"
        Me.J_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.J_Titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_Titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_Titulli.Value = "КАРТИЦА НА КОНТО"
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
        Me.t_Firma.Value = "= Parameters.par_EmriFirme.Value"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.190999984741211R), Telerik.Reporting.Drawing.Unit.Cm(1.3972007036209106R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.19601583480835R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox32.Style.Font.Name = "Tahoma"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Value = "= Fields.Saldo_Konto_Konto"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.190999984741211R), Telerik.Reporting.Drawing.Unit.Cm(2.010833263397217R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.048998832702637R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox33.Style.Font.Name = "Tahoma"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Value = "= Fields.Saldo_Konto_Emri"
        '
        'txt_Od_Datum
        '
        Me.txt_Od_Datum.Format = "{0:d}"
        Me.txt_Od_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.387215614318848R), Telerik.Reporting.Drawing.Unit.Cm(1.5239994525909424R))
        Me.txt_Od_Datum.Name = "txt_Od_Datum"
        Me.txt_Od_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0427844524383545R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.txt_Od_Datum.Style.Font.Name = "Tahoma"
        Me.txt_Od_Datum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Od_Datum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Od_Datum.Value = " "
        '
        'TextBox2
        '
        Me.TextBox2.Format = "{0:d}"
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.43019962310791R), Telerik.Reporting.Drawing.Unit.Cm(1.5239994525909424R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25380024313926697R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Value = "-"
        '
        'txt_Do_Datum
        '
        Me.txt_Do_Datum.Format = "{0:d}"
        Me.txt_Do_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.684200286865234R), Telerik.Reporting.Drawing.Unit.Cm(1.5239994525909424R))
        Me.txt_Do_Datum.Name = "txt_Do_Datum"
        Me.txt_Do_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0427844524383545R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.txt_Do_Datum.Style.Font.Name = "Tahoma"
        Me.txt_Do_Datum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Do_Datum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_Do_Datum.Value = " "
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:N2}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(155.2056121826172R), Telerik.Reporting.Drawing.Unit.Mm(1.2700128555297852R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.39441680908203R), Telerik.Reporting.Drawing.Unit.Mm(3.8099961280822754R))
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox23.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "= SUM(Fields.Saldo_Konto_Dolzi) - SUM(Fields.Saldo_Konto_Pobaruva)"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N2}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(93.87216186523438R), Telerik.Reporting.Drawing.Unit.Mm(1.2700048685073853R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.48000144958496R), Telerik.Reporting.Drawing.Unit.Mm(3.8099982738494873R))
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Name = "Tahoma"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "= SUM(Fields.Saldo_Konto_Dolzi)"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:N2}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(124.35416412353516R), Telerik.Reporting.Drawing.Unit.Mm(1.2700048685073853R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.849441528320312R), Telerik.Reporting.Drawing.Unit.Mm(3.8099961280822754R))
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox29.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Name = "Tahoma"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "=SUM( Fields.Saldo_Konto_Pobaruva)"
        '
        'j_Vkupno
        '
        Me.j_Vkupno.Format = "{0:N2}"
        Me.j_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(54.6099967956543R), Telerik.Reporting.Drawing.Unit.Mm(1.2700048685073853R))
        Me.j_Vkupno.Name = "j_Vkupno"
        Me.j_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(39.260154724121094R), Telerik.Reporting.Drawing.Unit.Mm(3.8099982738494873R))
        Me.j_Vkupno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_Vkupno.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.j_Vkupno.Style.Font.Bold = True
        Me.j_Vkupno.Style.Font.Name = "Tahoma"
        Me.j_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Vkupno.Value = "Вкупно :"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.3000001907348633R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox29, Me.TextBox24, Me.TextBox23, Me.j_Vkupno})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'rpt_Fin_Kartica_Konti_Print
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

    'Required by the Telerik Reporting designer
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim _PrgVersion As String
        _PrgVersion = My.Settings.Prg_Print_Jazik
        If _PrgVersion = "MKSQ" Then

            J_Titulli.Value = _MKSQ_KarticaNaKonta
            j_Vkupno.Value = _MKSQ_VkupnoLine
            j_BrNalog.Value = _MKSQ_BrNaNalog2Line
            j_Opis.Value = _MKSQ_Opis2Line
            j_Strana.Value = _MKSQ_Strana
            j_Dolzi.Value = _MKSQ_Dolzi2Line
            j_Pobaruva.Value = _MKSQ_Pobaruva2Line
            j_Saldo.Value = _MKSQ_Saldo2Line
            j_Datum.Value = _MKSQ_Data2Line
            j_KontoBR.Value = _MKSQ_KontoLine
            J_EmriKonto.Value = _MKSQ_NazivNaKontoLine
            j_TipNalog.Value = _MKSQ_VrstaNaNalog2Line

        End If
    End Sub

End Class
