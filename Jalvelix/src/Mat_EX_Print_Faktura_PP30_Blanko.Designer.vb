Partial Class Mat_EX_Print_Faktura_PP30_Blanko
    Inherits Telerik.Reporting.Report

    'Требено е за Telerik Reporting дизајнер
    Private Sub InitializeComponent()
        Me.p_gjithsejt = New Telerik.Reporting.Panel()
        Me.t_J_down_Vkupno = New Telerik.Reporting.TextBox()
        Me.txt_VkupnoPlat = New Telerik.Reporting.TextBox()
        Me.t_J_ZaNaplata = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.t_J_Down_rabat = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.t_J_Down_DDV5 = New Telerik.Reporting.TextBox()
        Me.txt_DDV5 = New Telerik.Reporting.TextBox()
        Me.t_J_Down_DDV18 = New Telerik.Reporting.TextBox()
        Me.txt_DDV18 = New Telerik.Reporting.TextBox()
        Me.t_J_Down_Den = New Telerik.Reporting.TextBox()
        Me.t_J_IznosSoDDV = New Telerik.Reporting.TextBox()
        Me.t_J_CenasoDDV = New Telerik.Reporting.TextBox()
        Me.T_j_ddvvREDNOST = New Telerik.Reporting.TextBox()
        Me.T_j_ddv = New Telerik.Reporting.TextBox()
        Me.t_J_rabat = New Telerik.Reporting.TextBox()
        Me.t_J_cenabezddv = New Telerik.Reporting.TextBox()
        Me.t_J_edmera = New Telerik.Reporting.TextBox()
        Me.t_J_imenuvanje = New Telerik.Reporting.TextBox()
        Me.t_J_kolicina = New Telerik.Reporting.TextBox()
        Me.T_J_RBR = New Telerik.Reporting.TextBox()
        Me.t_J_Sifra = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.t_art_Opis = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.t_Iznos_pp302 = New Telerik.Reporting.TextBox()
        Me.t_Iznos_pp30 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Panel_Detail = New Telerik.Reporting.Panel()
        Me.txt_FakturaBr = New Telerik.Reporting.TextBox()
        Me.t_J_NazivDok = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.t_J_interBr = New Telerik.Reporting.TextBox()
        Me.txt_DatumOD = New Telerik.Reporting.TextBox()
        Me.t_J_Data = New Telerik.Reporting.TextBox()
        Me.t_J_Rok = New Telerik.Reporting.TextBox()
        Me.txt_Rok = New Telerik.Reporting.TextBox()
        Me.txt_DatumDO = New Telerik.Reporting.TextBox()
        Me.t_J_Dospeva = New Telerik.Reporting.TextBox()
        Me.t_J_Mesec = New Telerik.Reporting.TextBox()
        Me.t_MesecData = New Telerik.Reporting.TextBox()
        Me.t_J_Godina = New Telerik.Reporting.TextBox()
        Me.t_GodinaData = New Telerik.Reporting.TextBox()
        Me.txt_BrDOK = New Telerik.Reporting.TextBox()
        Me.t_j_dena = New Telerik.Reporting.TextBox()
        Me.t_FEmriFirmes = New Telerik.Reporting.TextBox()
        Me.t_FAdresa = New Telerik.Reporting.TextBox()
        Me.t_Femail = New Telerik.Reporting.TextBox()
        Me.t_fZiro = New Telerik.Reporting.TextBox()
        Me.t_JZiro = New Telerik.Reporting.TextBox()
        Me.t_FDeponent = New Telerik.Reporting.TextBox()
        Me.t_JDeponent = New Telerik.Reporting.TextBox()
        Me.txt_FEDB = New Telerik.Reporting.TextBox()
        Me.j_edb = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.Panel_Klient = New Telerik.Reporting.Panel()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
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
        Me.t_depo2 = New Telerik.Reporting.TextBox()
        Me.t_Ziro2 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.potpis = New Telerik.Reporting.PictureBox()
        Me.pic_pecat = New Telerik.Reporting.PictureBox()
        Me.t_J_Tekst_Potpisnik = New Telerik.Reporting.TextBox()
        Me.t_J_Cen32 = New Telerik.Reporting.TextBox()
        Me.t_J_TekstiPosht = New Telerik.Reporting.TextBox()
        Me.t_J_Potpis = New Telerik.Reporting.TextBox()
        Me.t_J_ZaostanatDolg = New Telerik.Reporting.TextBox()
        Me.t_ZaostanatDolgData = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.P_ddvkalk = New Telerik.Reporting.Panel()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.t_J_Vkupno_Vkupno2 = New Telerik.Reporting.TextBox()
        Me.t_J_Osnovica = New Telerik.Reporting.TextBox()
        Me.txt_ddvOsn18 = New Telerik.Reporting.TextBox()
        Me.t_J_Vkup_Vkupno = New Telerik.Reporting.TextBox()
        Me.txt_VkupnoDDV5levo = New Telerik.Reporting.TextBox()
        Me.txt_ddvOsn5 = New Telerik.Reporting.TextBox()
        Me.txt_Osn5 = New Telerik.Reporting.TextBox()
        Me.txt_Osn18 = New Telerik.Reporting.TextBox()
        Me.txt_VkupnoDDV18levo = New Telerik.Reporting.TextBox()
        Me.txt_VkupOsn = New Telerik.Reporting.TextBox()
        Me.txt_vkupOsnDDV = New Telerik.Reporting.TextBox()
        Me.txt_VkupnoVkupnoLevo = New Telerik.Reporting.TextBox()
        Me.t_J_VkupDDV = New Telerik.Reporting.TextBox()
        Me.txt_Osn10 = New Telerik.Reporting.TextBox()
        Me.txt_ddvOsn10 = New Telerik.Reporting.TextBox()
        Me.txt_VkupnoDDV10levo = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txt_Osn0 = New Telerik.Reporting.TextBox()
        Me.txt_ddvOsn0 = New Telerik.Reporting.TextBox()
        Me.txt_VkupnoDDV0levo = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.t_J_Down_DDV10 = New Telerik.Reporting.TextBox()
        Me.txt_DDV10 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'p_gjithsejt
        '
        Me.p_gjithsejt.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_down_Vkupno, Me.txt_VkupnoPlat, Me.t_J_ZaNaplata, Me.TextBox73, Me.t_J_Down_rabat, Me.TextBox71, Me.t_J_Down_DDV5, Me.txt_DDV5, Me.t_J_Down_DDV18, Me.txt_DDV18, Me.t_J_Down_Den, Me.t_J_Down_DDV10, Me.txt_DDV10})
        Me.p_gjithsejt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.20069995522499084R))
        Me.p_gjithsejt.Name = "p_gjithsejt"
        Me.p_gjithsejt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.408109188079834R), Telerik.Reporting.Drawing.Unit.Cm(3.1993000507354736R))
        '
        't_J_down_Vkupno
        '
        Me.t_J_down_Vkupno.CanGrow = False
        Me.t_J_down_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.t_J_down_Vkupno.Name = "t_J_down_Vkupno"
        Me.t_J_down_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_down_Vkupno.Style.Font.Bold = True
        Me.t_J_down_Vkupno.Style.Font.Name = "Tahoma"
        Me.t_J_down_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_down_Vkupno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_down_Vkupno.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_down_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_down_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_down_Vkupno.TextWrap = False
        Me.t_J_down_Vkupno.Value = "Вкупно :"
        '
        'txt_VkupnoPlat
        '
        Me.txt_VkupnoPlat.CanGrow = False
        Me.txt_VkupnoPlat.Format = "{0:N2}"
        Me.txt_VkupnoPlat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.186500549316406R), Telerik.Reporting.Drawing.Unit.Mm(25.01101303100586R))
        Me.txt_VkupnoPlat.Name = "txt_VkupnoPlat"
        Me.txt_VkupnoPlat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_VkupnoPlat.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txt_VkupnoPlat.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.txt_VkupnoPlat.Style.Font.Bold = True
        Me.txt_VkupnoPlat.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoPlat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_VkupnoPlat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_VkupnoPlat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_VkupnoPlat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_VkupnoPlat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoPlat.TextWrap = False
        Me.txt_VkupnoPlat.Value = " "
        '
        't_J_ZaNaplata
        '
        Me.t_J_ZaNaplata.CanGrow = False
        Me.t_J_ZaNaplata.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(25.01101303100586R))
        Me.t_J_ZaNaplata.Name = "t_J_ZaNaplata"
        Me.t_J_ZaNaplata.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_ZaNaplata.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_ZaNaplata.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_ZaNaplata.Style.Font.Bold = True
        Me.t_J_ZaNaplata.Style.Font.Name = "Tahoma"
        Me.t_J_ZaNaplata.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_ZaNaplata.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_ZaNaplata.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_ZaNaplata.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_ZaNaplata.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_ZaNaplata.TextWrap = False
        Me.t_J_ZaNaplata.Value = "За наплата :"
        '
        'TextBox73
        '
        Me.TextBox73.CanGrow = False
        Me.TextBox73.Format = "{0:N2}"
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.186500549316406R), Telerik.Reporting.Drawing.Unit.Mm(0.0020105361472815275R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox73.Style.Font.Bold = True
        Me.TextBox73.Style.Font.Name = "Tahoma"
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox73.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.TextWrap = False
        Me.TextBox73.Value = "= Sum(Fields.Mat_Stavki_Out_IznosBezDDV) + Sum(Fields.Mat_Stavki_Out_RabatDen)"
        '
        't_J_Down_rabat
        '
        Me.t_J_Down_rabat.CanGrow = False
        Me.t_J_Down_rabat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(5.003005027770996R))
        Me.t_J_Down_rabat.Name = "t_J_Down_rabat"
        Me.t_J_Down_rabat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_Down_rabat.Style.Font.Bold = True
        Me.t_J_Down_rabat.Style.Font.Name = "Tahoma"
        Me.t_J_Down_rabat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Down_rabat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_rabat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_rabat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Down_rabat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_rabat.TextWrap = False
        Me.t_J_Down_rabat.Value = "Рабат :"
        '
        'TextBox71
        '
        Me.TextBox71.CanGrow = False
        Me.TextBox71.Format = "{0:N2}"
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.186500549316406R), Telerik.Reporting.Drawing.Unit.Mm(4.994995594024658R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox71.Style.Font.Bold = True
        Me.TextBox71.Style.Font.Name = "Tahoma"
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox71.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox71.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.TextWrap = False
        Me.TextBox71.Value = "= Sum(Fields.Mat_Stavki_Out_RabatDen)"
        '
        't_J_Down_DDV5
        '
        Me.t_J_Down_DDV5.CanGrow = False
        Me.t_J_Down_DDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(10.005009651184082R))
        Me.t_J_Down_DDV5.Name = "t_J_Down_DDV5"
        Me.t_J_Down_DDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_Down_DDV5.Style.Font.Bold = True
        Me.t_J_Down_DDV5.Style.Font.Name = "Tahoma"
        Me.t_J_Down_DDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Down_DDV5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Down_DDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_DDV5.TextWrap = False
        Me.t_J_Down_DDV5.Value = "ДДВ 5 % :"
        '
        'txt_DDV5
        '
        Me.txt_DDV5.CanGrow = False
        Me.txt_DDV5.Format = "{0:N2}"
        Me.txt_DDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.186500549316406R), Telerik.Reporting.Drawing.Unit.Mm(10.005024909973145R))
        Me.txt_DDV5.Name = "txt_DDV5"
        Me.txt_DDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_DDV5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_DDV5.Style.Font.Bold = True
        Me.txt_DDV5.Style.Font.Name = "Tahoma"
        Me.txt_DDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DDV5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_DDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DDV5.TextWrap = False
        Me.txt_DDV5.Value = " "
        '
        't_J_Down_DDV18
        '
        Me.t_J_Down_DDV18.CanGrow = False
        Me.t_J_Down_DDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(20.00899314880371R))
        Me.t_J_Down_DDV18.Name = "t_J_Down_DDV18"
        Me.t_J_Down_DDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_Down_DDV18.Style.Font.Bold = True
        Me.t_J_Down_DDV18.Style.Font.Name = "Tahoma"
        Me.t_J_Down_DDV18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Down_DDV18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Down_DDV18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_DDV18.TextWrap = False
        Me.t_J_Down_DDV18.Value = "ДДВ 18 % :"
        '
        'txt_DDV18
        '
        Me.txt_DDV18.CanGrow = False
        Me.txt_DDV18.Format = "{0:N2}"
        Me.txt_DDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.186500549316406R), Telerik.Reporting.Drawing.Unit.Mm(20.00902557373047R))
        Me.txt_DDV18.Name = "txt_DDV18"
        Me.txt_DDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_DDV18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_DDV18.Style.Font.Bold = True
        Me.txt_DDV18.Style.Font.Name = "Tahoma"
        Me.txt_DDV18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DDV18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_DDV18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DDV18.TextWrap = False
        Me.txt_DDV18.Value = " "
        '
        't_J_Down_Den
        '
        Me.t_J_Down_Den.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(61.184505462646484R), Telerik.Reporting.Drawing.Unit.Mm(24.84674644470215R))
        Me.t_J_Down_Den.Name = "t_J_Down_Den"
        Me.t_J_Down_Den.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.896585464477539R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_Down_Den.Style.Font.Bold = True
        Me.t_J_Down_Den.Style.Font.Name = "Tahoma"
        Me.t_J_Down_Den.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Down_Den.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_Den.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_Den.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_J_Down_Den.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_Den.Value = "ден."
        '
        't_J_IznosSoDDV
        '
        Me.t_J_IznosSoDDV.CanShrink = True
        Me.t_J_IznosSoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(164.0019989013672R), Telerik.Reporting.Drawing.Unit.Mm(79.25595092773438R))
        Me.t_J_IznosSoDDV.Name = "t_J_IznosSoDDV"
        Me.t_J_IznosSoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20.000017166137695R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_IznosSoDDV.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_IznosSoDDV.Style.Font.Bold = True
        Me.t_J_IznosSoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_IznosSoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_IznosSoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_IznosSoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_IznosSoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_IznosSoDDV.Value = "Износ со ДДВ"
        '
        't_J_CenasoDDV
        '
        Me.t_J_CenasoDDV.CanShrink = True
        Me.t_J_CenasoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(148.99998474121094R), Telerik.Reporting.Drawing.Unit.Mm(79.2569580078125R))
        Me.t_J_CenasoDDV.Name = "t_J_CenasoDDV"
        Me.t_J_CenasoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.000014305114746R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_CenasoDDV.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_CenasoDDV.Style.Font.Bold = True
        Me.t_J_CenasoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_CenasoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_CenasoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_CenasoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_CenasoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_CenasoDDV.Value = "Цена со ДДВ"
        '
        'T_j_ddvvREDNOST
        '
        Me.T_j_ddvvREDNOST.CanShrink = True
        Me.T_j_ddvvREDNOST.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(135.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(79.25595092773438R))
        Me.T_j_ddvvREDNOST.Name = "T_j_ddvvREDNOST"
        Me.T_j_ddvvREDNOST.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.998988151550293R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.T_j_ddvvREDNOST.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.T_j_ddvvREDNOST.Style.Font.Bold = True
        Me.T_j_ddvvREDNOST.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.T_j_ddvvREDNOST.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_j_ddvvREDNOST.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_j_ddvvREDNOST.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_j_ddvvREDNOST.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_j_ddvvREDNOST.Value = "Вред. на ДДВ"
        '
        'T_j_ddv
        '
        Me.T_j_ddv.CanShrink = True
        Me.T_j_ddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.99800109863281R), Telerik.Reporting.Drawing.Unit.Mm(79.2569580078125R))
        Me.T_j_ddv.Name = "T_j_ddv"
        Me.T_j_ddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.998993873596191R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.T_j_ddv.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.T_j_ddv.Style.Font.Bold = True
        Me.T_j_ddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.T_j_ddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_j_ddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_j_ddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_j_ddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_j_ddv.Value = "ДДВ %"
        '
        't_J_rabat
        '
        Me.t_J_rabat.CanShrink = True
        Me.t_J_rabat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(116.9990005493164R), Telerik.Reporting.Drawing.Unit.Mm(79.2569580078125R))
        Me.t_J_rabat.Name = "t_J_rabat"
        Me.t_J_rabat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.996994972229004R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_rabat.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_rabat.Style.Font.Bold = True
        Me.t_J_rabat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_rabat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_rabat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_rabat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_rabat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_rabat.Value = "Рабат %"
        '
        't_J_cenabezddv
        '
        Me.t_J_cenabezddv.CanShrink = True
        Me.t_J_cenabezddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(79.2569580078125R))
        Me.t_J_cenabezddv.Name = "t_J_cenabezddv"
        Me.t_J_cenabezddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_cenabezddv.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_cenabezddv.Style.Font.Bold = True
        Me.t_J_cenabezddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_cenabezddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_cenabezddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_cenabezddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_cenabezddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_cenabezddv.Value = "Цена без ДДВ"
        '
        't_J_edmera
        '
        Me.t_J_edmera.CanShrink = True
        Me.t_J_edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(79.2569580078125R))
        Me.t_J_edmera.Name = "t_J_edmera"
        Me.t_J_edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.997995376586914R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_edmera.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_edmera.Style.Font.Bold = True
        Me.t_J_edmera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_edmera.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_edmera.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_edmera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_edmera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_edmera.Value = "Ед. мера"
        '
        't_J_imenuvanje
        '
        Me.t_J_imenuvanje.CanShrink = True
        Me.t_J_imenuvanje.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(24.999000549316406R), Telerik.Reporting.Drawing.Unit.Mm(79.25595092773438R))
        Me.t_J_imenuvanje.Name = "t_J_imenuvanje"
        Me.t_J_imenuvanje.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(50.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_imenuvanje.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_imenuvanje.Style.Font.Bold = True
        Me.t_J_imenuvanje.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_imenuvanje.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_imenuvanje.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_imenuvanje.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_imenuvanje.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_imenuvanje.Value = "Именување"
        '
        't_J_kolicina
        '
        Me.t_J_kolicina.CanShrink = True
        Me.t_J_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.99698638916016R), Telerik.Reporting.Drawing.Unit.Mm(79.2569580078125R))
        Me.t_J_kolicina.Name = "t_J_kolicina"
        Me.t_J_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.99799919128418R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_kolicina.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_kolicina.Style.Font.Bold = True
        Me.t_J_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_kolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_kolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_kolicina.Value = "Коли-чина"
        '
        'T_J_RBR
        '
        Me.T_J_RBR.CanShrink = True
        Me.T_J_RBR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010022401111200452R), Telerik.Reporting.Drawing.Unit.Mm(79.2569580078125R))
        Me.T_J_RBR.Name = "T_J_RBR"
        Me.T_J_RBR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.T_J_RBR.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.T_J_RBR.Style.Font.Bold = True
        Me.T_J_RBR.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.T_J_RBR.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_J_RBR.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_J_RBR.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_J_RBR.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_J_RBR.Value = "Ред. Бр."
        '
        't_J_Sifra
        '
        Me.t_J_Sifra.CanShrink = True
        Me.t_J_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.003000259399414R), Telerik.Reporting.Drawing.Unit.Mm(79.25595092773438R))
        Me.t_J_Sifra.Name = "t_J_Sifra"
        Me.t_J_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.993995666503906R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_Sifra.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_Sifra.Style.Font.Bold = True
        Me.t_J_Sifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Sifra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Sifra.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Sifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Sifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Sifra.Value = "Шифра" & vbCrLf
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3000999987125397R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2, Me.TextBox3})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000017166137695R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Value = "= PageNumber"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.200199127197266R), Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000017166137695R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Value = "= PageCount"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.000200271606445R), Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.1997995525598526R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Value = "/"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1743030548095703R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.TextBox23, Me.TextBox24, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.Barcode1, Me.t_art_Opis})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox17
        '
        Me.TextBox17.CanShrink = False
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.003000259399414R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.993995666503906R), Telerik.Reporting.Drawing.Unit.Mm(5.741039752960205R))
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "=Fields.Mat_Stavki_Out_Sifra"
        '
        'TextBox23
        '
        Me.TextBox23.CanShrink = False
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0R), Telerik.Reporting.Drawing.Unit.Mm(5.741039752960205R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "=Fields.Mat_Stavki_Out_Rbr"
        '
        'TextBox24
        '
        Me.TextBox24.CanShrink = False
        Me.TextBox24.Format = "{0:N2}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.99698638916016R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.TextBox24.Name = "TextBox24"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
