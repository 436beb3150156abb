Partial Class rpt_Fin_Saldo_konti_browse
    Inherits Telerik.Reporting.Report

    'Required by the designer
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_Fin_Saldo_konti_browse))
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.panel1 = New Telerik.Reporting.Panel()
        Me.pictureBox1 = New Telerik.Reporting.PictureBox()
        Me.j_ImeNaKonoto = New Telerik.Reporting.TextBox()
        Me.j_Saldo = New Telerik.Reporting.TextBox()
        Me.j_Dolzi = New Telerik.Reporting.TextBox()
        Me.j_Pobaruva = New Telerik.Reporting.TextBox()
        Me.j_Konto = New Telerik.Reporting.TextBox()
        Me.j_titulli = New Telerik.Reporting.TextBox()
        Me.j_Do = New Telerik.Reporting.TextBox()
        Me.txt_dataPrej = New Telerik.Reporting.TextBox()
        Me.j_Od = New Telerik.Reporting.TextBox()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.j_strana = New Telerik.Reporting.TextBox()
        Me.txt_dataderi = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txt_analitika_txt = New Telerik.Reporting.TextBox()
        Me.txt_analitika = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(1.3811024427413941R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.panel1, Me.j_Do, Me.txt_dataPrej, Me.j_Od, Me.txt_EmriFirme, Me.textBox28, Me.textBox27, Me.textBox26, Me.j_strana, Me.txt_dataderi})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'panel1
        '
        Me.panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pictureBox1, Me.j_ImeNaKonoto, Me.j_Saldo, Me.j_Dolzi, Me.j_Pobaruva, Me.j_Konto, Me.j_titulli, Me.txt_analitika_txt, Me.txt_analitika})
        Me.panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.023749962449073792R))
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18R), Telerik.Reporting.Drawing.Unit.Cm(3.48425030708313R))
        Me.panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.panel1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1R)
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.7436227798461914R), Telerik.Reporting.Drawing.Unit.Inch(0.20007888972759247R))
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.2676378488540649R), Telerik.Reporting.Drawing.Unit.Inch(0.79996061325073242R))
        Me.pictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'j_ImeNaKonoto
        '
        Me.j_ImeNaKonoto.Format = "{0:d}"
        Me.j_ImeNaKonoto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5002005100250244R), Telerik.Reporting.Drawing.Unit.Cm(2.9762499332427979R))
        Me.j_ImeNaKonoto.Name = "j_ImeNaKonoto"
        Me.j_ImeNaKonoto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.4998002052307129R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.j_ImeNaKonoto.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_ImeNaKonoto.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_ImeNaKonoto.Style.Font.Name = "Tahoma"
        Me.j_ImeNaKonoto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_ImeNaKonoto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_ImeNaKonoto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_ImeNaKonoto.Value = "Име на Конто"
        '
        'j_Saldo
        '
        Me.j_Saldo.Format = ""
        Me.j_Saldo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.872602462768555R), Telerik.Reporting.Drawing.Unit.Cm(2.9762499332427979R))
        Me.j_Saldo.Name = "j_Saldo"
        Me.j_Saldo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9360008239746094R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.j_Saldo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Saldo.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Saldo.Style.Font.Name = "Tahoma"
        Me.j_Saldo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_Saldo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Saldo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Saldo.Value = "Салдо"
        '
        'j_Dolzi
        '
        Me.j_Dolzi.Format = ""
        Me.j_Dolzi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0002012252807617R), Telerik.Reporting.Drawing.Unit.Cm(2.9762499332427979R))
        Me.j_Dolzi.Name = "j_Dolzi"
        Me.j_Dolzi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9360008239746094R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.j_Dolzi.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Dolzi.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Dolzi.Style.Font.Name = "Tahoma"
        Me.j_Dolzi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_Dolzi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Dolzi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Dolzi.Value = "Должи"
        '
        'j_Pobaruva
        '
        Me.j_Pobaruva.Format = ""
        Me.j_Pobaruva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.9364013671875R), Telerik.Reporting.Drawing.Unit.Cm(2.9762499332427979R))
        Me.j_Pobaruva.Name = "j_Pobaruva"
        Me.j_Pobaruva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9360008239746094R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.j_Pobaruva.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Pobaruva.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Pobaruva.Style.Font.Name = "Tahoma"
        Me.j_Pobaruva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_Pobaruva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Pobaruva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Pobaruva.Value = "Побарува"
        '
        'j_Konto
        '
        Me.j_Konto.Format = "{0:d}"
        Me.j_Konto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.9762499332427979R))
        Me.j_Konto.Name = "j_Konto"
        Me.j_Konto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999001026153564R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.j_Konto.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Konto.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Konto.Style.Font.Name = "Tahoma"
        Me.j_Konto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_Konto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Konto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Konto.Value = "Конто"
        '
        'j_titulli
        '
        Me.j_titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.97075760364532471R))
        Me.j_titulli.Name = "j_titulli"
        Me.j_titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.499899864196777R), Telerik.Reporting.Drawing.Unit.Cm(0.5371670126914978R))
        Me.j_titulli.Style.Font.Bold = True
        Me.j_titulli.Style.Font.Name = "Tahoma"
        Me.j_titulli.Value = "Листа на Конта"
        '
        'j_Do
        '
        Me.j_Do.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.034583330154419R))
        Me.j_Do.Name = "j_Do"
        Me.j_Do.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.j_Do.Style.Font.Name = "Tahoma"
        Me.j_Do.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Do.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Do.Value = "До Датум :"
        '
        'txt_dataPrej
        '
        Me.txt_dataPrej.Format = "{0:d}"
        Me.txt_dataPrej.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7836415767669678R), Telerik.Reporting.Drawing.Unit.Cm(1.5583332777023315R))
        Me.txt_dataPrej.Name = "txt_dataPrej"
        Me.txt_dataPrej.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3178005218505859R), Telerik.Reporting.Drawing.Unit.Cm(0.47421017289161682R))
        Me.txt_dataPrej.Style.Font.Name = "Tahoma"
        Me.txt_dataPrej.Value = " "
        '
        'j_Od
        '
        Me.j_Od.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.5318748950958252R))
        Me.j_Od.Name = "j_Od"
        Me.j_Od.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.j_Od.Style.Font.Name = "Tahoma"
        Me.j_Od.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Od.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Od.Value = "Од Датум :"
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.26187494397163391R))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.446000099182129R), Telerik.Reporting.Drawing.Unit.Cm(0.50800013542175293R))
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Style.Font.Name = "Tahoma"
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_EmriFirme.Value = " "
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.808677673339844R), Telerik.Reporting.Drawing.Unit.Cm(0.023749962449073792R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.046804428100586R), Telerik.Reporting.Drawing.Unit.Cm(0.023749962449073792R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76179945468902588R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0413875579834R), Telerik.Reporting.Drawing.Unit.Cm(0.023749962449073792R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76179945468902588R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox26.Value = "= PageNumber"
        '
        'j_strana
        '
        Me.j_strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.023749962449073792R))
        Me.j_strana.Name = "j_strana"
        Me.j_strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.041187047958374R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.j_strana.Style.Font.Name = "Tahoma"
        Me.j_strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_strana.Value = "Страна :"
        '
        'txt_dataderi
        '
        Me.txt_dataderi.Format = "{0:d}"
        Me.txt_dataderi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7836415767669678R), Telerik.Reporting.Drawing.Unit.Cm(2.0320999622344971R))
        Me.txt_dataderi.Name = "txt_dataderi"
        Me.txt_dataderi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3178005218505859R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.txt_dataderi.Style.Font.Name = "Tahoma"
        Me.txt_dataderi.Value = " "
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.20007896423339844R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox8, Me.TextBox11, Me.TextBox10, Me.TextBox9})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(0R)
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:d}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4999001026153564R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Value = "=Fields.Fin_Stav_PocSaldo_KonPlan_Anal_ID"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:d}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5002005100250244R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.4998002052307129R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox8.TextWrap = False
        Me.TextBox8.Value = "=Fields.Anal_Emri"
        '
        'TextBox11
        '
        Me.TextBox11.Format = "{0:N0}"
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.872602462768555R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9360008239746094R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Value = "= Fields.Saldo"
        '
        'TextBox10
        '
        Me.TextBox10.Format = "{0:N0}"
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.9364013671875R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9360008239746094R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.TextBox10.Style.Font.Name = "Tahoma"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Value = "=Fields.Pobaruva"
        '
        'TextBox9
        '
        Me.TextBox9.Format = "{0:N0}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0002012252807617R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9360008239746094R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Value = "=Fields.Dolzi"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.18724356591701508R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox17
        '
        Me.TextBox17.Format = "{0:N0}"
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.872602462768555R), Telerik.Reporting.Drawing.Unit.Cm(0.00020078445959370583R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9360008239746094R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Font.Name = "Tahoma"
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.Value = "= Sum(Fields.Saldo)"
        '
        'TextBox18
        '
        Me.TextBox18.Format = "{0:N0}"
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.9364013671875R), Telerik.Reporting.Drawing.Unit.Cm(0.00020078445959370583R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9360008239746094R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.Value = "= Sum(Fields.Pobaruva)"
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:N0}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0002012252807617R), Telerik.Reporting.Drawing.Unit.Cm(0.00020078445959370583R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9360008239746094R), Telerik.Reporting.Drawing.Unit.Cm(0.50800031423568726R))
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Value = "= Sum(Fields.Dolzi)"
        '
        'RptSQL
        '
        Me.RptSQL.ConnectionString = "Jalvelix.My.MySettings.MYSQLCONNSTR"
        Me.RptSQL.Name = "RptSQL"
        Me.RptSQL.SelectCommand = resources.GetString("RptSQL.SelectCommand")
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.20007917284965515R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.TextBox18, Me.TextBox19})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txt_analitika_txt
        '
        Me.txt_analitika_txt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(2.476250171661377R))
        Me.txt_analitika_txt.Name = "txt_analitika_txt"
        Me.txt_analitika_txt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.txt_analitika_txt.Style.Font.Name = "Tahoma"
        Me.txt_analitika_txt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_analitika_txt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_analitika_txt.Value = "Аналитика :"
        '
        'txt_analitika
        '
        Me.txt_analitika.Format = "{0:d}"
        Me.txt_analitika.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.810300350189209R), Telerik.Reporting.Drawing.Unit.Cm(2.5165503025054932R))
        Me.txt_analitika.Name = "txt_analitika"
        Me.txt_analitika.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.778302192687988R), Telerik.Reporting.Drawing.Unit.Cm(0.4594992995262146R))
        Me.txt_analitika.Style.Font.Name = "Tahoma"
        Me.txt_analitika.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_analitika.Value = " "
        '
        'rpt_Fin_Saldo_konti_browse
        '
        Me.DataSource = Me.RptSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "rpt_Fin_Saldo_konti_browse"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.5R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Cm
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.000001907348633R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents panel1 As Telerik.Reporting.Panel
    Friend WithEvents pictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents j_Do As Telerik.Reporting.TextBox
    Friend WithEvents txt_dataPrej As Telerik.Reporting.TextBox
    Friend WithEvents txt_dataderi As Telerik.Reporting.TextBox
    Friend WithEvents j_Od As Telerik.Reporting.TextBox
    Friend WithEvents j_titulli As Telerik.Reporting.TextBox
    Friend WithEvents txt_EmriFirme As Telerik.Reporting.TextBox
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents j_strana As Telerik.Reporting.TextBox
    Friend WithEvents j_Konto As Telerik.Reporting.TextBox
    Friend WithEvents j_ImeNaKonoto As Telerik.Reporting.TextBox
    Friend WithEvents j_Dolzi As Telerik.Reporting.TextBox
    Friend WithEvents j_Pobaruva As Telerik.Reporting.TextBox
    Friend WithEvents j_Saldo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txt_analitika_txt As Telerik.Reporting.TextBox
    Friend WithEvents txt_analitika As Telerik.Reporting.TextBox
End Class
