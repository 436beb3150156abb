Partial Class Plt_Print_Presmetka_Print_Budget
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for Telerik Reporting designer support
    '''</summary>
    '''<remarks>
    '''Do not modify the contents of this method with the code editor.
    '''</remarks>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Plt_Print_Presmetka_Print_Budget))
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.SQL_RPT = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.t_strana = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.t_edb = New Telerik.Reporting.TextBox()
        Me.txt_FEDB = New Telerik.Reporting.TextBox()
        Me.txt_FAdresa = New Telerik.Reporting.TextBox()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.t_titulli = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.t_neto = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.t_minattrud = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.t_osnbrutoplata = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.t_god = New Telerik.Reporting.TextBox()
        Me.t_mes = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.t_brutoplataa = New Telerik.Reporting.TextBox()
        Me.t_pridonesPIO = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.txt_danOslob = New Telerik.Reporting.TextBox()
        Me.t_danocnoOslob = New Telerik.Reporting.TextBox()
        Me.t_personalenDanok = New Telerik.Reporting.TextBox()
        Me.t_VkupPridonesi = New Telerik.Reporting.TextBox()
        Me.t_pridonesVRB = New Telerik.Reporting.TextBox()
        Me.t_pridonesDZO = New Telerik.Reporting.TextBox()
        Me.t_pridonesZO = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.t_klasenrak = New Telerik.Reporting.TextBox()
        Me.t_kombPar = New Telerik.Reporting.TextBox()
        Me.t_uslovi = New Telerik.Reporting.TextBox()
        Me.t_prekuvermen = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.t_casa = New Telerik.Reporting.TextBox()
        Me.t_koef3 = New Telerik.Reporting.TextBox()
        Me.t_koef2 = New Telerik.Reporting.TextBox()
        Me.t_koef1 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.t_sindikat = New Telerik.Reporting.TextBox()
        Me.t_sudsnazabrana = New Telerik.Reporting.TextBox()
        Me.t_osiguruvanja = New Telerik.Reporting.TextBox()
        Me.t_drugiOdb = New Telerik.Reporting.TextBox()
        Me.t_vkupnoOdb = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.t_sponzorstva = New Telerik.Reporting.TextBox()
        Me.t_NetozaIsplata = New Telerik.Reporting.TextBox()
        Me.t_ime = New Telerik.Reporting.TextBox()
        Me.t_prezime = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.t_datumvrab = New Telerik.Reporting.TextBox()
        Me.t_embg = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.t_mesec = New Telerik.Reporting.TextBox()
        Me.t_godina = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.t_smetka = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.t_deponent = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.t_rabcasovi = New Telerik.Reporting.TextBox()
        Me.t_rabdena = New Telerik.Reporting.TextBox()
        Me.t_rabcasvoBol = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.t_vidBol = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.t_vredbod = New Telerik.Reporting.TextBox()
        Me.t_koefici = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.t_podgotvil = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'SQL_RPT
        '
        Me.SQL_RPT.ConnectionString = "Jalvelix.My.MySettings.jalvelix_system"
        Me.SQL_RPT.Name = "SQL_RPT"
        Me.SQL_RPT.SelectCommand = resources.GetString("SQL_RPT.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(0.19685037434101105R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_strana, Me.textBox26, Me.textBox27, Me.textBox28})
        Me.pageHeader.Name = "pageHeader"
        '
        't_strana
        '
        Me.t_strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.t_strana.Name = "t_strana"
        Me.t_strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0697994232177734R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.t_strana.Style.Font.Name = "Tahoma"
        Me.t_strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_strana.Value = "Страна :"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.170000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Value = "= PageNumber"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.1754150390625R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.93729019165039R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(1.2992128133773804R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_edb, Me.txt_FEDB, Me.txt_FAdresa, Me.txt_EmriFirme, Me.t_titulli, Me.PictureBox1})
        Me.reportHeader.Name = "reportHeader"
        '
        't_edb
        '
        Me.t_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.322916030883789R), Telerik.Reporting.Drawing.Unit.Mm(15.022917747497559R))
        Me.t_edb.Name = "t_edb"
        Me.t_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.908404350280762R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_edb.Value = "ЕДБ :"
        '
        'txt_FEDB
        '
        Me.txt_FEDB.CanGrow = False
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(18.19791603088379R), Telerik.Reporting.Drawing.Unit.Mm(15.022917747497559R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42.9918327331543R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FEDB.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FEDB.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FEDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB.TextWrap = False
        Me.txt_FEDB.Value = "= Fields.Firma_EDB"
        '
        'txt_FAdresa
        '
        Me.txt_FAdresa.CanGrow = False
        Me.txt_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.9999995231628418R), Telerik.Reporting.Drawing.Unit.Mm(7.8791680335998535R))
        Me.txt_FAdresa.Name = "txt_FAdresa"
        Me.txt_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.000000476837158R))
        Me.txt_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FAdresa.TextWrap = False
        Me.txt_FAdresa.Value = "= Fields.Firma_Adresa + '  ' + Fields.Firma_AdresaBr + '   ' + Fields.Firma_Mesto"
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.9999995231628418R), Telerik.Reporting.Drawing.Unit.Mm(0.9999995231628418R))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(5.996999263763428R))
        Me.txt_EmriFirme.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EmriFirme.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Style.Font.Name = "Tahoma"
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_EmriFirme.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_EmriFirme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EmriFirme.Value = "= Fields.Firma_Emri"
        '
        't_titulli
        '
        Me.t_titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(8.999995231628418R), Telerik.Reporting.Drawing.Unit.Mm(20.0R))
        Me.t_titulli.Name = "t_titulli"
        Me.t_titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(107.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(8.999999046325684R))
        Me.t_titulli.Style.Font.Bold = True
        Me.t_titulli.Style.Font.Name = "Tahoma"
        Me.t_titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_titulli.Value = "Пресметка на плата за вработен"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(124.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0009992122650146484R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55.371150970458984R), Telerik.Reporting.Drawing.Unit.Mm(32.99900436401367R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(6.483714580535889R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.t_ime, Me.t_prezime, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.t_datumvrab, Me.t_embg, Me.TextBox8, Me.t_mesec, Me.t_godina, Me.TextBox11, Me.TextBox12, Me.t_smetka, Me.TextBox14, Me.TextBox15, Me.t_deponent, Me.TextBox19, Me.TextBox20, Me.t_rabcasovi, Me.t_rabdena, Me.t_rabcasvoBol, Me.TextBox67, Me.TextBox68, Me.t_vidBol, Me.TextBox86, Me.t_vredbod, Me.t_koefici, Me.TextBox93, Me.TextBox1, Me.TextBox2})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox50, Me.t_neto, Me.TextBox54, Me.t_minattrud, Me.TextBox56, Me.TextBox57, Me.t_osnbrutoplata, Me.TextBox60, Me.TextBox61, Me.t_god, Me.t_mes, Me.TextBox48, Me.t_brutoplataa, Me.t_pridonesPIO, Me.TextBox42, Me.TextBox45, Me.TextBox29, Me.TextBox30, Me.TextBox33, Me.TextBox36, Me.TextBox37, Me.TextBox39, Me.txt_danOslob, Me.t_danocnoOslob, Me.t_personalenDanok, Me.t_VkupPridonesi, Me.t_pridonesVRB, Me.t_pridonesDZO, Me.t_pridonesZO, Me.TextBox41, Me.TextBox46, Me.TextBox47, Me.TextBox43, Me.TextBox44, Me.TextBox17, Me.t_klasenrak, Me.t_kombPar, Me.t_uslovi, Me.t_prekuvermen, Me.TextBox59, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox83, Me.t_casa, Me.t_koef3, Me.t_koef2, Me.t_koef1, Me.TextBox73, Me.t_sindikat, Me.t_sudsnazabrana, Me.t_osiguruvanja, Me.t_drugiOdb, Me.t_vkupnoOdb, Me.TextBox72, Me.TextBox95, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.t_sponzorstva, Me.t_NetozaIsplata})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(3.000000476837158R), Telerik.Reporting.Drawing.Unit.Mm(31.000003814697266R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(169.0R), Telerik.Reporting.Drawing.Unit.Mm(133.68536376953125R))
        Me.Panel1.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox50
        '
        Me.TextBox50.Format = "{0:N0}"
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.29168701171875R), Telerik.Reporting.Drawing.Unit.Mm(94.99998474121094R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "= Fields.Pres_3_7 + Fields.Pres_3_10"
        '
        't_neto
        '
        Me.t_neto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(6.291691780090332R), Telerik.Reporting.Drawing.Unit.Mm(94.99998474121094R))
        Me.t_neto.Name = "t_neto"
        Me.t_neto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(58.70830154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_neto.Style.Font.Bold = True
        Me.t_neto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_neto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_neto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_neto.Value = "Нето :"
        '
        'TextBox54
        '
        Me.TextBox54.Format = "{0:N0}"
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(1.4282349348068237R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "=Fields.Pres_LiVredMinTrud"
        '
        't_minattrud
        '
        Me.t_minattrud.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.2916948795318604R), Telerik.Reporting.Drawing.Unit.Mm(1.4282227754592896R))
        Me.t_minattrud.Name = "t_minattrud"
        Me.t_minattrud.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(44.61669921875R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_minattrud.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_minattrud.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_minattrud.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_minattrud.Value = "Минат труд :"
        '
        'TextBox56
        '
        Me.TextBox56.Format = "{0:N2}"
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(1.4282227754592896R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "= Fields.Pres_LiProcMinTrud"
        '
        'TextBox57
        '
        Me.TextBox57.Format = "{0:N2}"
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(126.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(1.4282349348068237R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.998004913330078R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "%"
        '
        't_osnbrutoplata
        '
        Me.t_osnbrutoplata.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.291694164276123R), Telerik.Reporting.Drawing.Unit.Mm(8.428167343139648R))
        Me.t_osnbrutoplata.Name = "t_osnbrutoplata"
        Me.t_osnbrutoplata.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(86.38338470458984R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_osnbrutoplata.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_osnbrutoplata.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_osnbrutoplata.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_osnbrutoplata.Value = "Основна Бруто Плата :"
        '
        'TextBox60
        '
        Me.TextBox60.Format = "{0:N0}"
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(47.67707443237305R), Telerik.Reporting.Drawing.Unit.Mm(1.4282227754592896R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.999992370605469R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "= Fields.Pres_LiStazGod"
        '
        'TextBox61
        '
        Me.TextBox61.Format = "{0:N0}"
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(71.29169464111328R), Telerik.Reporting.Drawing.Unit.Mm(1.4282227754592896R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.999992370605469R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "= Fields.Pres_LiStazMes"
        '
        't_god
        '
        Me.t_god.Format = "{0:N2}"
        Me.t_god.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(59.679073333740234R), Telerik.Reporting.Drawing.Unit.Mm(1.4282349348068237R))
        Me.t_god.Name = "t_god"
        Me.t_god.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.610617637634277R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_god.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_god.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_god.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_god.Value = "Год."
        '
        't_mes
        '
        Me.t_mes.Format = "{0:N2}"
        Me.t_mes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(84.00399780273438R), Telerik.Reporting.Drawing.Unit.Mm(1.4282227754592896R))
        Me.t_mes.Name = "t_mes"
        Me.t_mes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.99399471282959R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_mes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_mes.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_mes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_mes.Value = "Мес."
        '
        'TextBox48
        '
        Me.TextBox48.Format = "{0:N0}"
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(67.10492706298828R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= Fields.pres_3_45"
        '
        't_brutoplataa
        '
        Me.t_brutoplataa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(6.291691780090332R), Telerik.Reporting.Drawing.Unit.Mm(46.099178314208984R))
        Me.t_brutoplataa.Name = "t_brutoplataa"
        Me.t_brutoplataa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(58.70830154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_brutoplataa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_brutoplataa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_brutoplataa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_brutoplataa.Value = "Бруто Плата :"
        '
        't_pridonesPIO
        '
        Me.t_pridonesPIO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(6.291691780090332R), Telerik.Reporting.Drawing.Unit.Mm(52.09911346435547R))
        Me.t_pridonesPIO.Name = "t_pridonesPIO"
        Me.t_pridonesPIO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(58.70830154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_pridonesPIO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_pridonesPIO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_pridonesPIO.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_pridonesPIO.Value = "Придонес за ПИО :"
        '
        'TextBox42
        '
        Me.TextBox42.Format = "{0:N0}"
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(67.0R), Telerik.Reporting.Drawing.Unit.Mm(52.09911346435547R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "= Fields.Pres_3_15"
        '
        'TextBox45
        '
        Me.TextBox45.Format = "{0:N0}"
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(52.09911346435547R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "= Fields.Pres_3_16"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:N0}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.29168701171875R), Telerik.Reporting.Drawing.Unit.Mm(52.09911346435547R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= Fields.Pres_3_15+ Fields.Pres_3_16"
        '
        'TextBox30
        '
        Me.TextBox30.Format = "{0:N0}"
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.29168701171875R), Telerik.Reporting.Drawing.Unit.Mm(57.1010627746582R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "= Fields.pres_3_40+ Fields.pres_3_41"
        '
        'TextBox33
        '
        Me.TextBox33.Format = "{0:N0}"
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.29168701171875R), Telerik.Reporting.Drawing.Unit.Mm(62.10301208496094R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "= Fields.pres_3_42+ Fields.pres_3_43"
        '
        'TextBox36
        '
        Me.TextBox36.Format = "{0:N0}"
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.29168701171875R), Telerik.Reporting.Drawing.Unit.Mm(67.10492706298828R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "= Fields.pres_3_44+ Fields.pres_3_45"
        '
        'TextBox37
        '
        Me.TextBox37.Format = "{0:N0}"
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.29168701171875R), Telerik.Reporting.Drawing.Unit.Mm(75.09886169433594R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "= Fields.Pres_3_15+ Fields.Pres_3_16+ Fields.pres_3_40+ Fields.pres_3_41+ Field" & _
    "s.pres_3_42+ Fields.pres_3_43+ Fields.pres_3_44+ Fields.pres_3_45"
        '
        'TextBox39
        '
        Me.TextBox39.Format = "{0:N0}"
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.29168701171875R), Telerik.Reporting.Drawing.Unit.Mm(82.09886169433594R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "= Fields.pres_3_46"
        '
        'txt_danOslob
        '
        Me.txt_danOslob.Format = "{0:N0}"
        Me.txt_danOslob.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.29168701171875R), Telerik.Reporting.Drawing.Unit.Mm(89.09683990478516R))
        Me.txt_danOslob.Name = "txt_danOslob"
        Me.txt_danOslob.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.txt_danOslob.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_danOslob.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_danOslob.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_danOslob.Value = "=Fields.Pres_DanOslob"
        '
        't_danocnoOslob
        '
        Me.t_danocnoOslob.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(6.291691780090332R), Telerik.Reporting.Drawing.Unit.Mm(89.09683990478516R))
        Me.t_danocnoOslob.Name = "t_danocnoOslob"
        Me.t_danocnoOslob.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(58.70830154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_danocnoOslob.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_danocnoOslob.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_danocnoOslob.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_danocnoOslob.Value = "Даночно ослободување :"
        '
        't_personalenDanok
        '
        Me.t_personalenDanok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(6.291691780090332R), Telerik.Reporting.Drawing.Unit.Mm(82.09882354736328R))
        Me.t_personalenDanok.Name = "t_personalenDanok"
        Me.t_personalenDanok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(58.70830154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_personalenDanok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_personalenDanok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_personalenDanok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_personalenDanok.Value = "Персонален данок :"
        '
        't_VkupPridonesi
        '
        Me.t_VkupPridonesi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(6.291691780090332R), Telerik.Reporting.Drawing.Unit.Mm(75.09886169433594R))
        Me.t_VkupPridonesi.Name = "t_VkupPridonesi"
        Me.t_VkupPridonesi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(58.70830154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_VkupPridonesi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_VkupPridonesi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_VkupPridonesi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_VkupPridonesi.Value = "Вкупно Придонеси :"
        '
        't_pridonesVRB
        '
        Me.t_pridonesVRB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.291695475578308R), Telerik.Reporting.Drawing.Unit.Mm(67.10492706298828R))
        Me.t_pridonesVRB.Name = "t_pridonesVRB"
        Me.t_pridonesVRB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(63.70829772949219R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_pridonesVRB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_pridonesVRB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_pridonesVRB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_pridonesVRB.Value = "Придонес за вработување :"
        '
        't_pridonesDZO
        '
        Me.t_pridonesDZO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(6.291691780090332R), Telerik.Reporting.Drawing.Unit.Mm(62.10299301147461R))
        Me.t_pridonesDZO.Name = "t_pridonesDZO"
        Me.t_pridonesDZO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(58.70830154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_pridonesDZO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_pridonesDZO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_pridonesDZO.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_pridonesDZO.Value = "Придонес за Доп. ЗО :"
        '
        't_pridonesZO
        '
        Me.t_pridonesZO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(6.291691780090332R), Telerik.Reporting.Drawing.Unit.Mm(57.1010627746582R))
        Me.t_pridonesZO.Name = "t_pridonesZO"
        Me.t_pridonesZO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(58.70830154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_pridonesZO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_pridonesZO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_pridonesZO.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_pridonesZO.Value = "Придонес за ЗО :"
        '
        'TextBox41
        '
        Me.TextBox41.Format = "{0:N0}"
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(67.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(57.1010627746582R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "= Fields.pres_3_40"
        '
        'TextBox46
        '
        Me.TextBox46.Format = "{0:N0}"
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(99.0R), Telerik.Reporting.Drawing.Unit.Mm(57.1010627746582R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= Fields.pres_3_41"
        '
        'TextBox47
        '
        Me.TextBox47.Format = "{0:N0}"
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(99.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(62.10301208496094R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "= Fields.pres_3_43"
        '
        'TextBox43
        '
        Me.TextBox43.Format = "{0:N0}"
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(67.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(62.10301208496094R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "= Fields.pres_3_42"
        '
        'TextBox44
        '
        Me.TextBox44.Format = "{0:N0}"
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(67.0R), Telerik.Reporting.Drawing.Unit.Mm(67.10492706298828R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= Fields.pres_3_44"
        '
        'TextBox17
        '
        Me.TextBox17.Format = "{0:N0}"
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.29168701171875R), Telerik.Reporting.Drawing.Unit.Mm(46.099178314208984R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= Fields.Pres_3_14"
        '
        't_klasenrak
        '
        Me.t_klasenrak.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.9687711000442505R), Telerik.Reporting.Drawing.Unit.Mm(15.000009536743164R))
        Me.t_klasenrak.Name = "t_klasenrak"
        Me.t_klasenrak.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(86.70630645751953R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_klasenrak.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_klasenrak.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_klasenrak.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_klasenrak.Value = "Класен Раководител :"
        '
        't_kombPar
        '
        Me.t_kombPar.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.2916947603225708R), Telerik.Reporting.Drawing.Unit.Mm(22.00001335144043R))
        Me.t_kombPar.Name = "t_kombPar"
        Me.t_kombPar.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(86.70630645751953R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_kombPar.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_kombPar.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_kombPar.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_kombPar.Value = "Комб. паралелки :"
        '
        't_uslovi
        '
        Me.t_uslovi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.2916947603225708R), Telerik.Reporting.Drawing.Unit.Mm(29.000017166137695R))
        Me.t_uslovi.Name = "t_uslovi"
        Me.t_uslovi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(86.70630645751953R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_uslovi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_uslovi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_uslovi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_uslovi.Value = "Услови :"
        '
        't_prekuvermen
        '
        Me.t_prekuvermen.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.2916947603225708R), Telerik.Reporting.Drawing.Unit.Mm(36.00001907348633R))
        Me.t_prekuvermen.Name = "t_prekuvermen"
        Me.t_prekuvermen.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(86.70630645751953R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_prekuvermen.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_prekuvermen.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_prekuvermen.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_prekuvermen.Value = "Прекувремени :"
        '
        'TextBox59
        '
        Me.TextBox59.Format = "{0:N0}"
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(8.428154945373535R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "=Fields.Pres_LiOsnovBrutoPlata"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(139.70419311523438R), Telerik.Reporting.Drawing.Unit.Mm(36.16665267944336R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.29580307006836R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.Value = "=Fields.Pres_F1_PrekuVrIznos"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(139.70419311523438R), Telerik.Reporting.Drawing.Unit.Mm(29.022905349731445R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.29580307006836R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "=Fields.Pres_LiVredUslovi"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(139.70419311523438R), Telerik.Reporting.Drawing.Unit.Mm(22.14373779296875R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.29580307006836R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "=Fields.Pres_LiVredKomP"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(139.70419311523438R), Telerik.Reporting.Drawing.Unit.Mm(14.999988555908203R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.29580307006836R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "=Fields.Pres_LiVredKlasen"
        '
        'TextBox80
        '
        Me.TextBox80.Format = "{0:N4}"
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(90.3812484741211R), Telerik.Reporting.Drawing.Unit.Mm(15.000009536743164R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.618749618530273R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "=Fields.Pres_LiKoefKlasen"
        '
        'TextBox81
        '
        Me.TextBox81.Format = "{0:N4}"
        Me.TextBox81.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(90.64582824707031R), Telerik.Reporting.Drawing.Unit.Mm(22.14375877380371R))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.618749618530273R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "=Fields.Pres_LiKoefKomP"
        '
        'TextBox82
        '
        Me.TextBox82.Format = "{0:N4}"
        Me.TextBox82.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(90.64582824707031R), Telerik.Reporting.Drawing.Unit.Mm(29.022926330566406R))
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.618749618530273R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.Value = "=Fields.Pres_LiKoefUslovi"
        '
        'TextBox83
        '
        Me.TextBox83.Format = "{0:N0}"
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(90.64582824707031R), Telerik.Reporting.Drawing.Unit.Mm(36.16667556762695R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.618749618530273R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "=Fields.Pres_F1_PrekuVrCasovi"
        '
        't_casa
        '
        Me.t_casa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(111.26458740234375R), Telerik.Reporting.Drawing.Unit.Mm(36.16667556762695R))
        Me.t_casa.Name = "t_casa"
        Me.t_casa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.735403060913086R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_casa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_casa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_casa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_casa.Value = "Часа"
        '
        't_koef3
        '
        Me.t_koef3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(111.26458740234375R), Telerik.Reporting.Drawing.Unit.Mm(29.022926330566406R))
        Me.t_koef3.Name = "t_koef3"
        Me.t_koef3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.735403060913086R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_koef3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_koef3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_koef3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_koef3.Value = "коеф."
        '
        't_koef2
        '
        Me.t_koef2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(111.26458740234375R), Telerik.Reporting.Drawing.Unit.Mm(22.14375877380371R))
        Me.t_koef2.Name = "t_koef2"
        Me.t_koef2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.735403060913086R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_koef2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_koef2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_koef2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_koef2.Value = "коеф."
        '
        't_koef1
        '
        Me.t_koef1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(111.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(15.000009536743164R))
        Me.t_koef1.Name = "t_koef1"
        Me.t_koef1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_koef1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_koef1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_koef1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_koef1.Value = "коеф."
        '
        'TextBox73
        '
        Me.TextBox73.Format = "{0:N0}"
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.29168701171875R), Telerik.Reporting.Drawing.Unit.Mm(119.99999237060547R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox73.Style.Font.Bold = True
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "=Fields.pres_3_31"
        '
        't_sindikat
        '
        Me.t_sindikat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.2916942834854126R), Telerik.Reporting.Drawing.Unit.Mm(101.99999237060547R))
        Me.t_sindikat.Name = "t_sindikat"
        Me.t_sindikat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(63.70829772949219R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_sindikat.Style.Font.Bold = False
        Me.t_sindikat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_sindikat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_sindikat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_sindikat.Value = "Синдикат :"
        '
        't_sudsnazabrana
        '
        Me.t_sudsnazabrana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.2916942834854126R), Telerik.Reporting.Drawing.Unit.Mm(112.00395202636719R))
        Me.t_sudsnazabrana.Name = "t_sudsnazabrana"
        Me.t_sudsnazabrana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(63.70829772949219R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_sudsnazabrana.Style.Font.Bold = False
        Me.t_sudsnazabrana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_sudsnazabrana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_sudsnazabrana.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_sudsnazabrana.Value = "Судска Забрана :"
        '
        't_osiguruvanja
        '
        Me.t_osiguruvanja.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.2916942834854126R), Telerik.Reporting.Drawing.Unit.Mm(107.00196838378906R))
        Me.t_osiguruvanja.Name = "t_osiguruvanja"
        Me.t_osiguruvanja.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(63.70829772949219R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_osiguruvanja.Style.Font.Bold = False
        Me.t_osiguruvanja.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_osiguruvanja.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_osiguruvanja.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_osiguruvanja.Value = "Осигурувања :"
        '
        't_drugiOdb
        '
        Me.t_drugiOdb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.2916942834854126R), Telerik.Reporting.Drawing.Unit.Mm(122.00790405273438R))
        Me.t_drugiOdb.Name = "t_drugiOdb"
        Me.t_drugiOdb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(63.70829772949219R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_drugiOdb.Style.Font.Bold = False
        Me.t_drugiOdb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_drugiOdb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_drugiOdb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_drugiOdb.Value = "Други одбитоци :"
        '
        't_vkupnoOdb
        '
        Me.t_vkupnoOdb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(93.09158325195312R), Telerik.Reporting.Drawing.Unit.Mm(104.99995422363281R))
        Me.t_vkupnoOdb.Name = "t_vkupnoOdb"
        Me.t_vkupnoOdb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(47.19809341430664R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_vkupnoOdb.Style.Font.Bold = False
        Me.t_vkupnoOdb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_vkupnoOdb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_vkupnoOdb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_vkupnoOdb.Value = "Вкупно одбитоци :"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(140.29168701171875R), Telerik.Reporting.Drawing.Unit.Mm(104.99996948242188R))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox72.Style.Font.Bold = False
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.Value = "=Fields.Pres_LiOdbVkupno"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(66.0R), Telerik.Reporting.Drawing.Unit.Mm(122.00790405273438R))
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.677080154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox95.Style.Font.Bold = False
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "=Fields.Pres_LiOdbDrug"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(66.0R), Telerik.Reporting.Drawing.Unit.Mm(112.00395202636719R))
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.677080154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox96.Style.Font.Bold = False
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "=Fields.Pres_LiOdbSudZab"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(66.0R), Telerik.Reporting.Drawing.Unit.Mm(107.00196838378906R))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.677080154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox97.Style.Font.Bold = False
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "=Fields.Pres_LiOdbOsig"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(66.0R), Telerik.Reporting.Drawing.Unit.Mm(101.99999237060547R))
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.677080154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox98.Style.Font.Bold = False
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "=Fields.Pres_LiOdbSind"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(66.0R), Telerik.Reporting.Drawing.Unit.Mm(117.00592803955078R))
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.677080154418945R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.TextBox99.Style.Font.Bold = False
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "=Fields.Pres_LiOdbSponz"
        '
        't_sponzorstva
        '
        Me.t_sponzorstva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.2916942834854126R), Telerik.Reporting.Drawing.Unit.Mm(117.00592803955078R))
        Me.t_sponzorstva.Name = "t_sponzorstva"
        Me.t_sponzorstva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(63.70829772949219R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_sponzorstva.Style.Font.Bold = False
        Me.t_sponzorstva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_sponzorstva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_sponzorstva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_sponzorstva.Value = "Спонзорства :"
        '
        't_NetozaIsplata
        '
        Me.t_NetozaIsplata.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(93.09158325195312R), Telerik.Reporting.Drawing.Unit.Mm(119.99999237060547R))
        Me.t_NetozaIsplata.Name = "t_NetozaIsplata"
        Me.t_NetozaIsplata.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(47.19809341430664R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_NetozaIsplata.Style.Font.Bold = False
        Me.t_NetozaIsplata.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_NetozaIsplata.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_NetozaIsplata.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_NetozaIsplata.Value = "Нето за Исплата :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        't_ime
        '
        Me.t_ime.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.3229119777679443R), Telerik.Reporting.Drawing.Unit.Mm(1.0000035762786865R))
        Me.t_ime.Name = "t_ime"
        Me.t_ime.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.677087783813477R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_ime.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_ime.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_ime.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_ime.Value = "Име :"
        '
        't_prezime
        '
        Me.t_prezime.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.3229119777679443R), Telerik.Reporting.Drawing.Unit.Mm(5.002004146575928R))
        Me.t_prezime.Name = "t_prezime"
        Me.t_prezime.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.677087783813477R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_prezime.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_prezime.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_prezime.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_prezime.Value = "Презиме :"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(34.92361068725586R), Telerik.Reporting.Drawing.Unit.Mm(1.0000035762786865R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.76667594909668R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.Vrb_Emri"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(34.92361068725586R), Telerik.Reporting.Drawing.Unit.Mm(5.002004146575928R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.76667594909668R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.Vrb_Mbiemri"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(99.59027862548828R), Telerik.Reporting.Drawing.Unit.Mm(1.0000035762786865R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.76667594909668R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.Vrb_EMBG"
        '
        't_datumvrab
        '
        Me.t_datumvrab.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(67.2693862915039R), Telerik.Reporting.Drawing.Unit.Mm(5.002004146575928R))
        Me.t_datumvrab.Name = "t_datumvrab"
        Me.t_datumvrab.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.320913314819336R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_datumvrab.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_datumvrab.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_datumvrab.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_datumvrab.Value = "Датум враб.:"
        '
        't_embg
        '
        Me.t_embg.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(67.2693862915039R), Telerik.Reporting.Drawing.Unit.Mm(1.0000035762786865R))
        Me.t_embg.Name = "t_embg"
        Me.t_embg.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.320913314819336R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_embg.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_embg.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_embg.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_embg.Value = "ЕМБГ :"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:d}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(99.59027862548828R), Telerik.Reporting.Drawing.Unit.Mm(5.002004146575928R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.76667594909668R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.Vrb_Data_Vrab.Date"
        '
        't_mesec
        '
        Me.t_mesec.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.92361450195312R), Telerik.Reporting.Drawing.Unit.Mm(1.0000035762786865R))
        Me.t_mesec.Name = "t_mesec"
        Me.t_mesec.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.908409118652344R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_mesec.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_mesec.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_mesec.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_mesec.Value = "Месец :"
        '
        't_godina
        '
        Me.t_godina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.92361450195312R), Telerik.Reporting.Drawing.Unit.Mm(5.002004146575928R))
        Me.t_godina.Name = "t_godina"
        Me.t_godina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.908409118652344R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_godina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_godina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_godina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_godina.Value = "Година :"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(155.0R), Telerik.Reporting.Drawing.Unit.Mm(1.0000035762786865R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.443735122680664R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.Pres_1_1"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(155.0R), Telerik.Reporting.Drawing.Unit.Mm(5.002004146575928R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.443735122680664R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= Fields.Pres_1_2"
        '
        't_smetka
        '
        Me.t_smetka.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.3229119777679443R), Telerik.Reporting.Drawing.Unit.Mm(9.00400447845459R))
        Me.t_smetka.Name = "t_smetka"
        Me.t_smetka.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.677087783813477R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_smetka.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_smetka.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_smetka.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_smetka.Value = "Сметка :"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(34.92361068725586R), Telerik.Reporting.Drawing.Unit.Mm(9.00400447845459R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.76667594909668R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= Fields.Vrb_Smetka"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(99.59027862548828R), Telerik.Reporting.Drawing.Unit.Mm(9.00400447845459R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.76667594909668R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= Fields.Vrb_Deponent"
        '
        't_deponent
        '
        Me.t_deponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(67.2693862915039R), Telerik.Reporting.Drawing.Unit.Mm(9.00400447845459R))
        Me.t_deponent.Name = "t_deponent"
        Me.t_deponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.320913314819336R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_deponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_deponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_deponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_deponent.Value = "Депонент :"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(44.999996185302734R), Telerik.Reporting.Drawing.Unit.Mm(20.002004623413086R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "= Fields.Pres_3_6"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(44.999996185302734R), Telerik.Reporting.Drawing.Unit.Mm(16.000003814697266R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "= Fields.Pres_3_5"
        '
        't_rabcasovi
        '
        Me.t_rabcasovi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.322916030883789R), Telerik.Reporting.Drawing.Unit.Mm(20.002004623413086R))
        Me.t_rabcasovi.Name = "t_rabcasovi"
        Me.t_rabcasovi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.677085876464844R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_rabcasovi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_rabcasovi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_rabcasovi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_rabcasovi.Value = "Работни часови :"
        '
        't_rabdena
        '
        Me.t_rabdena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.3229119777679443R), Telerik.Reporting.Drawing.Unit.Mm(16.000003814697266R))
        Me.t_rabdena.Name = "t_rabdena"
        Me.t_rabdena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.677085876464844R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_rabdena.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_rabdena.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_rabdena.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_rabdena.Value = "Работни денови :"
        '
        't_rabcasvoBol
        '
        Me.t_rabcasvoBol.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.322916030883789R), Telerik.Reporting.Drawing.Unit.Mm(24.00400161743164R))
        Me.t_rabcasvoBol.Name = "t_rabcasvoBol"
        Me.t_rabcasvoBol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.677085876464844R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_rabcasvoBol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_rabcasvoBol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_rabcasvoBol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_rabcasvoBol.Value = "Работни часови во болед. :"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(44.999996185302734R), Telerik.Reporting.Drawing.Unit.Mm(24.00400161743164R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.Value = "= Fields.Pres_3_8"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(92.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(24.00400161743164R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(78.90892028808594R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "= Fields.ImeBol"
        '
        't_vidBol
        '
        Me.t_vidBol.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(61.29169464111328R), Telerik.Reporting.Drawing.Unit.Mm(24.00400161743164R))
        Me.t_vidBol.Name = "t_vidBol"
        Me.t_vidBol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.7063045501709R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_vidBol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_vidBol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_vidBol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_vidBol.Value = "Вид болед. :"
        '
        'TextBox86
        '
        Me.TextBox86.Format = "{0:N2}"
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(100.25694274902344R), Telerik.Reporting.Drawing.Unit.Mm(16.000001907348633R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.76667594909668R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "= Fields.Pres_LiVredBod"
        '
        't_vredbod
        '
        Me.t_vredbod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(61.291690826416016R), Telerik.Reporting.Drawing.Unit.Mm(16.000001907348633R))
        Me.t_vredbod.Name = "t_vredbod"
        Me.t_vredbod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(36.29859924316406R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_vredbod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_vredbod.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_vredbod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_vredbod.Value = "Вред. на бод :"
        '
        't_koefici
        '
        Me.t_koefici.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(61.291690826416016R), Telerik.Reporting.Drawing.Unit.Mm(20.002002716064453R))
        Me.t_koefici.Name = "t_koefici"
        Me.t_koefici.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(36.29859924316406R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.t_koefici.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_koefici.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_koefici.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_koefici.Value = "Коефициент :"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(100.25694274902344R), Telerik.Reporting.Drawing.Unit.Mm(20.002002716064453R))
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.76667594909668R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "= Fields.Pres_LiKoef"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.6692911982536316R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_podgotvil, Me.TextBox53})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        't_podgotvil
        '
        Me.t_podgotvil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(107.0R), Telerik.Reporting.Drawing.Unit.Mm(2.9999945163726807R))
        Me.t_podgotvil.Name = "t_podgotvil"
        Me.t_podgotvil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(67.0R), Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475R))
        Me.t_podgotvil.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_podgotvil.Value = "Подготвил,"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(117.6790542602539R), Telerik.Reporting.Drawing.Unit.Mm(9.99998664855957R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(56.32095718383789R), Telerik.Reporting.Drawing.Unit.Mm(6.00000524520874R))
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox53.Value = " "
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(147.0R), Telerik.Reporting.Drawing.Unit.Mm(20.002002716064453R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.004806041717529R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = " % :"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(155.0R), Telerik.Reporting.Drawing.Unit.Mm(20.002002716064453R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.317975044250488R), Telerik.Reporting.Drawing.Unit.Mm(3.999997854232788R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.Vrb_Proc_Plac"
        '
        'Plt_Print_Presmetka_Print_Budget
        '
        Me.DataSource = Me.SQL_RPT
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.reportHeader, Me.detail, Me.ReportFooterSection1})
        Me.Name = "Plt_Print_Presmetka_Print"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R))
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
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.061895847320557R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
