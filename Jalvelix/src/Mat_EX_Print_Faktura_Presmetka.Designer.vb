Partial Class Mat_EX_Print_Faktura_Presmetka
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.RpT_Normativ_Sasia_Faktura1 = New Jalvelix.RPT_Normativ_Sasia_Faktura()
        Me.t_J_IznosSoDDV = New Telerik.Reporting.TextBox()
        Me.t_J_CenasoDDV = New Telerik.Reporting.TextBox()
        Me.T_j_ddvvREDNOST = New Telerik.Reporting.TextBox()
        Me.T_j_ddv = New Telerik.Reporting.TextBox()
        Me.t_J_rabat = New Telerik.Reporting.TextBox()
        Me.t_J_cenabezddv = New Telerik.Reporting.TextBox()
        Me.t_J_imenuvanje = New Telerik.Reporting.TextBox()
        Me.t_J_kolicina = New Telerik.Reporting.TextBox()
        Me.T_J_RBR = New Telerik.Reporting.TextBox()
        Me.t_J_Sifra = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txt_rbr = New Telerik.Reporting.TextBox()
        Me.txt_rbrShifra = New Telerik.Reporting.TextBox()
        Me.txt_kolicina = New Telerik.Reporting.TextBox()
        Me.txt_nazivArt = New Telerik.Reporting.TextBox()
        Me.t_nabcenaBezDDV = New Telerik.Reporting.TextBox()
        Me.t_nabIznosBezDDV = New Telerik.Reporting.TextBox()
        Me.t_ddv = New Telerik.Reporting.TextBox()
        Me.t_ProdCenaBezDDV = New Telerik.Reporting.TextBox()
        Me.t_ProdCenaSoDDV = New Telerik.Reporting.TextBox()
        Me.t_IznosSoDDV = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.PicMemo = New Telerik.Reporting.PictureBox()
        Me.t_FEmriFirmes = New Telerik.Reporting.TextBox()
        Me.t_FAdresa = New Telerik.Reporting.TextBox()
        Me.t_Femail = New Telerik.Reporting.TextBox()
        Me.t_fZiro = New Telerik.Reporting.TextBox()
        Me.t_JZiro = New Telerik.Reporting.TextBox()
        Me.t_ziro2 = New Telerik.Reporting.TextBox()
        Me.t_JDeponent = New Telerik.Reporting.TextBox()
        Me.txt_FEDB = New Telerik.Reporting.TextBox()
        Me.j_edb = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.Panel_Klient = New Telerik.Reporting.Panel()
        Me.txt_opis = New Telerik.Reporting.TextBox()
        Me.t_J_Opis = New Telerik.Reporting.TextBox()
        Me.t_JKupuvac = New Telerik.Reporting.TextBox()
        Me.txt_KupKonto = New Telerik.Reporting.TextBox()
        Me.t_J_interenBr = New Telerik.Reporting.TextBox()
        Me.txt_KupVendiTel = New Telerik.Reporting.TextBox()
        Me.txt_KupAdresa = New Telerik.Reporting.TextBox()
        Me.txt_KupEmri = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.t_FIban = New Telerik.Reporting.TextBox()
        Me.t_FSwift = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.t_depo1 = New Telerik.Reporting.TextBox()
        Me.t_depo2 = New Telerik.Reporting.TextBox()
        Me.Panel_Info = New Telerik.Reporting.Panel()
        Me.t_J_NazivDok = New Telerik.Reporting.TextBox()
        Me.txt_DatumOD = New Telerik.Reporting.TextBox()
        Me.t_J_Data = New Telerik.Reporting.TextBox()
        Me.t_J_Rok = New Telerik.Reporting.TextBox()
        Me.txt_Rok = New Telerik.Reporting.TextBox()
        Me.t_J_Dospeva = New Telerik.Reporting.TextBox()
        Me.txt_DatumDO = New Telerik.Reporting.TextBox()
        Me.t_j_dena = New Telerik.Reporting.TextBox()
        Me.txt_BrDOK = New Telerik.Reporting.TextBox()
        Me.t_J_interBr = New Telerik.Reporting.TextBox()
        Me.txt_gui = New Telerik.Reporting.TextBox()
        Me.txt_FakturaBr = New Telerik.Reporting.TextBox()
        Me.t_izdadenoOd = New Telerik.Reporting.TextBox()
        Me.t_J_IzdadenoOd = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.n_iznos18 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.n_iznos18ddv = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.n_iznos5ddv = New Telerik.Reporting.TextBox()
        Me.n_Izn5 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.SubReport1 = New Telerik.Reporting.SubReport()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        CType(Me.RpT_Normativ_Sasia_Faktura1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'RpT_Normativ_Sasia_Faktura1
        '
        Me.RpT_Normativ_Sasia_Faktura1.Name = "RPT_Normativ_Sasia_Faktura"
        '
        't_J_IznosSoDDV
        '
        Me.t_J_IznosSoDDV.CanShrink = true
        Me.t_J_IznosSoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(164.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(0.0030252244323492048R))
        Me.t_J_IznosSoDDV.Name = "t_J_IznosSoDDV"
        Me.t_J_IznosSoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20.000017166137695R), Telerik.Reporting.Drawing.Unit.Mm(8.0000076293945313R))
        Me.t_J_IznosSoDDV.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_IznosSoDDV.Style.Font.Bold = true
        Me.t_J_IznosSoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_IznosSoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_IznosSoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_IznosSoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_IznosSoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_IznosSoDDV.Value = "Износ со ДДВ"
        '
        't_J_CenasoDDV
        '
        Me.t_J_CenasoDDV.CanShrink = true
        Me.t_J_CenasoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(148.99798583984375R), Telerik.Reporting.Drawing.Unit.Mm(0.0040372209623456R))
        Me.t_J_CenasoDDV.Name = "t_J_CenasoDDV"
        Me.t_J_CenasoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.000014305114746R), Telerik.Reporting.Drawing.Unit.Mm(8.0000076293945313R))
        Me.t_J_CenasoDDV.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_CenasoDDV.Style.Font.Bold = true
        Me.t_J_CenasoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_CenasoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_CenasoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_CenasoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_CenasoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_CenasoDDV.Value = "ДДВ"
        '
        'T_j_ddvvREDNOST
        '
        Me.T_j_ddvvREDNOST.CanShrink = true
        Me.T_j_ddvvREDNOST.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(133.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(0.0030252244323492048R))
        Me.T_j_ddvvREDNOST.Name = "T_j_ddvvREDNOST"
        Me.T_j_ddvvREDNOST.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.996993064880371R), Telerik.Reporting.Drawing.Unit.Mm(8.0000076293945313R))
        Me.T_j_ddvvREDNOST.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T_j_ddvvREDNOST.Style.Font.Bold = true
        Me.T_j_ddvvREDNOST.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.T_j_ddvvREDNOST.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_j_ddvvREDNOST.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_j_ddvvREDNOST.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_j_ddvvREDNOST.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_j_ddvvREDNOST.Value = "Цена без ДДВ"
        '
        'T_j_ddv
        '
        Me.T_j_ddv.CanShrink = true
        Me.T_j_ddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.9959945678711R), Telerik.Reporting.Drawing.Unit.Mm(0.0030252244323492048R))
        Me.T_j_ddv.Name = "T_j_ddv"
        Me.T_j_ddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.0009894371032715R), Telerik.Reporting.Drawing.Unit.Mm(8.0000076293945313R))
        Me.T_j_ddv.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T_j_ddv.Style.Font.Bold = true
        Me.T_j_ddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.T_j_ddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_j_ddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_j_ddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_j_ddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_j_ddv.Value = "ДДВ %"
        '
        't_J_rabat
        '
        Me.t_J_rabat.CanShrink = true
        Me.t_J_rabat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(105.99701690673828R), Telerik.Reporting.Drawing.Unit.Mm(0.0030252244323492048R))
        Me.t_J_rabat.Name = "t_J_rabat"
        Me.t_J_rabat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.996990203857422R), Telerik.Reporting.Drawing.Unit.Mm(8.0000076293945313R))
        Me.t_J_rabat.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_rabat.Style.Font.Bold = true
        Me.t_J_rabat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_rabat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_rabat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_rabat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_rabat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_rabat.Value = "Набавен Износ без ДДВ"
        '
        't_J_cenabezddv
        '
        Me.t_J_cenabezddv.CanShrink = true
        Me.t_J_cenabezddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(87.99500274658203R), Telerik.Reporting.Drawing.Unit.Mm(0.0030252244323492048R))
        Me.t_J_cenabezddv.Name = "t_J_cenabezddv"
        Me.t_J_cenabezddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(8.0000076293945313R))
        Me.t_J_cenabezddv.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_cenabezddv.Style.Font.Bold = true
        Me.t_J_cenabezddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_cenabezddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_cenabezddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_cenabezddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_cenabezddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_cenabezddv.Value = "Набавна Цена без ДДВ"
        '
        't_J_imenuvanje
        '
        Me.t_J_imenuvanje.CanShrink = true
        Me.t_J_imenuvanje.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(24.99700927734375R), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663R))
        Me.t_J_imenuvanje.Name = "t_J_imenuvanje"
        Me.t_J_imenuvanje.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(50.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(8.0000076293945313R))
        Me.t_J_imenuvanje.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_imenuvanje.Style.Font.Bold = true
        Me.t_J_imenuvanje.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_imenuvanje.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_imenuvanje.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_imenuvanje.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_imenuvanje.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_imenuvanje.Value = "Именување"
        '
        't_J_kolicina
        '
        Me.t_J_kolicina.CanShrink = true
        Me.t_J_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75.99500274658203R), Telerik.Reporting.Drawing.Unit.Mm(0.0030252244323492048R))
        Me.t_J_kolicina.Name = "t_J_kolicina"
        Me.t_J_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.99799919128418R), Telerik.Reporting.Drawing.Unit.Mm(8.0000076293945313R))
        Me.t_J_kolicina.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_kolicina.Style.Font.Bold = true
        Me.t_J_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_kolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_kolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_kolicina.Value = "Коли-чина"
        '
        'T_J_RBR
        '
        Me.T_J_RBR.CanShrink = true
        Me.T_J_RBR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663R))
        Me.T_J_RBR.Name = "T_J_RBR"
        Me.T_J_RBR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0R), Telerik.Reporting.Drawing.Unit.Mm(8.0000076293945313R))
        Me.T_J_RBR.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T_J_RBR.Style.Font.Bold = true
        Me.T_J_RBR.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.T_J_RBR.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_J_RBR.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_J_RBR.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_J_RBR.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_J_RBR.Value = "Ред. Бр."
        '
        't_J_Sifra
        '
        Me.t_J_Sifra.CanShrink = true
        Me.t_J_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.0010099411010742R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.t_J_Sifra.Name = "t_J_Sifra"
        Me.t_J_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.993995666503906R), Telerik.Reporting.Drawing.Unit.Mm(8.0000076293945313R))
        Me.t_J_Sifra.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_Sifra.Style.Font.Bold = true
        Me.t_J_Sifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Sifra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Sifra.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Sifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Sifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Sifra.Value = "Шифра" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.30009999871253967R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2, Me.TextBox3})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.00010002215276472270R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000017166137695R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Value = "= PageNumber"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.200199127197266R), Telerik.Reporting.Drawing.Unit.Cm(0.00010002215276472270R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000017166137695R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Value = "= PageCount"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.000200271606445R), Telerik.Reporting.Drawing.Unit.Cm(0.00010002215276472270R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.19979955255985260R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Value = "/"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.47430306673049927R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_rbr, Me.txt_rbrShifra, Me.txt_kolicina, Me.txt_nazivArt, Me.t_nabcenaBezDDV, Me.t_nabIznosBezDDV, Me.t_ddv, Me.t_ProdCenaBezDDV, Me.t_ProdCenaSoDDV, Me.t_IznosSoDDV})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txt_rbr
        '
        Me.txt_rbr.CanShrink = true
        Me.txt_rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010002215858548880R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_rbr.Name = "txt_rbr"
        Me.txt_rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0R), Telerik.Reporting.Drawing.Unit.Mm(4.7410364151000977R))
        Me.txt_rbr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_rbr.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbr.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbr.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbr.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rbr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rbr.Value = "=Fields.Mat_Stavki_Out_Rbr"
        '
        'txt_rbrShifra
        '
        Me.txt_rbrShifra.CanShrink = true
        Me.txt_rbrShifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.0030002593994141R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_rbrShifra.Name = "txt_rbrShifra"
        Me.txt_rbrShifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.993995666503906R), Telerik.Reporting.Drawing.Unit.Mm(4.7410364151000977R))
        Me.txt_rbrShifra.Style.Font.Bold = false
        Me.txt_rbrShifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_rbrShifra.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbrShifra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbrShifra.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbrShifra.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbrShifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rbrShifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rbrShifra.Value = "=Fields.Mat_Stavki_Out_Sifra"
        '
        'txt_kolicina
        '
        Me.txt_kolicina.CanShrink = true
        Me.txt_kolicina.Format = "{0:N2}"
        Me.txt_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75.996994018554688R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.txt_kolicina.Name = "txt_kolicina"
        Me.txt_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.99799919128418R), Telerik.Reporting.Drawing.Unit.Mm(4.7410364151000977R))
        Me.txt_kolicina.Style.Font.Bold = false
        Me.txt_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_kolicina.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_kolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_kolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_kolicina.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_kolicina.Value = "=Fields.Mat_Stavki_Out_Kolicina"
        '
        'txt_nazivArt
        '
        Me.txt_nazivArt.CanShrink = true
        Me.txt_nazivArt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(24.998998641967773R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_nazivArt.Name = "txt_nazivArt"
        Me.txt_nazivArt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(50.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.7410364151000977R))
        Me.txt_nazivArt.Style.Font.Bold = false
        Me.txt_nazivArt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_nazivArt.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_nazivArt.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_nazivArt.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_nazivArt.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_nazivArt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_nazivArt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_nazivArt.Value = "=Fields.Mat_Stavki_Out_Naziv"
        '
        't_nabcenaBezDDV
        '
        Me.t_nabcenaBezDDV.CanShrink = true
        Me.t_nabcenaBezDDV.Format = "{0:N2}"
        Me.t_nabcenaBezDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(87.996994018554688R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_nabcenaBezDDV.Name = "t_nabcenaBezDDV"
        Me.t_nabcenaBezDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(4.7410364151000977R))
        Me.t_nabcenaBezDDV.Style.Font.Bold = false
        Me.t_nabcenaBezDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_nabcenaBezDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_nabcenaBezDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_nabcenaBezDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_nabcenaBezDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_nabcenaBezDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_nabcenaBezDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nabcenaBezDDV.Value = "=IIF(fields.Mat_Stavki_Out_Usluga = 0," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fields.Mat_Stavki_Out_Nab_Cena_BezDDV," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0" & _
    ")" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        't_nabIznosBezDDV
        '
        Me.t_nabIznosBezDDV.CanShrink = true
        Me.t_nabIznosBezDDV.Format = "{0:N2}"
        Me.t_nabIznosBezDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(105.99900817871094R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_nabIznosBezDDV.Name = "t_nabIznosBezDDV"
        Me.t_nabIznosBezDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.996990203857422R), Telerik.Reporting.Drawing.Unit.Mm(4.7410364151000977R))
        Me.t_nabIznosBezDDV.Style.Font.Bold = false
        Me.t_nabIznosBezDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_nabIznosBezDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_nabIznosBezDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_nabIznosBezDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_nabIznosBezDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_nabIznosBezDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_nabIznosBezDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_nabIznosBezDDV.Value = "=IIF(fields.Mat_Stavki_Out_Usluga = 0," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fields.Mat_Stavki_Out_Nab_Cena_BezDDV * Fields.Mat_Stavki_Out_Kolicin" & _
    "a," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        't_ddv
        '
        Me.t_ddv.CanShrink = true
        Me.t_ddv.Format = "{0:N0}"
        Me.t_ddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.99800109863281R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_ddv.Name = "t_ddv"
        Me.t_ddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.0009894371032715R), Telerik.Reporting.Drawing.Unit.Mm(4.7410364151000977R))
        Me.t_ddv.Style.Font.Bold = false
        Me.t_ddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_ddv.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_ddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_ddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_ddv.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_ddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_ddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_ddv.Value = "=Fields.Mat_Stavki_Out_DDVStapka"
        '
        't_ProdCenaBezDDV
        '
        Me.t_ProdCenaBezDDV.CanShrink = true
        Me.t_ProdCenaBezDDV.Format = "{0:N2}"
        Me.t_ProdCenaBezDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(134.00099182128906R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_ProdCenaBezDDV.Name = "t_ProdCenaBezDDV"
        Me.t_ProdCenaBezDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.996993064880371R), Telerik.Reporting.Drawing.Unit.Mm(4.7410364151000977R))
        Me.t_ProdCenaBezDDV.Style.Font.Bold = false
        Me.t_ProdCenaBezDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_ProdCenaBezDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_ProdCenaBezDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_ProdCenaBezDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_ProdCenaBezDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_ProdCenaBezDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_ProdCenaBezDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_ProdCenaBezDDV.Value = "=Fields.Mat_Stavki_Out_ProCenaBezDDV"
        '
        't_ProdCenaSoDDV
        '
        Me.t_ProdCenaSoDDV.CanShrink = true
        Me.t_ProdCenaSoDDV.Format = "{0:N2}"
        Me.t_ProdCenaSoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_ProdCenaSoDDV.Name = "t_ProdCenaSoDDV"
        Me.t_ProdCenaSoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.000014305114746R), Telerik.Reporting.Drawing.Unit.Mm(4.7410364151000977R))
        Me.t_ProdCenaSoDDV.Style.Font.Bold = false
        Me.t_ProdCenaSoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_ProdCenaSoDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_ProdCenaSoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_ProdCenaSoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_ProdCenaSoDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_ProdCenaSoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_ProdCenaSoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_ProdCenaSoDDV.Value = "=Fields.Mat_Stavki_Out_PresDDV"
        '
        't_IznosSoDDV
        '
        Me.t_IznosSoDDV.CanShrink = true
        Me.t_IznosSoDDV.Format = "{0:N2}"
        Me.t_IznosSoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(164.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_IznosSoDDV.Name = "t_IznosSoDDV"
        Me.t_IznosSoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20.000017166137695R), Telerik.Reporting.Drawing.Unit.Mm(4.7410364151000977R))
        Me.t_IznosSoDDV.Style.Font.Bold = false
        Me.t_IznosSoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_IznosSoDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_IznosSoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_IznosSoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_IznosSoDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_IznosSoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_IznosSoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_IznosSoDDV.Value = "=Fields.Mat_Stavki_Out_IznosSoDDV"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(8.9003038406372070R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PicMemo, Me.t_FEmriFirmes, Me.t_FAdresa, Me.t_Femail, Me.t_fZiro, Me.t_JZiro, Me.t_ziro2, Me.t_JDeponent, Me.txt_FEDB, Me.j_edb, Me.PictureBox1, Me.Panel_Klient, Me.TextBox13, Me.t_FIban, Me.t_FSwift, Me.TextBox16, Me.t_depo1, Me.t_depo2, Me.Panel_Info, Me.Panel4, Me.Panel3})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'PicMemo
        '
        Me.PicMemo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00019916957535315305R), Telerik.Reporting.Drawing.Unit.Cm(0.00019997701747342944R))
        Me.PicMemo.Name = "PicMemo"
        Me.PicMemo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.407909393310547R), Telerik.Reporting.Drawing.Unit.Cm(3.599400043487549R))
        Me.PicMemo.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        't_FEmriFirmes
        '
        Me.t_FEmriFirmes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.002006530761719R), Telerik.Reporting.Drawing.Unit.Mm(2.9989998340606689R))
        Me.t_FEmriFirmes.Name = "t_FEmriFirmes"
        Me.t_FEmriFirmes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(8.0000009536743164R))
        Me.t_FEmriFirmes.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_FEmriFirmes.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_FEmriFirmes.Style.Font.Bold = true
        Me.t_FEmriFirmes.Style.Font.Name = "Tahoma"
        Me.t_FEmriFirmes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.t_FEmriFirmes.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FEmriFirmes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FEmriFirmes.Value = "TextBox1"
        '
        't_FAdresa
        '
        Me.t_FAdresa.CanGrow = false
        Me.t_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.002006530761719R), Telerik.Reporting.Drawing.Unit.Mm(11.999000549316406R))
        Me.t_FAdresa.Name = "t_FAdresa"
        Me.t_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.9958348274230957R))
        Me.t_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FAdresa.TextWrap = false
        Me.t_FAdresa.Value = " "
        '
        't_Femail
        '
        Me.t_Femail.CanGrow = false
        Me.t_Femail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.005020141601563R), Telerik.Reporting.Drawing.Unit.Mm(15.999000549316406R))
        Me.t_Femail.Name = "t_Femail"
        Me.t_Femail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.9567337036132813R))
        Me.t_Femail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Femail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Femail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Femail.TextWrap = false
        Me.t_Femail.Value = " "
        '
        't_fZiro
        '
        Me.t_fZiro.CanGrow = false
        Me.t_fZiro.Format = "{0:###-##########-##}"
        Me.t_fZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(19.999002456665039R))
        Me.t_fZiro.Name = "t_fZiro"
        Me.t_fZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
        Me.t_fZiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_fZiro.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_fZiro.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_fZiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_fZiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_fZiro.TextWrap = false
        Me.t_fZiro.Value = " "
        '
        't_JZiro
        '
        Me.t_JZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.002006530761719R), Telerik.Reporting.Drawing.Unit.Mm(19.999002456665039R))
        Me.t_JZiro.Name = "t_JZiro"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
