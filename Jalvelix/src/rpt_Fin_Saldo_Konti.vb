' Lays out a Telerik report that lists an account's postings, one detail row each, under captions
' printed at the start of every month group. Each month gets debit and credit subtotals, and the
' report ends with debit, credit and balance totals. InitializeComponent builds every section,
' binds RptSQL and places text boxes whose Fields expressions name its columns. The constructor
' runs it first and then, for one print-language setting, replaces the static captions.
Option Compare Text

''' <summary>
''' Postings are grouped by the Saldo_konto_Muaji field, with month subtotals and grand totals. The
''' grand-total balance is Sum(debit) minus Sum(credit), for example 1,500.00 - 400.00 = 1,100.00.
''' </summary>
Public Class rpt_Fin_Saldo_Konti
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Shows the page caption and the page counter: j_Strana starts at 13.84 cm, followed by
    ''' textBox26 (PageNumber), textBox28 (slash) and textBox27 (PageCount).
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' The debit box (TextBox14, at 93.87 mm) and the credit box (TextBox12, at 124.35 mm) sit at
    ''' the same x positions as the month and grand sums, so the totals line up under their columns.
    ''' The 30.48 mm debit box ends exactly where the credit box begins.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Every Fields expression in the report reads its columns from this data source.
    ''' </summary>
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents j_Strana As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents j_ImenaKonto As Telerik.Reporting.TextBox
    Friend WithEvents j_pobaruva As Telerik.Reporting.TextBox
    Friend WithEvents j_Saldo As Telerik.Reporting.TextBox
    Friend WithEvents j_tipnalog As Telerik.Reporting.TextBox
    Friend WithEvents j_Datum As Telerik.Reporting.TextBox
    Friend WithEvents j_Konto As Telerik.Reporting.TextBox
    Friend WithEvents j_Titulli As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox11 prints Saldo_Konto_Saldo exactly as each row supplies it. The report computes a
    ''' balance only in the grand total, not as a running figure.
    ''' </summary>
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents j_BrNalog As Telerik.Reporting.TextBox
    Friend WithEvents j_Opis As Telerik.Reporting.TextBox
    Friend WithEvents j_Dolzi As Telerik.Reporting.TextBox
    ''' <summary>
    ''' As Group1's header, this section prints its captions again at the start of each new
    ''' Saldo_konto_Muaji value.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' For example, a month with debits of 200.00 and 300.00 and one credit of 150.00 shows 500.00
    ''' and 150.00. Unlike the report footer, this section has no balance cell.
    ''' </summary>
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This is the label for the month subtotal row in the group footer.
    ''' </summary>
    Friend WithEvents j_PoMesec As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents pictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents textBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This is the label for the grand-total row in the report footer.
    ''' </summary>
    Friend WithEvents j_Vkupno As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These sums cover every row in the report, so two months whose debits subtotal 500.00 and
    ''' 700.00 give 1,200.00 in TextBox24.
    ''' </summary>
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents t_J_ODDatum As Telerik.Reporting.TextBox
    Friend WithEvents t_DatumOD As Telerik.Reporting.TextBox
    Friend WithEvents t_DatumDo As Telerik.Reporting.TextBox
    Friend WithEvents t_J_DatumDO As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents j_sub As Telerik.Reporting.TextBox
    Friend WithEvents j_sub_Ime As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim ReportParameter1 As Telerik.Reporting.ReportParameter = New Telerik.Reporting.ReportParameter()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.j_PoMesec = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.j_Dolzi = New Telerik.Reporting.TextBox()
        Me.j_Saldo = New Telerik.Reporting.TextBox()
        Me.j_tipnalog = New Telerik.Reporting.TextBox()
        Me.j_Datum = New Telerik.Reporting.TextBox()
        Me.j_BrNalog = New Telerik.Reporting.TextBox()
        Me.j_Opis = New Telerik.Reporting.TextBox()
        Me.j_pobaruva = New Telerik.Reporting.TextBox()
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
        Me.j_ImenaKonto = New Telerik.Reporting.TextBox()
        Me.j_Konto = New Telerik.Reporting.TextBox()
        Me.j_Titulli = New Telerik.Reporting.TextBox()
        Me.pictureBox1 = New Telerik.Reporting.PictureBox()
        Me.textBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.t_J_ODDatum = New Telerik.Reporting.TextBox()
        Me.t_DatumOD = New Telerik.Reporting.TextBox()
        Me.t_DatumDo = New Telerik.Reporting.TextBox()
        Me.t_J_DatumDO = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.j_sub = New Telerik.Reporting.TextBox()
        Me.j_sub_Ime = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.j_Vkupno = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.299999862909317R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox5, Me.j_PoMesec})
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:N2}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(93.872161865234375R), Telerik.Reporting.Drawing.Unit.Mm(1.2700008153915405R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.48000144958496R), Telerik.Reporting.Drawing.Unit.Mm(3.8099982738494873R))
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Sum(Fields.Saldo_Konto_Dolzi)"
        '
        'TextBox5
        '
        Me.TextBox5.Format = "{0:N2}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(124.35416412353516R), Telerik.Reporting.Drawing.Unit.Mm(1.2700008153915405R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.849441528320313R), Telerik.Reporting.Drawing.Unit.Mm(3.8099961280822754R))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Sum(Fields.Saldo_Konto_Pobaruva)"
        '
        'j_PoMesec
        '
        Me.j_PoMesec.Format = "{0:N2}"
        Me.j_PoMesec.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(48.2599983215332R), Telerik.Reporting.Drawing.Unit.Mm(1.2700008153915405R))
        Me.j_PoMesec.Name = "j_PoMesec"
        Me.j_PoMesec.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(45.61015701293945R), Telerik.Reporting.Drawing.Unit.Mm(3.8099982738494873R))
        Me.j_PoMesec.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.j_PoMesec.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.j_PoMesec.Style.Font.Name = "Tahoma"
        Me.j_PoMesec.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_PoMesec.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_PoMesec.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_PoMesec.Value = "По Месец :"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.299999862909317R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Dolzi, Me.j_Saldo, Me.j_tipnalog, Me.j_Datum, Me.j_BrNalog, Me.j_Opis, Me.j_pobaruva})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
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
        'j_tipnalog
        '
        Me.j_tipnalog.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5190093517303467R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_tipnalog.Name = "j_tipnalog"
        Me.j_tipnalog.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2700002193450928R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_tipnalog.Style.Font.Bold = True
        Me.j_tipnalog.Style.Font.Name = "Tahoma"
        Me.j_tipnalog.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_tipnalog.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_tipnalog.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_tipnalog.Value = "Тип. Налог"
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
        'j_pobaruva
        '
        Me.j_pobaruva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.435416221618652R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_pobaruva.Name = "j_pobaruva"
        Me.j_pobaruva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0480000972747803R), Telerik.Reporting.Drawing.Unit.Cm(0.7617998123168945R))
        Me.j_pobaruva.Style.Font.Bold = True
        Me.j_pobaruva.Style.Font.Name = "Tahoma"
        Me.j_pobaruva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_pobaruva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_pobaruva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_pobaruva.Value = "Побарува"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.20003964006900787R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.j_Strana})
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
        'j_Strana
        '
        Me.j_Strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.842999458312988R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.j_Strana.Name = "j_Strana"
        Me.j_Strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6668009757995605R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_Strana.Style.Font.Name = "Tahoma"
        Me.j_Strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Strana.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Strana.Value = "Страна :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2500002086162567R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox19, Me.TextBox20})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(15.190089225769043R), Telerik.Reporting.Drawing.Unit.Mm(1.2700008153915405R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.700000762939453R), Telerik.Reporting.Drawing.Unit.Mm(3.8099982738494873R))
        Me.TextBox10.Style.Font.Name = "Tahoma"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.TextWrap = False
        Me.TextBox10.Value = "=Fields.Saldo_Konto_TipNal"
        '
        'TextBox11
        '
        Me.TextBox11.Format = "{0:N2}"
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(155.0458221435547R), Telerik.Reporting.Drawing.Unit.Mm(1.2700048685073853R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.39441680908203R), Telerik.Reporting.Drawing.Unit.Mm(3.8099961280822754R))
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "=Fields.Saldo_Konto_Saldo"
        '
        'TextBox12
        '
        Me.TextBox12.Format = "{0:N2}"
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(124.35416412353516R), Telerik.Reporting.Drawing.Unit.Mm(1.2700008153915405R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.480003356933594R), Telerik.Reporting.Drawing.Unit.Mm(3.8099961280822754R))
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "=Fields.Saldo_Konto_Pobaruva"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(40.594093322753906R), Telerik.Reporting.Drawing.Unit.Mm(1.2700008153915405R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(53.276058197021484R), Telerik.Reporting.Drawing.Unit.Mm(3.8099982738494873R))
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.TextWrap = False
        Me.TextBox13.Value = "=Fields.Saldo_Konto_Opis"
        '
        'TextBox14
        '
        Me.TextBox14.Format = "{0:N2}"
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(93.872161865234375R), Telerik.Reporting.Drawing.Unit.Mm(1.2700008153915405R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.48000144958496R), Telerik.Reporting.Drawing.Unit.Mm(3.8099982738494873R))
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "=Fields.Saldo_Konto_Dolzi"
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:d}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010066138347610831R), Telerik.Reporting.Drawing.Unit.Mm(1.2700048685073853R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.18708610534668R), Telerik.Reporting.Drawing.Unit.Mm(3.8099982738494873R))
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.TextWrap = False
        Me.TextBox19.Value = "=Fields.Saldo_Konto_Datum"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(27.892091751098633R), Telerik.Reporting.Drawing.Unit.Mm(1.2700048685073853R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.700006484985352R), Telerik.Reporting.Drawing.Unit.Mm(3.8099942207336426R))
        Me.TextBox20.Style.Font.Name = "Tahoma"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.TextWrap = False
        Me.TextBox20.Value = "=Fields.Saldo_Konto_BrNal"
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
        Me.RptSQL.Name = "RptSQL"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(1.2499604225158691R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_ImenaKonto, Me.j_Konto, Me.j_Titulli, Me.pictureBox1, Me.textBox1, Me.TextBox32, Me.TextBox33, Me.t_J_ODDatum, Me.t_DatumOD, Me.t_DatumDo, Me.t_J_DatumDO, Me.TextBox2, Me.TextBox4, Me.j_sub, Me.j_sub_Ime})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.ReportHeaderSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'j_ImenaKonto
        '
        Me.j_ImenaKonto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010066588583867997R), Telerik.Reporting.Drawing.Unit.Cm(1.7934727668762207R))
        Me.j_ImenaKonto.Name = "j_ImenaKonto"
        Me.j_ImenaKonto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6989006996154785R), Telerik.Reporting.Drawing.Unit.Cm(0.38049858808517456R))
        Me.j_ImenaKonto.Style.Font.Name = "Tahoma"
        Me.j_ImenaKonto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_ImenaKonto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_ImenaKonto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_ImenaKonto.Value = "Име на конто :"
        '
        'j_Konto
        '
        Me.j_Konto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010067025141324848R), Telerik.Reporting.Drawing.Unit.Cm(1.412773847579956R))
        Me.j_Konto.Name = "j_Konto"
        Me.j_Konto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.698700428009033R), Telerik.Reporting.Drawing.Unit.Cm(0.38049858808517456R))
        Me.j_Konto.Style.Font.Name = "Tahoma"
        Me.j_Konto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Konto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Konto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Konto.Value = "Конто бр :"
        '
        'j_Titulli
        '
        Me.j_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.38099995255470276R), Telerik.Reporting.Drawing.Unit.Cm(0.634999692440033R))
        Me.j_Titulli.Name = "j_Titulli"
        Me.j_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.287001609802246R), Telerik.Reporting.Drawing.Unit.Cm(0.7620006203651428R))
        Me.j_Titulli.Style.Font.Bold = True
        Me.j_Titulli.Style.Font.Name = "Tahoma"
        Me.j_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.j_Titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Titulli.Value = "КАРТИЦА НА КОНТО"
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.0000791549682617R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.267637848854065R), Telerik.Reporting.Drawing.Unit.Inch(0.7999606132507324R))
        Me.pictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'textBox1
        '
        Me.textBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2381249964237213R), Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R))
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.446000099182129R), Telerik.Reporting.Drawing.Unit.Cm(0.5080001354217529R))
        Me.textBox1.Style.Font.Bold = True
        Me.textBox1.Style.Font.Name = "Tahoma"
        Me.textBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.textBox1.Value = "= Parameters.par_EmriFirme.Value"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.699001312255859R), Telerik.Reporting.Drawing.Unit.Cm(1.3968992233276367R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.317999362945557R), Telerik.Reporting.Drawing.Unit.Cm(0.38049858808517456R))
        Me.TextBox32.Style.Font.Name = "Tahoma"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox32.Value = "=Fields.Saldo_Konto_Konto"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.699000835418701R), Telerik.Reporting.Drawing.Unit.Cm(1.7934727668762207R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.413999557495117R), Telerik.Reporting.Drawing.Unit.Cm(0.38049858808517456R))
        Me.TextBox33.Style.Font.Name = "Tahoma"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox33.Value = "=Fields.Saldo_Konto_Emri"
        '
        't_J_ODDatum
        '
        Me.t_J_ODDatum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.258151054382324R), Telerik.Reporting.Drawing.Unit.Cm(1.0165022611618042R))
        Me.t_J_ODDatum.Name = "t_J_ODDatum"
        Me.t_J_ODDatum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.474199056625366R), Telerik.Reporting.Drawing.Unit.Cm(0.38049858808517456R))
        Me.t_J_ODDatum.Style.Font.Name = "Tahoma"
        Me.t_J_ODDatum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_ODDatum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_ODDatum.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_ODDatum.Value = "Датум ОД :"
        '
        't_DatumOD
        '
        Me.t_DatumOD.Format = "{0:d}"
        Me.t_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.732549667358398R), Telerik.Reporting.Drawing.Unit.Cm(0.9955905675888062R))
        Me.t_DatumOD.Name = "t_DatumOD"
        Me.t_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.396627426147461R), Telerik.Reporting.Drawing.Unit.Cm(0.38049858808517456R))
        Me.t_DatumOD.Style.Font.Name = "Tahoma"
        Me.t_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_DatumOD.Value = " "
        '
        't_DatumDo
        '
        Me.t_DatumDo.Format = "{0:d}"
        Me.t_DatumDo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.732549667358398R), Telerik.Reporting.Drawing.Unit.Cm(1.3762894868850708R))
        Me.t_DatumDo.Name = "t_DatumDo"
        Me.t_DatumDo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.396627426147461R), Telerik.Reporting.Drawing.Unit.Cm(0.38049858808517456R))
        Me.t_DatumDo.Style.Font.Name = "Tahoma"
        Me.t_DatumDo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_DatumDo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_DatumDo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_DatumDo.Value = " "
        '
        't_J_DatumDO
        '
        Me.t_J_DatumDO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.258150100708008R), Telerik.Reporting.Drawing.Unit.Cm(1.3972007036209106R))
        Me.t_J_DatumDO.Name = "t_J_DatumDO"
        Me.t_J_DatumDO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.474199056625366R), Telerik.Reporting.Drawing.Unit.Cm(0.38049858808517456R))
        Me.t_J_DatumDO.Style.Font.Name = "Tahoma"
        Me.t_J_DatumDO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_DatumDO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_DatumDO.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_DatumDO.Value = "Датум ДО :"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.699000835418701R), Telerik.Reporting.Drawing.Unit.Cm(2.554870843887329R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.430174827575684R), Telerik.Reporting.Drawing.Unit.Cm(0.38049858808517456R))
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Value = "=Fields.Saldo_Konto_KontoSubEmri"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.699000835418701R), Telerik.Reporting.Drawing.Unit.Cm(2.1741716861724854R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.318000316619873R), Telerik.Reporting.Drawing.Unit.Cm(0.38049858808517456R))
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Value = "=Fields.Saldo_Konto_KontoSub"
        '
        'j_sub
        '
        Me.j_sub.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.1741716861724854R))
        Me.j_sub.Name = "j_sub"
        Me.j_sub.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.698700428009033R), Telerik.Reporting.Drawing.Unit.Cm(0.38049858808517456R))
        Me.j_sub.Style.Font.Name = "Tahoma"
        Me.j_sub.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_sub.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_sub.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_sub.Value = "СубКонто :"
        '
        'j_sub_Ime
        '
        Me.j_sub_Ime.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5881741046905518R))
        Me.j_sub_Ime.Name = "j_sub_Ime"
        Me.j_sub_Ime.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6989006996154785R), Telerik.Reporting.Drawing.Unit.Cm(0.38049858808517456R))
        Me.j_sub_Ime.Style.Font.Name = "Tahoma"
        Me.j_sub_Ime.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_sub_Ime.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_sub_Ime.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_sub_Ime.Value = "СубКонто Име :"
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
        Me.TextBox23.Value = "= Sum(Fields.Saldo_Konto_Dolzi) - Sum(Fields.Saldo_Konto_Pobaruva)"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N2}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(93.872161865234375R), Telerik.Reporting.Drawing.Unit.Mm(1.2700048685073853R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.48000144958496R), Telerik.Reporting.Drawing.Unit.Mm(3.8099982738494873R))
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Name = "Tahoma"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "= Sum(Fields.Saldo_Konto_Dolzi)"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:N2}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(124.35416412353516R), Telerik.Reporting.Drawing.Unit.Mm(1.2700048685073853R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.849441528320313R), Telerik.Reporting.Drawing.Unit.Mm(3.8099961280822754R))
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox29.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Name = "Tahoma"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= Sum(Fields.Saldo_Konto_Pobaruva)"
        '
        'j_Vkupno
        '
        Me.j_Vkupno.Format = "{0:N2}"
        Me.j_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(48.25999450683594R), Telerik.Reporting.Drawing.Unit.Mm(1.2700048685073853R))
        Me.j_Vkupno.Name = "j_Vkupno"
        Me.j_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(45.61016082763672R), Telerik.Reporting.Drawing.Unit.Mm(3.8099982738494873R))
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
        'rpt_Fin_Saldo_Konti
        '
        Me.DataSource = Me.RptSQL
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Saldo_konto_Muaji"))
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "rpt_Fin_Saldo_Konti"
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.2676773071289063R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' The labels are swapped only after InitializeComponent has run, because that method assigns
    ''' the default text and would overwrite any earlier change.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Only the value "MKSQ" swaps the labels. Under Option Compare Text the match ignores
        ' case. Any other setting keeps the designer's default labels.
        Select Case My.Settings.Prg_Print_Jazik
            Case Is = "MKSQ"
                j_Titulli.Value = Gjuhet_MKSQ._MKSQ_KarticaNaKonta
                j_tipnalog.Value = Gjuhet_MKSQ._MKSQ_VrstaNaNalog2Line
                j_BrNalog.Value = Gjuhet_MKSQ._MKSQ_BrNaNalog2Line
                j_Datum.Value = Gjuhet_MKSQ._MKSQ_DataLine
                j_Opis.Value = Gjuhet_MKSQ._MKSQ_OpisLine
                j_Konto.Value = Gjuhet_MKSQ._MKSQ_KontoLine
                j_ImenaKonto.Value = Gjuhet_MKSQ._MKSQ_NazivNaKontoLine
                j_Dolzi.Value = Gjuhet_MKSQ._MKSQ_Dolzi2Line
                j_pobaruva.Value = Gjuhet_MKSQ._MKSQ_Pobaruva2Line
                j_Vkupno.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
                j_Strana.Value = Gjuhet_MKSQ._MKSQ_Strana
                j_PoMesec.Value = Gjuhet_MKSQ._MKSQ_PoMesec
                j_Saldo.Value = Gjuhet_MKSQ._MKSQ_Saldo2Line
                t_J_ODDatum.Value = Gjuhet_MKSQ._MKSQ_DatumOD
                t_J_DatumDO.Value = Gjuhet_MKSQ._MKSQ_DatumDO
                ' The sub-account captions receive the same strings as j_Konto and j_Opis.
                j_sub.Value = Gjuhet_MKSQ._MKSQ_KontoLine
                j_sub_Ime.Value = Gjuhet_MKSQ._MKSQ_OpisLine
        End Select
    End Sub

End Class
