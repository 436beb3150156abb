Partial Class Rpt_Popis_660

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rpt_Popis_660))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.tj_numri = New Telerik.Reporting.TextBox()
        Me.tj_shifra = New Telerik.Reporting.TextBox()
        Me.tj_artikal = New Telerik.Reporting.TextBox()
        Me.tj_nabcena = New Telerik.Reporting.TextBox()
        Me.tj_kol = New Telerik.Reporting.TextBox()
        Me.tj_edmera = New Telerik.Reporting.TextBox()
        Me.tj_prodIzn = New Telerik.Reporting.TextBox()
        Me.tj_prodcena = New Telerik.Reporting.TextBox()
        Me.tj_nabizn = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox25 = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.txt_ODDATUM = New Telerik.Reporting.TextBox()
        Me.tj_data = New Telerik.Reporting.TextBox()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.tj_popisTitulli = New Telerik.Reporting.TextBox()
        Me.tj_edb = New Telerik.Reporting.TextBox()
        Me.txt_EDB = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.tj_prodmesto = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.tj_vkupno = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.23622067272663116R)
        Me.labelsGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox38, Me.TextBox24})
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.PageBreak = Telerik.Reporting.PageBreak.None
        Me.labelsGroupFooterSection.PrintOnEveryPage = True
        Me.labelsGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.labelsGroupFooterSection.Style.Visible = True
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = False
        Me.TextBox38.Format = "{0:N2}"
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.354330539703369R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox38.Multiline = False
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.82677173614501953R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.TextWrap = False
        Me.TextBox38.Value = "=PageExec(""TextBox15"",SUM(Fields.Mat_ST_IN_KEdinCenBezDDV * Fields.Mat_ST_IN_Kol)" & _
            ") "
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = False
        Me.TextBox24.Format = "{0:N2}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.181102275848389R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox24.Multiline = False
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.82677173614501953R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.TextWrap = False
        Me.TextBox24.Value = "=PageExec(""TextBox23"",SUM(Fields.Mat_ST_IN_PCenaBezDDV * Fields.Mat_ST_IN_Kol)" & _
            ") "
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.31496089696884155R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tj_numri, Me.tj_shifra, Me.tj_artikal, Me.tj_nabcena, Me.tj_kol, Me.tj_edmera, Me.tj_prodIzn, Me.tj_prodcena, Me.tj_nabizn})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.labelsGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'tj_numri
        '
        Me.tj_numri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_numri.Name = "tj_numri"
        Me.tj_numri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.43307092785835266R), Telerik.Reporting.Drawing.Unit.Inch(0.31496089696884155R))
        Me.tj_numri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_numri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_numri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_numri.Value = "Ред. бр."
        '
        'tj_shifra
        '
        Me.tj_shifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.43307095766067505R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_shifra.Name = "tj_shifra"
        Me.tj_shifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.66929125785827637R), Telerik.Reporting.Drawing.Unit.Inch(0.31496089696884155R))
        Me.tj_shifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_shifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_shifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_shifra.Value = "Шифра артикал"
        '
        'tj_artikal
        '
        Me.tj_artikal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_artikal.Name = "tj_artikal"
        Me.tj_artikal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.7716536521911621R), Telerik.Reporting.Drawing.Unit.Inch(0.31496089696884155R))
        Me.tj_artikal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_artikal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_artikal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_artikal.Value = "Име на Артикал"
        '
        'tj_nabcena
        '
        Me.tj_nabcena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.8976380825042725R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_nabcena.Name = "tj_nabcena"
        Me.tj_nabcena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.70866155624389648R), Telerik.Reporting.Drawing.Unit.Inch(0.31496089696884155R))
        Me.tj_nabcena.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_nabcena.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_nabcena.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_nabcena.Value = "Наб Цена"
        '
        'tj_kol
        '
        Me.tj_kol.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.3464565277099609R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_kol.Name = "tj_kol"
        Me.tj_kol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5511813759803772R), Telerik.Reporting.Drawing.Unit.Inch(0.31496089696884155R))
        Me.tj_kol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_kol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_kol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_kol.Value = "Коли чина"
        '
        'tj_edmera
        '
        Me.tj_edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.8740158081054688R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_edmera.Name = "tj_edmera"
        Me.tj_edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4724406898021698R), Telerik.Reporting.Drawing.Unit.Inch(0.31496089696884155R))
        Me.tj_edmera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_edmera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_edmera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_edmera.Value = "Ед. Мера"
        '
        'tj_prodIzn
        '
        Me.tj_prodIzn.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.181102275848389R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_prodIzn.Name = "tj_prodIzn"
        Me.tj_prodIzn.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.82999998331069946R), Telerik.Reporting.Drawing.Unit.Inch(0.31000000238418579R))
        Me.tj_prodIzn.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_prodIzn.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_prodIzn.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_prodIzn.Value = "Износ Прод."
        '
        'tj_prodcena
        '
        Me.tj_prodcena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.6062994003295898R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_prodcena.Name = "tj_prodcena"
        Me.tj_prodcena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.74803107976913452R), Telerik.Reporting.Drawing.Unit.Inch(0.31000000238418579R))
        Me.tj_prodcena.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_prodcena.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_prodcena.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_prodcena.Value = "Прод Цена"
        '
        'tj_nabizn
        '
        Me.tj_nabizn.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.354330539703369R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_nabizn.Name = "tj_nabizn"
        Me.tj_nabizn.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.82999998331069946R), Telerik.Reporting.Drawing.Unit.Inch(0.31000000238418579R))
        Me.tj_nabizn.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_nabizn.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.tj_nabizn.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_nabizn.Value = "Износ Наб."
        '
        'RPT_SQL
        '
        Me.RPT_SQL.ConnectionString = "Jalvelix.My.MySettings.Lokal_Test_Firma"
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.SelectCommand = "SELECT mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, (SELECT CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')) from art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra) AS EMRI, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_Datum, mat_stavki_in.Mat_ST_IN_Pr1, (SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = mat_stavki_in.Mat_ST_IN_Pr1) AS KONTO, mat_stavki_in.Mat_ST_IN_PCenaBezDDV FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_TipDok = '663300' AND mat_stavki_in.Mat_ST_IN_Pr1 = @OE"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(0.15748031437397003R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.textBox25})
        Me.pageHeader.Name = "pageHeader"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.863750457763672R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.101875305175781R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76179945468902588R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.096458435058594R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76179945468902588R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Value = "= PageNumber"
        '
        'textBox25
        '
        Me.textBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox25.Name = "textBox25"
        Me.textBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2697997093200684R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox25.Style.Font.Name = "Tahoma"
        Me.textBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox25.Value = "Страна :"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(1.0629922151565552R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_ODDATUM, Me.tj_data, Me.txt_EmriFirme, Me.PictureBox1, Me.tj_popisTitulli, Me.tj_edb, Me.txt_EDB, Me.TextBox21, Me.tj_prodmesto, Me.TextBox6})
        Me.reportHeader.Name = "reportHeader"
        '
        'txt_ODDATUM
        '
        Me.txt_ODDATUM.Format = "{0:d}"
        Me.txt_ODDATUM.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(104.0R), Telerik.Reporting.Drawing.Unit.Mm(16.0R))
        Me.txt_ODDATUM.Name = "txt_ODDATUM"
        Me.txt_ODDATUM.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.999994277954102R), Telerik.Reporting.Drawing.Unit.Mm(6.0000009536743164R))
        Me.txt_ODDATUM.Style.Font.Bold = True
        Me.txt_ODDATUM.Style.Font.Name = "Tahoma"
        Me.txt_ODDATUM.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_ODDATUM.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ODDATUM.Value = "= Fields.Mat_ST_IN_Datum.Date.Date"
        '
        'tj_data
        '
        Me.tj_data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(77.806251525878906R), Telerik.Reporting.Drawing.Unit.Mm(16.0R))
        Me.tj_data.Name = "tj_data"
        Me.tj_data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.0R), Telerik.Reporting.Drawing.Unit.Mm(6.0000009536743164R))
        Me.tj_data.Style.Font.Bold = True
        Me.tj_data.Style.Font.Name = "Tahoma"
        Me.tj_data.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.tj_data.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_data.Value = "Од датум :"
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(5.9969992637634277R))
        Me.txt_EmriFirme.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EmriFirme.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Style.Font.Name = "Tahoma"
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_EmriFirme.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_EmriFirme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EmriFirme.Value = "TextBox1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(134.0R), Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.37115478515625R), Telerik.Reporting.Drawing.Unit.Mm(23.920003890991211R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'tj_popisTitulli
        '
        Me.tj_popisTitulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.0R), Telerik.Reporting.Drawing.Unit.Mm(8.999999046325684R))
        Me.tj_popisTitulli.Name = "tj_popisTitulli"
        Me.tj_popisTitulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(41.997997283935547R), Telerik.Reporting.Drawing.Unit.Mm(6.0000009536743164R))
        Me.tj_popisTitulli.Style.Font.Bold = True
        Me.tj_popisTitulli.Style.Font.Name = "Tahoma"
        Me.tj_popisTitulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.tj_popisTitulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_popisTitulli.Value = "ПОПИСНА ЛИСТА"
        '
        'tj_edb
        '
        Me.tj_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.039370112121105194R), Telerik.Reporting.Drawing.Unit.Inch(0.35433068871498108R))
        Me.tj_edb.Name = "tj_edb"
        Me.tj_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.86614173650741577R), Telerik.Reporting.Drawing.Unit.Inch(0.15748034417629242R))
        Me.tj_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tj_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_edb.Value = "ЕДБ :"
        '
        'txt_EDB
        '
        Me.txt_EDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.90551185607910156R), Telerik.Reporting.Drawing.Unit.Inch(0.35433068871498108R))
        Me.txt_EDB.Name = "txt_EDB"
        Me.txt_EDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.4960629940032959R), Telerik.Reporting.Drawing.Unit.Inch(0.15748034417629242R))
        Me.txt_EDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_EDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_EDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EDB.Value = "ЕДБ :"
        '
        'TextBox21
        '
        Me.TextBox21.Format = "{0}"
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.90551185607910156R), Telerik.Reporting.Drawing.Unit.Inch(0.5118110179901123R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.4960629940032959R), Telerik.Reporting.Drawing.Unit.Inch(0.15748034417629242R))
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= Fields.Mat_ST_IN_Pr1"
        '
        'tj_prodmesto
        '
        Me.tj_prodmesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.039370112121105194R), Telerik.Reporting.Drawing.Unit.Inch(0.5118110179901123R))
        Me.tj_prodmesto.Name = "tj_prodmesto"
        Me.tj_prodmesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.86614173650741577R), Telerik.Reporting.Drawing.Unit.Inch(0.15748034417629242R))
        Me.tj_prodmesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_prodmesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tj_prodmesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_prodmesto.Value = "Прод. Место :"
        '
        'TextBox6
        '
        Me.TextBox6.Format = "{0}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.039370112121105194R), Telerik.Reporting.Drawing.Unit.Inch(0.70866137742996216R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.9133858680725098R), Telerik.Reporting.Drawing.Unit.Inch(0.15748034417629242R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.KONTO"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.23622004687786102R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox5, Me.TextBox15, Me.TextBox23})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Format = "{0:N2}"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.3464565277099609R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox1.Multiline = False
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5511813759803772R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.TextWrap = False
        Me.TextBox1.Value = "= Fields.Mat_ST_IN_Kol"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Format = "{0:N2}"
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.8976380825042725R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox2.Multiline = False
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.70866143703460693R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.TextWrap = False
        Me.TextBox2.Value = "= Fields.Mat_ST_IN_KEdinCenBezDDV"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Format = "{0:N2}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.6062994003295898R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox3.Multiline = False
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.74803131818771362R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.TextWrap = False
        Me.TextBox3.Value = "= Fields.Mat_ST_IN_PCenaBezDDV"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.Format = "{0}"
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox7.Multiline = False
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.7716536521911621R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.TextWrap = False
        Me.TextBox7.Value = "= Fields.EMRI"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.Format = "{0}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.43307092785835266R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox8.Multiline = False
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.66929125785827637R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.TextWrap = False
        Me.TextBox8.Value = "= Fields.Mat_ST_IN_Sifra"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.Format = "{0:N0}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox9.Multiline = False
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.43307092785835266R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.TextWrap = False
        Me.TextBox9.Value = "= Fields.Mat_ST_IN_Rbr"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Format = "{0:N2}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.8740158081054688R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox5.Multiline = False
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.47194880247116089R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.TextWrap = False
        Me.TextBox5.Value = "= Fields.Mat_ST_IN_EdMera"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.Format = "{0:N2}"
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.354330539703369R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox15.Multiline = False
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.82677173614501953R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.TextWrap = False
        Me.TextBox15.Value = "= Fields.Mat_ST_IN_KEdinCenBezDDV * Fields.Mat_ST_IN_Kol"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = False
        Me.TextBox23.Format = "{0:N2}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.181102752685547R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox23.Multiline = False
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.82677173614501953R), Telerik.Reporting.Drawing.Unit.Inch(0.23622003197669983R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.TextWrap = False
        Me.TextBox23.Value = "= Fields.Mat_ST_IN_PCenaBezDDV * Fields.Mat_ST_IN_Kol"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.24893294274806976R)
        Me.PageFooterSection1.Name = "PageFooterSection1"
        Me.PageFooterSection1.Style.Visible = False
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2755904793739319R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox20, Me.tj_vkupno, Me.TextBox29})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        Me.TextBox20.Format = "{0:N2}"
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.354330539703369R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox20.Multiline = False
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8267717957496643R), Telerik.Reporting.Drawing.Unit.Inch(0.26287734508514404R))
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.TextWrap = False
        Me.TextBox20.Value = "=SUM(Fields.Mat_ST_IN_KEdinCenBezDDV * Fields.Mat_ST_IN_Kol) "
        '
        'tj_vkupno
        '
        Me.tj_vkupno.CanGrow = False
        Me.tj_vkupno.Format = "{0:N2}"
        Me.tj_vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.9763782024383545R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.tj_vkupno.Multiline = False
        Me.tj_vkupno.Name = "tj_vkupno"
        Me.tj_vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.377953290939331R), Telerik.Reporting.Drawing.Unit.Inch(0.2755904495716095R))
        Me.tj_vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.tj_vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tj_vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tj_vkupno.TextWrap = False
        Me.tj_vkupno.Value = "Вкупно :"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = False
        Me.TextBox29.Format = "{0:N2}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.181102275848389R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox29.Multiline = False
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8267717957496643R), Telerik.Reporting.Drawing.Unit.Inch(0.26287734508514404R))
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.TextWrap = False
        Me.TextBox29.Value = "=SUM(Fields.Mat_ST_IN_PCenaBezDDV * Fields.Mat_ST_IN_Kol) "
        '
        'Rpt_Popis_660
        '
        Me.DataSource = Me.RPT_SQL
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FooterWithHeader
        Group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.reportHeader, Me.detail, Me.PageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "RPT_Mat_ETKNIGA"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule4.Style.Color = System.Drawing.Color.Black
        StyleRule4.Style.Font.Bold = True
        StyleRule4.Style.Font.Italic = False
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        StyleRule4.Style.Font.Strikeout = False
        StyleRule4.Style.Font.Underline = False
        StyleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        StyleRule5.Style.Color = System.Drawing.Color.Black
        StyleRule5.Style.Font.Name = "Tahoma"
        StyleRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        StyleRule1.Style.Font.Name = "Tahoma"
        StyleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        StyleRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        StyleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule4, StyleRule5, StyleRule1, StyleRule2})
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Inch
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.047244548797607R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents textBox25 As Telerik.Reporting.TextBox
    Friend WithEvents txt_ODDATUM As Telerik.Reporting.TextBox
    Friend WithEvents tj_data As Telerik.Reporting.TextBox
    Friend WithEvents txt_EmriFirme As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents tj_popisTitulli As Telerik.Reporting.TextBox
    Friend WithEvents tj_numri As Telerik.Reporting.TextBox
    Friend WithEvents tj_shifra As Telerik.Reporting.TextBox
    Friend WithEvents tj_artikal As Telerik.Reporting.TextBox
    Friend WithEvents tj_nabcena As Telerik.Reporting.TextBox
    Friend WithEvents tj_kol As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents tj_edb As Telerik.Reporting.TextBox
    Friend WithEvents txt_EDB As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents tj_prodmesto As Telerik.Reporting.TextBox
    Friend WithEvents PageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents tj_vkupno As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents tj_edmera As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents tj_prodIzn As Telerik.Reporting.TextBox
    Friend WithEvents tj_prodcena As Telerik.Reporting.TextBox
    Friend WithEvents tj_nabizn As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
End Class
