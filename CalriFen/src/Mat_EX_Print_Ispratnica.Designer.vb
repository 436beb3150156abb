Partial Class Mat_EX_Print_Ispratnica
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim formattingrule15 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingrule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim stylerule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Me.p_gjithsejt = New Telerik.Reporting.Panel
        Me.t_J_down_Vkupno = New Telerik.Reporting.TextBox
        Me.txt_VkupnoPlat = New Telerik.Reporting.TextBox
        Me.t_J_ZaNaplata = New Telerik.Reporting.TextBox
        Me.txt_Vkupno = New Telerik.Reporting.TextBox
        Me.t_J_Down_rabat = New Telerik.Reporting.TextBox
        Me.txt_rabat_Vkupno = New Telerik.Reporting.TextBox
        Me.t_J_Down_Den = New Telerik.Reporting.TextBox
        Me.t_J_Plateno = New Telerik.Reporting.TextBox
        Me.t_Plateno = New Telerik.Reporting.TextBox
        Me.t_J_IznosSoDDV = New Telerik.Reporting.TextBox
        Me.t_J_CenasoDDV = New Telerik.Reporting.TextBox
        Me.T_j_ddvvREDNOST = New Telerik.Reporting.TextBox
        Me.T_j_ddv = New Telerik.Reporting.TextBox
        Me.t_J_rabat = New Telerik.Reporting.TextBox
        Me.t_J_cenabezddv = New Telerik.Reporting.TextBox
        Me.t_J_edmera = New Telerik.Reporting.TextBox
        Me.t_J_imenuvanje = New Telerik.Reporting.TextBox
        Me.t_J_kolicina = New Telerik.Reporting.TextBox
        Me.T_J_RBR = New Telerik.Reporting.TextBox
        Me.t_J_Sifra = New Telerik.Reporting.TextBox
        Me.detail = New Telerik.Reporting.DetailSection
        Me.txt_rbrShifra = New Telerik.Reporting.TextBox
        Me.txt_rbr = New Telerik.Reporting.TextBox
        Me.txt_kolicina = New Telerik.Reporting.TextBox
        Me.txt_nazivArt = New Telerik.Reporting.TextBox
        Me.txt_edmera = New Telerik.Reporting.TextBox
        Me.t_cenaBezDDV = New Telerik.Reporting.TextBox
        Me.txt_rabat = New Telerik.Reporting.TextBox
        Me.txt_ddv = New Telerik.Reporting.TextBox
        Me.t_vredNaDDV = New Telerik.Reporting.TextBox
        Me.t_CenaSo_DDV = New Telerik.Reporting.TextBox
        Me.t_IznosSoDDV = New Telerik.Reporting.TextBox
        Me.txt_BarCode = New Telerik.Reporting.Barcode
        Me.t_art_Opis = New Telerik.Reporting.TextBox
        Me.txt_PakKol = New Telerik.Reporting.TextBox
        Me.PicArt = New Telerik.Reporting.PictureBox
        Me.Panel1 = New Telerik.Reporting.Panel
        Me.TextBox6 = New Telerik.Reporting.TextBox
        Me.TextBox7 = New Telerik.Reporting.TextBox
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection
        Me.t_FAdresa = New Telerik.Reporting.TextBox
        Me.PicMemo = New Telerik.Reporting.PictureBox
        Me.t_FEmriFirmes = New Telerik.Reporting.TextBox
        Me.t_Femail = New Telerik.Reporting.TextBox
        Me.t_fZiro = New Telerik.Reporting.TextBox
        Me.t_JZiro = New Telerik.Reporting.TextBox
        Me.t_FDeponent = New Telerik.Reporting.TextBox
        Me.t_JDeponent = New Telerik.Reporting.TextBox
        Me.txt_FEDB = New Telerik.Reporting.TextBox
        Me.j_edb = New Telerik.Reporting.TextBox
        Me.PictureBox1 = New Telerik.Reporting.PictureBox
        Me.Panel_Klient = New Telerik.Reporting.Panel
        Me.txt_opis = New Telerik.Reporting.TextBox
        Me.t_J_Opis = New Telerik.Reporting.TextBox
        Me.t_JKupuvac = New Telerik.Reporting.TextBox
        Me.txt_KupKonto = New Telerik.Reporting.TextBox
        Me.t_J_interenBr = New Telerik.Reporting.TextBox
        Me.txt_KupVendiTel = New Telerik.Reporting.TextBox
        Me.txt_KupAdresa = New Telerik.Reporting.TextBox
        Me.txt_KupEmri = New Telerik.Reporting.TextBox
        Me.t_Ziro2 = New Telerik.Reporting.TextBox
        Me.t_deponent2 = New Telerik.Reporting.TextBox
        Me.Panel_Info = New Telerik.Reporting.Panel
        Me.t_J_NazivDok = New Telerik.Reporting.TextBox
        Me.txt_DatumOD = New Telerik.Reporting.TextBox
        Me.t_J_Data = New Telerik.Reporting.TextBox
        Me.txt_BrDOK = New Telerik.Reporting.TextBox
        Me.t_J_interBr = New Telerik.Reporting.TextBox
        Me.j_Valuta = New Telerik.Reporting.TextBox
        Me.j_kurs = New Telerik.Reporting.TextBox
        Me.t_Valutanolt = New Telerik.Reporting.TextBox
        Me.t_kursNolt = New Telerik.Reporting.TextBox
        Me.txt_gui = New Telerik.Reporting.TextBox
        Me.txt_FakturaBr = New Telerik.Reporting.TextBox
        Me.t_j_komercialist = New Telerik.Reporting.TextBox
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.Panel2 = New Telerik.Reporting.Panel
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.txt_iban_Swift = New Telerik.Reporting.TextBox
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection
        Me.picpotpis = New Telerik.Reporting.PictureBox
        Me.t_J_TekstiPosht = New Telerik.Reporting.TextBox
        Me.t_J_Primil = New Telerik.Reporting.TextBox
        Me.t_J_ZaostanatDolg = New Telerik.Reporting.TextBox
        Me.t_ZaostanatDolgData = New Telerik.Reporting.TextBox
        Me.t_Predal = New Telerik.Reporting.TextBox
        Me.Panel_Deviza = New Telerik.Reporting.Panel
        Me.t_Valuta_Iznos = New Telerik.Reporting.TextBox
        Me.t_Valuta = New Telerik.Reporting.TextBox
        Me.j_Dev_Iznos = New Telerik.Reporting.TextBox
        Me.TextBox5 = New Telerik.Reporting.TextBox
        Me.t_text_Posht_fisk = New Telerik.Reporting.TextBox
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'p_gjithsejt
        '
        Me.p_gjithsejt.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_down_Vkupno, Me.txt_VkupnoPlat, Me.t_J_ZaNaplata, Me.txt_Vkupno, Me.t_J_Down_rabat, Me.txt_rabat_Vkupno, Me.t_J_Down_Den, Me.t_J_Plateno, Me.t_Plateno})
        Me.p_gjithsejt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0!), Telerik.Reporting.Drawing.Unit.Cm(5.403989007390919E-07))
        Me.p_gjithsejt.Name = "p_gjithsejt"
        Me.p_gjithsejt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.489858150482178), Telerik.Reporting.Drawing.Unit.Cm(2.0007009506225586))
        '
        't_J_down_Vkupno
        '
        Me.t_J_down_Vkupno.CanGrow = False
        Me.t_J_down_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.t_J_down_Vkupno.Name = "t_J_down_Vkupno"
        Me.t_J_down_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209))
        Me.t_J_down_Vkupno.Style.Font.Bold = True
        Me.t_J_down_Vkupno.Style.Font.Name = "Tahoma"
        Me.t_J_down_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_J_down_Vkupno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_down_Vkupno.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_down_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_down_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_down_Vkupno.TextWrap = False
        Me.t_J_down_Vkupno.Value = "Вкупно :"
        '
        'txt_VkupnoPlat
        '
        Me.txt_VkupnoPlat.CanGrow = False
        Me.txt_VkupnoPlat.Format = "{0:N2}"
        Me.txt_VkupnoPlat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(36.994850158691406), Telerik.Reporting.Drawing.Unit.Mm(10.005009651184082))
        Me.txt_VkupnoPlat.Name = "txt_VkupnoPlat"
        Me.txt_VkupnoPlat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209))
        Me.txt_VkupnoPlat.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_VkupnoPlat.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_VkupnoPlat.Style.Font.Bold = True
        Me.txt_VkupnoPlat.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoPlat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_VkupnoPlat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.txt_VkupnoPlat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.txt_VkupnoPlat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_VkupnoPlat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoPlat.TextWrap = False
        Me.txt_VkupnoPlat.Value = "= Sum(Fields.Mat_Isprat_Out_ProdIznosSoDDV)"
        '
        't_J_ZaNaplata
        '
        Me.t_J_ZaNaplata.CanGrow = False
        Me.t_J_ZaNaplata.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0!), Telerik.Reporting.Drawing.Unit.Mm(9.996983528137207))
        Me.t_J_ZaNaplata.Name = "t_J_ZaNaplata"
        Me.t_J_ZaNaplata.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209))
        Me.t_J_ZaNaplata.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_ZaNaplata.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_ZaNaplata.Style.Font.Bold = True
        Me.t_J_ZaNaplata.Style.Font.Name = "Tahoma"
        Me.t_J_ZaNaplata.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_J_ZaNaplata.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_ZaNaplata.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_ZaNaplata.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_ZaNaplata.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_ZaNaplata.TextWrap = False
        Me.t_J_ZaNaplata.Value = "За наплата :"
        '
        'txt_Vkupno
        '
        Me.txt_Vkupno.CanGrow = False
        Me.txt_Vkupno.Format = "{0:N2}"
        Me.txt_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.186500549316406), Telerik.Reporting.Drawing.Unit.Mm(0.0020105361472815275))
        Me.txt_Vkupno.Name = "txt_Vkupno"
        Me.txt_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209))
        Me.txt_Vkupno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_Vkupno.Style.Font.Bold = True
        Me.txt_Vkupno.Style.Font.Name = "Tahoma"
        Me.txt_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_Vkupno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.txt_Vkupno.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.txt_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Vkupno.TextWrap = False
        Me.txt_Vkupno.Value = "= Sum(Fields.Mat_Isprat_Out_CenaSoDDV * Fields.Mat_Isprat_Out_Kolicina)"
        '
        't_J_Down_rabat
        '
        Me.t_J_Down_rabat.CanGrow = False
        Me.t_J_Down_rabat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057), Telerik.Reporting.Drawing.Unit.Mm(5.003005027770996))
        Me.t_J_Down_rabat.Name = "t_J_Down_rabat"
        Me.t_J_Down_rabat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209))
        Me.t_J_Down_rabat.Style.Font.Bold = True
        Me.t_J_Down_rabat.Style.Font.Name = "Tahoma"
        Me.t_J_Down_rabat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_J_Down_rabat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_Down_rabat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_Down_rabat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Down_rabat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_rabat.TextWrap = False
        Me.t_J_Down_rabat.Value = "Рабат :"
        '
        'txt_rabat_Vkupno
        '
        Me.txt_rabat_Vkupno.CanGrow = False
        Me.txt_rabat_Vkupno.Format = "{0:N2}"
        Me.txt_rabat_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.186500549316406), Telerik.Reporting.Drawing.Unit.Mm(4.994995594024658))
        Me.txt_rabat_Vkupno.Name = "txt_rabat_Vkupno"
        Me.txt_rabat_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209))
        Me.txt_rabat_Vkupno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_rabat_Vkupno.Style.Font.Bold = True
        Me.txt_rabat_Vkupno.Style.Font.Name = "Tahoma"
        Me.txt_rabat_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_rabat_Vkupno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.txt_rabat_Vkupno.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.txt_rabat_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_rabat_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rabat_Vkupno.TextWrap = False
        Me.txt_rabat_Vkupno.Value = "= Sum((Fields.Mat_Isprat_Out_CenaSoDDV * Fields.Mat_Isprat_Out_Kolicina)) - Sum(" & _
            "Fields.Mat_Isprat_Out_ProdCenaSoDDV " & _
            " * Fields.Mat_Isprat_Out_Kolicina)"
        '
        't_J_Down_Den
        '
        Me.t_J_Down_Den.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(61.1054573059082), Telerik.Reporting.Drawing.Unit.Mm(9.996983528137207))
        Me.t_J_Down_Den.Name = "t_J_Down_Den"
        Me.t_J_Down_Den.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.896585464477539), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209))
        Me.t_J_Down_Den.Style.Font.Bold = True
        Me.t_J_Down_Den.Style.Font.Name = "Tahoma"
        Me.t_J_Down_Den.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_J_Down_Den.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_Down_Den.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_Down_Den.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_J_Down_Den.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_Den.Value = "ден."
        '
        't_J_Plateno
        '
        Me.t_J_Plateno.CanGrow = False
        Me.t_J_Plateno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0!), Telerik.Reporting.Drawing.Unit.Mm(15.007013320922852))
        Me.t_J_Plateno.Name = "t_J_Plateno"
        Me.t_J_Plateno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209))
        Me.t_J_Plateno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Plateno.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Plateno.Style.Font.Bold = True
        Me.t_J_Plateno.Style.Font.Name = "Tahoma"
        Me.t_J_Plateno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_J_Plateno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_Plateno.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_Plateno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Plateno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Plateno.TextWrap = False
        Me.t_J_Plateno.Value = "Платено :"
        '
        't_Plateno
        '
        Me.t_Plateno.CanGrow = False
        Me.t_Plateno.Format = "{0:N2}"
        Me.t_Plateno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.18650436401367), Telerik.Reporting.Drawing.Unit.Mm(15.007013320922852))
        Me.t_Plateno.Name = "t_Plateno"
        Me.t_Plateno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209))
        Me.t_Plateno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_Plateno.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_Plateno.Style.Font.Bold = True
        Me.t_Plateno.Style.Font.Name = "Tahoma"
        Me.t_Plateno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_Plateno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_Plateno.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_Plateno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_Plateno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Plateno.TextWrap = False
        Me.t_Plateno.Value = ""
        '
        't_J_IznosSoDDV
        '
        Me.t_J_IznosSoDDV.CanShrink = True
        Me.t_J_IznosSoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(164.0020294189453), Telerik.Reporting.Drawing.Unit.Mm(0.04524379223585129))
        Me.t_J_IznosSoDDV.Name = "t_J_IznosSoDDV"
        Me.t_J_IznosSoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20.000017166137695), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531))
        Me.t_J_IznosSoDDV.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_IznosSoDDV.Style.Font.Bold = True
        Me.t_J_IznosSoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_J_IznosSoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_IznosSoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_IznosSoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_IznosSoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_IznosSoDDV.Value = "Износ"
        '
        't_J_CenasoDDV
        '
        Me.t_J_CenasoDDV.CanShrink = True
        Me.t_J_CenasoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(148.99998474121094), Telerik.Reporting.Drawing.Unit.Mm(0.04524379223585129))
        Me.t_J_CenasoDDV.Name = "t_J_CenasoDDV"
        Me.t_J_CenasoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.000014305114746), Telerik.Reporting.Drawing.Unit.Mm(8.001019477844238))
        Me.t_J_CenasoDDV.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_CenasoDDV.Style.Font.Bold = True
        Me.t_J_CenasoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5!)
        Me.t_J_CenasoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.t_J_CenasoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_CenasoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_CenasoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_CenasoDDV.Value = "Цена"
        '
        'T_j_ddvvREDNOST
        '
        Me.T_j_ddvvREDNOST.CanShrink = True
        Me.T_j_ddvvREDNOST.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(135.99899291992188), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.T_j_ddvvREDNOST.Name = "T_j_ddvvREDNOST"
        Me.T_j_ddvvREDNOST.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.998988151550293), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531))
        Me.T_j_ddvvREDNOST.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.T_j_ddvvREDNOST.Style.Font.Bold = True
        Me.T_j_ddvvREDNOST.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.T_j_ddvvREDNOST.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.T_j_ddvvREDNOST.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.T_j_ddvvREDNOST.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_j_ddvvREDNOST.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_j_ddvvREDNOST.Value = "Вред. на ДДВ"
        '
        'T_j_ddv
        '
        Me.T_j_ddv.CanShrink = True
        Me.T_j_ddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.00199890136719), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663))
        Me.T_j_ddv.Name = "T_j_ddv"
        Me.T_j_ddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(8.99499225616455), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531))
        Me.T_j_ddv.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.T_j_ddv.Style.Font.Bold = True
        Me.T_j_ddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.T_j_ddv.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(0.0!)
        Me.T_j_ddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Pixel(0.0!)
        Me.T_j_ddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Pixel(0.0!)
        Me.T_j_ddv.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Pixel(0.0!)
        Me.T_j_ddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_j_ddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_j_ddv.Value = "ДДВ %"
        '
        't_J_rabat
        '
        Me.t_J_rabat.CanShrink = True
        Me.t_J_rabat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(116.9990005493164), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663))
        Me.t_J_rabat.Name = "t_J_rabat"
        Me.t_J_rabat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.000996589660645), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531))
        Me.t_J_rabat.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_rabat.Style.Font.Bold = True
        Me.t_J_rabat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5!)
        Me.t_J_rabat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_rabat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_rabat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_rabat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_rabat.Value = "Рабат %"
        '
        't_J_cenabezddv
        '
        Me.t_J_cenabezddv.CanShrink = True
        Me.t_J_cenabezddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.99699401855469), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663))
        Me.t_J_cenabezddv.Name = "t_J_cenabezddv"
        Me.t_J_cenabezddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.00000762939453), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531))
        Me.t_J_cenabezddv.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_cenabezddv.Style.Font.Bold = True
        Me.t_J_cenabezddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_J_cenabezddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_cenabezddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_cenabezddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_cenabezddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_cenabezddv.Value = "Цена без ДДВ"
        '
        't_J_edmera
        '
        Me.t_J_edmera.CanShrink = True
        Me.t_J_edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75.99699401855469), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663))
        Me.t_J_edmera.Name = "t_J_edmera"
        Me.t_J_edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.997995376586914), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531))
        Me.t_J_edmera.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_edmera.Style.Font.Bold = True
        Me.t_J_edmera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_J_edmera.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_edmera.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_edmera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_edmera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_edmera.Value = "Ед. мера"
        '
        't_J_imenuvanje
        '
        Me.t_J_imenuvanje.CanShrink = True
        Me.t_J_imenuvanje.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(24.999000549316406), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.t_J_imenuvanje.Name = "t_J_imenuvanje"
        Me.t_J_imenuvanje.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(50.995994567871094), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531))
        Me.t_J_imenuvanje.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_imenuvanje.Style.Font.Bold = True
        Me.t_J_imenuvanje.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_J_imenuvanje.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_imenuvanje.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_imenuvanje.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_imenuvanje.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_imenuvanje.Value = "Именување"
        '
        't_J_kolicina
        '
        Me.t_J_kolicina.CanShrink = True
        Me.t_J_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.99699401855469), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663))
        Me.t_J_kolicina.Name = "t_J_kolicina"
        Me.t_J_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.99799919128418), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531))
        Me.t_J_kolicina.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_kolicina.Style.Font.Bold = True
        Me.t_J_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_J_kolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_kolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_kolicina.Value = "Коли-чина"
        '
        'T_J_RBR
        '
        Me.T_J_RBR.CanShrink = True
        Me.T_J_RBR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001002576551400125), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663))
        Me.T_J_RBR.Name = "T_J_RBR"
        Me.T_J_RBR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0!), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531))
        Me.T_J_RBR.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.T_J_RBR.Style.Font.Bold = True
        Me.T_J_RBR.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.T_J_RBR.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.T_J_RBR.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.T_J_RBR.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_J_RBR.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_J_RBR.Value = "Ред. Бр."
        '
        't_J_Sifra
        '
        Me.t_J_Sifra.CanShrink = True
        Me.t_J_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.0029988288879395), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.t_J_Sifra.Name = "t_J_Sifra"
        Me.t_J_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.993995666503906), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531))
        Me.t_J_Sifra.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Sifra.Style.Font.Bold = True
        Me.t_J_Sifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_J_Sifra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_Sifra.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_J_Sifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Sifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Sifra.Value = "Шифра" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9999992847442627)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_rbrShifra, Me.txt_rbr, Me.txt_kolicina, Me.txt_nazivArt, Me.txt_edmera, Me.t_cenaBezDDV, Me.txt_rabat, Me.txt_ddv, Me.t_vredNaDDV, Me.t_CenaSo_DDV, Me.t_IznosSoDDV, Me.txt_BarCode, Me.t_art_Opis, Me.txt_PakKol, Me.PicArt, Me.Panel1, Me.TextBox6, Me.TextBox7})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txt_rbrShifra
        '
        Me.txt_rbrShifra.CanShrink = True
        Me.txt_rbrShifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.003000259399414), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388))
        Me.txt_rbrShifra.Name = "txt_rbrShifra"
        Me.txt_rbrShifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.993995666503906), Telerik.Reporting.Drawing.Unit.Mm(3.99800181388855))
        Me.txt_rbrShifra.Style.Font.Bold = False
        Me.txt_rbrShifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.txt_rbrShifra.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_rbrShifra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_rbrShifra.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_rbrShifra.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_rbrShifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rbrShifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rbrShifra.Value = "=Fields.Mat_Isprat_Out_Sifra"
        '
        'txt_rbr
        '
        Me.txt_rbr.CanShrink = True
        Me.txt_rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0!), Telerik.Reporting.Drawing.Unit.Mm(0.0!))
        Me.txt_rbr.Name = "txt_rbr"
        Me.txt_rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0!), Telerik.Reporting.Drawing.Unit.Mm(4.9999918937683105))
        Me.txt_rbr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_rbr.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_rbr.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_rbr.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_rbr.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_rbr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rbr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rbr.Value = "=Fields.Mat_Isprat_Out_Rbr"
        '
        'txt_kolicina
        '
        Me.txt_kolicina.CanShrink = True
        Me.txt_kolicina.Format = "{0:N2}"
        Me.txt_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.99698638916016), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388))
        Me.txt_kolicina.Name = "txt_kolicina"
        Me.txt_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.99799919128418), Telerik.Reporting.Drawing.Unit.Mm(3.99800181388855))
        Me.txt_kolicina.Style.Font.Bold = False
        Me.txt_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_kolicina.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_kolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_kolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_kolicina.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_kolicina.Value = "=Fields.Mat_Isprat_Out_Kolicina"
        '
        'txt_nazivArt
        '
        Me.txt_nazivArt.CanShrink = True
        Me.txt_nazivArt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(25.002002716064453), Telerik.Reporting.Drawing.Unit.Mm(0.0!))
        Me.txt_nazivArt.Name = "txt_nazivArt"
        Me.txt_nazivArt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(50.99299240112305), Telerik.Reporting.Drawing.Unit.Mm(3.99800181388855))
        Me.txt_nazivArt.Style.Font.Bold = False
        Me.txt_nazivArt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_nazivArt.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_nazivArt.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_nazivArt.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_nazivArt.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_nazivArt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_nazivArt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_nazivArt.Value = "=Fields.Mat_Isprat_Out_Naziv"
        '
        'txt_edmera
        '
        Me.txt_edmera.CanShrink = True
        Me.txt_edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75.99699401855469), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388))
        Me.txt_edmera.Name = "txt_edmera"
        Me.txt_edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.99799633026123), Telerik.Reporting.Drawing.Unit.Mm(3.99800181388855))
        Me.txt_edmera.Style.Font.Bold = False
        Me.txt_edmera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_edmera.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_edmera.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_edmera.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_edmera.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_edmera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_edmera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_edmera.Value = "=Fields.Mat_Isprat_Out_EdMera"
        '
        't_cenaBezDDV
        '
        Me.t_cenaBezDDV.CanShrink = True
        Me.t_cenaBezDDV.Format = "{0:N2}"
        Me.t_cenaBezDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.99699401855469), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388))
        Me.t_cenaBezDDV.Name = "t_cenaBezDDV"
        Me.t_cenaBezDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.00000762939453), Telerik.Reporting.Drawing.Unit.Mm(3.99800181388855))
        Me.t_cenaBezDDV.Style.Font.Bold = False
        Me.t_cenaBezDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_cenaBezDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_cenaBezDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_cenaBezDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_cenaBezDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_cenaBezDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_cenaBezDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_cenaBezDDV.Value = "=Fields.Mat_Isprat_Out_CenaBezDDV"
        '
        'txt_rabat
        '
        Me.txt_rabat.CanShrink = True
        Me.txt_rabat.Format = "{0:N2}"
        Me.txt_rabat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(116.9990005493164), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388))
        Me.txt_rabat.Name = "txt_rabat"
        Me.txt_rabat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.000996589660645), Telerik.Reporting.Drawing.Unit.Mm(3.99800181388855))
        Me.txt_rabat.Style.Font.Bold = False
        Me.txt_rabat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_rabat.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_rabat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_rabat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_rabat.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_rabat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rabat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rabat.Value = "=Fields.Mat_Isprat_Out_RabatPos"
        '
        'txt_ddv
        '
        Me.txt_ddv.CanShrink = True
        Me.txt_ddv.Format = "{0:N2}"
        Me.txt_ddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.00199890136719), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388))
        Me.txt_ddv.Name = "txt_ddv"
        Me.txt_ddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(8.99499225616455), Telerik.Reporting.Drawing.Unit.Mm(3.99800181388855))
        Me.txt_ddv.Style.Font.Bold = False
        Me.txt_ddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_ddv.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_ddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_ddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_ddv.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_ddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ddv.Value = "=Fields.Mat_Isprat_Out_DDVStapka"
        '
        't_vredNaDDV
        '
        Me.t_vredNaDDV.CanShrink = True
        Me.t_vredNaDDV.Format = "{0:N2}"
        Me.t_vredNaDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(135.99899291992188), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388))
        Me.t_vredNaDDV.Name = "t_vredNaDDV"
        Me.t_vredNaDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.998988151550293), Telerik.Reporting.Drawing.Unit.Mm(3.99800181388855))
        Me.t_vredNaDDV.Style.Font.Bold = False
        Me.t_vredNaDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_vredNaDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_vredNaDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_vredNaDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_vredNaDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_vredNaDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_vredNaDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_vredNaDDV.Value = "=Fields.Mat_Isprat_Out_PresmDDV"
        '
        't_CenaSo_DDV
        '
        Me.t_CenaSo_DDV.CanShrink = True
        Me.t_CenaSo_DDV.Format = "{0:N2}"
        Me.t_CenaSo_DDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.0!), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388))
        Me.t_CenaSo_DDV.Name = "t_CenaSo_DDV"
        Me.t_CenaSo_DDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.000014305114746), Telerik.Reporting.Drawing.Unit.Mm(3.99800181388855))
        Me.t_CenaSo_DDV.Style.Font.Bold = False
        Me.t_CenaSo_DDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_CenaSo_DDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_CenaSo_DDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_CenaSo_DDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_CenaSo_DDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_CenaSo_DDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_CenaSo_DDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_CenaSo_DDV.Value = "=Fields.Mat_Isprat_Out_ProdCenaSoDDV"
        '
        't_IznosSoDDV
        '
        Me.t_IznosSoDDV.CanShrink = True
        Me.t_IznosSoDDV.Format = "{0:N2}"
        Me.t_IznosSoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(164.00201416015625), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388))
        Me.t_IznosSoDDV.Name = "t_IznosSoDDV"
        Me.t_IznosSoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20.000017166137695), Telerik.Reporting.Drawing.Unit.Mm(3.99800181388855))
        Me.t_IznosSoDDV.Style.Font.Bold = False
        Me.t_IznosSoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_IznosSoDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_IznosSoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_IznosSoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_IznosSoDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.t_IznosSoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_IznosSoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_ProdIznosSoDDV"
        '
        'txt_BarCode
        '
        formattingrule15.Filters.Add(New Telerik.Reporting.Filter("=Fields.Art_ID like ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingrule15.Style.Visible = False
        Me.txt_BarCode.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule15})
        Me.txt_BarCode.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.186338221576989E-08), Telerik.Reporting.Drawing.Unit.Cm(0.4501033127307892))
        Me.txt_BarCode.Name = "txt_BarCode"
        Me.txt_BarCode.ShowText = False
        Me.txt_BarCode.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.75!), Telerik.Reporting.Drawing.Unit.Mm(5.495948314666748))
        Me.txt_BarCode.Stretch = True
        Me.txt_BarCode.Value = "=Fields.Art_ID"
        '
        't_art_Opis
        '
        Me.t_art_Opis.CanShrink = True
        formattingrule17.Filters.Add(New Telerik.Reporting.Filter("=Fields.Mat_Isprat_Out_Opis_Art_Opis like ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingrule17.Style.Visible = False
        Me.t_art_Opis.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule17})
        Me.t_art_Opis.Format = ""
        Me.t_art_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.0!), Telerik.Reporting.Drawing.Unit.Mm(4.501033306121826))
        Me.t_art_Opis.Name = "t_art_Opis"
        Me.t_art_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(98.08007049560547), Telerik.Reporting.Drawing.Unit.Mm(3.8665335178375244))
        Me.t_art_Opis.Style.Font.Bold = False
        Me.t_art_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_art_Opis.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_art_Opis.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_art_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_art_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_art_Opis.Value = "= Fields.Mat_Isprat_Out_Opis_Art_Opis"
        '
        'txt_PakKol
        '
        Me.txt_PakKol.CanShrink = True
        formattingrule18.Filters.Add(New Telerik.Reporting.Filter("=Fields.Mat_Isprat_Out_PaketKol = 0", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingrule18.Style.Visible = False
        Me.txt_PakKol.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule18})
        Me.txt_PakKol.Format = "{0:N2}"
        Me.txt_PakKol.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.99698638916016), Telerik.Reporting.Drawing.Unit.Mm(3.999998092651367))
        Me.txt_PakKol.Name = "txt_PakKol"
        Me.txt_PakKol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.99799919128418), Telerik.Reporting.Drawing.Unit.Mm(3.868544340133667))
        Me.txt_PakKol.Style.Font.Bold = False
        Me.txt_PakKol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_PakKol.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_PakKol.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_PakKol.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_PakKol.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.txt_PakKol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_PakKol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_PakKol.Value = "=Fields.Mat_Isprat_Out_PaketKol"
        '
        'PicArt
        '
        formattingrule19.Filters.Add(New Telerik.Reporting.Filter("=Fields.ArtFoto IS Null", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingrule19.Style.BackgroundColor = System.Drawing.SystemColors.MenuText
        formattingrule19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        formattingrule19.Style.Visible = False
        Me.PicArt.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule19})
        Me.PicArt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020014523761346936), Telerik.Reporting.Drawing.Unit.Cm(0.00019943872757721692))
        Me.PicArt.Name = "PicArt"
        Me.PicArt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815), Telerik.Reporting.Drawing.Unit.Cm(0.4997998774051666))
        Me.PicArt.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Panel1
        '
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010022401693277061), Telerik.Reporting.Drawing.Unit.Cm(0.0!))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4998998641967773), Telerik.Reporting.Drawing.Unit.Cm(0.09999954700469971))
        '
        'TextBox6
        '
        Me.TextBox6.CanShrink = True
        formattingrule20.Filters.Add(New Telerik.Reporting.Filter("=Fields.Mat_Isprat_Out_Col_Serija like ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingrule20.Style.Visible = False
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule20})
        Me.TextBox6.Format = "{0:N2}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(24.998998641967773), Telerik.Reporting.Drawing.Unit.Mm(4.501033306121826))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.998998641967773), Telerik.Reporting.Drawing.Unit.Mm(3.866525650024414))
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox6.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.TextBox6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.TextBox6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.TextBox6.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= 'Серија: ' + Fields.Mat_Isprat_Out_Col_Serija"
        '
        'TextBox7
        '
        Me.TextBox7.CanShrink = True
        formattingrule21.Filters.Add(New Telerik.Reporting.Filter("=Fields.Mat_Isprat_Out_Col_Rok like ''", Telerik.Reporting.FilterOperator.Equal, _
                "= True"))
        formattingrule21.Style.Visible = False
        Me.TextBox7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingrule21})
        Me.TextBox7.Format = "{0:N2}"
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(55.0!), Telerik.Reporting.Drawing.Unit.Mm(4.501033306121826))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.99799346923828), Telerik.Reporting.Drawing.Unit.Mm(3.866525650024414))
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox7.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.TextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.TextBox7.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0!)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "= 'Рок.: ' + Fields.Mat_Isprat_Out_Col_Rok"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.554625988006592)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_FAdresa, Me.PicMemo, Me.t_FEmriFirmes, Me.t_Femail, Me.t_fZiro, Me.t_JZiro, Me.t_FDeponent, Me.t_JDeponent, Me.txt_FEDB, Me.j_edb, Me.PictureBox1, Me.Panel_Klient, Me.t_Ziro2, Me.t_deponent2, Me.Panel_Info, Me.Panel2, Me.TextBox1, Me.txt_iban_Swift})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        '
        't_FAdresa
        '
        Me.t_FAdresa.CanGrow = False
        Me.t_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172), Telerik.Reporting.Drawing.Unit.Mm(6.0!))
        Me.t_FAdresa.Name = "t_FAdresa"
        Me.t_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469), Telerik.Reporting.Drawing.Unit.Mm(3.9958348274230957))
        Me.t_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FAdresa.TextWrap = False
        Me.t_FAdresa.Value = " "
        '
        'PicMemo
        '
        Me.PicMemo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0!), Telerik.Reporting.Drawing.Unit.Mm(0.07538837939500809))
        Me.PicMemo.Name = "PicMemo"
        Me.PicMemo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(184.08006286621094), Telerik.Reporting.Drawing.Unit.Mm(27.09838104248047))
        Me.PicMemo.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        't_FEmriFirmes
        '
        Me.t_FEmriFirmes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172), Telerik.Reporting.Drawing.Unit.Mm(0.0753895565867424))
        Me.t_FEmriFirmes.Name = "t_FEmriFirmes"
        Me.t_FEmriFirmes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0!), Telerik.Reporting.Drawing.Unit.Mm(5.9246110916137695))
        Me.t_FEmriFirmes.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_FEmriFirmes.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_FEmriFirmes.Style.Font.Bold = True
        Me.t_FEmriFirmes.Style.Font.Name = "Tahoma"
        Me.t_FEmriFirmes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0!)
        Me.t_FEmriFirmes.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FEmriFirmes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FEmriFirmes.Value = "TextBox1"
        '
        't_Femail
        '
        Me.t_Femail.CanGrow = False
        Me.t_Femail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00502014160156), Telerik.Reporting.Drawing.Unit.Mm(9.999998092651367))
        Me.t_Femail.Name = "t_Femail"
        Me.t_Femail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469), Telerik.Reporting.Drawing.Unit.Mm(3.9567337036132812))
        Me.t_Femail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_Femail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Femail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Femail.TextWrap = False
        Me.t_Femail.Value = " "
        '
        't_fZiro
        '
        Me.t_fZiro.CanGrow = False
        Me.t_fZiro.Format = "{0:###-##########-##}"
        Me.t_fZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0!), Telerik.Reporting.Drawing.Unit.Mm(14.000000953674316))
        Me.t_fZiro.Name = "t_fZiro"
        Me.t_fZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.9999942779541), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
        Me.t_fZiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_fZiro.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0!)
        Me.t_fZiro.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0!)
        Me.t_fZiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_fZiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_fZiro.TextWrap = False
        Me.t_fZiro.Value = " 123456789012345"
        '
        't_JZiro
        '
        Me.t_JZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172), Telerik.Reporting.Drawing.Unit.Mm(14.000000953674316))
        Me.t_JZiro.Name = "t_JZiro"
        Me.t_JZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99598693847656), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.t_JZiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_JZiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JZiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JZiro.Value = "Ж-сметка:"
        '
        't_FDeponent
        '
        Me.t_FDeponent.CanGrow = False
        Me.t_FDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0!), Telerik.Reporting.Drawing.Unit.Mm(17.0!))
        Me.t_FDeponent.Name = "t_FDeponent"
        Me.t_FDeponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.9999942779541), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
        Me.t_FDeponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_FDeponent.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0!)
        Me.t_FDeponent.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0!)
        Me.t_FDeponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_FDeponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FDeponent.TextWrap = False
        Me.t_FDeponent.Value = " "
        '
        't_JDeponent
        '
        Me.t_JDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172), Telerik.Reporting.Drawing.Unit.Mm(17.0!))
        Me.t_JDeponent.Name = "t_JDeponent"
        Me.t_JDeponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99599838256836), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.t_JDeponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_JDeponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JDeponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JDeponent.Value = "Депонент:"
        '
        'txt_FEDB
        '
        Me.txt_FEDB.CanGrow = False
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0!), Telerik.Reporting.Drawing.Unit.Mm(20.0!))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(85.99899291992188), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_FEDB.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0!)
        Me.txt_FEDB.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0!)
        Me.txt_FEDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB.TextWrap = False
        Me.txt_FEDB.Value = " "
        '
        'j_edb
        '
        Me.j_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172), Telerik.Reporting.Drawing.Unit.Mm(20.0!))
        Me.j_edb.Name = "j_edb"
        Me.j_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99599838256836), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.j_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.j_edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_edb.Value = "ЕДБ :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0!), Telerik.Reporting.Drawing.Unit.Mm(0.0009998851455748081))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(49.5!), Telerik.Reporting.Drawing.Unit.Mm(24.996997833251953))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Panel_Klient
        '
        Me.Panel_Klient.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_opis, Me.t_J_Opis, Me.t_JKupuvac, Me.txt_KupKonto, Me.t_J_interenBr, Me.txt_KupVendiTel, Me.txt_KupAdresa, Me.txt_KupEmri})
        Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.9999997615814209), Telerik.Reporting.Drawing.Unit.Mm(27.176767349243164))
        Me.Panel_Klient.Name = "Panel_Klient"
        Me.Panel_Klient.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(86.00001525878906), Telerik.Reporting.Drawing.Unit.Mm(28.82323455810547))
        Me.Panel_Klient.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'txt_opis
        '
        Me.txt_opis.Format = "{0}"
        Me.txt_opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.001989364624023), Telerik.Reporting.Drawing.Unit.Mm(22.58349609375))
        Me.txt_opis.Name = "txt_opis"
        Me.txt_opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55.99702835083008), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.txt_opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txt_opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_opis.Value = "= Fields.Mat_Isprat_Out_Opis"
        '
        't_J_Opis
        '
        Me.t_J_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999973773956299), Telerik.Reporting.Drawing.Unit.Mm(22.58349609375))
        Me.t_J_Opis.Name = "t_J_Opis"
        Me.t_J_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.999990463256836), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.t_J_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_J_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Opis.Value = "Опис :"
        '
        't_JKupuvac
        '
        Me.t_JKupuvac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836), Telerik.Reporting.Drawing.Unit.Mm(1.587499976158142))
        Me.t_JKupuvac.Name = "t_JKupuvac"
        Me.t_JKupuvac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.99998664855957), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.t_JKupuvac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_JKupuvac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_JKupuvac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JKupuvac.Value = "Купувач:"
        '
        'txt_KupKonto
        '
        Me.txt_KupKonto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(62.001991271972656), Telerik.Reporting.Drawing.Unit.Mm(1.587499976158142))
        Me.txt_KupKonto.Name = "txt_KupKonto"
        Me.txt_KupKonto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.99799156188965), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.txt_KupKonto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txt_KupKonto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_KupKonto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupKonto.Value = "= Fields.Mat_Isprat_Out_Kupuvac"
        '
        't_J_interenBr
        '
        Me.t_J_interenBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.00198745727539), Telerik.Reporting.Drawing.Unit.Mm(1.587499976158142))
        Me.t_J_interenBr.Name = "t_J_interenBr"
        Me.t_J_interenBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.796466827392578), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.t_J_interenBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_J_interenBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_interenBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_interenBr.Value = "Интерен бр.:"
        '
        'txt_KupVendiTel
        '
        Me.txt_KupVendiTel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836), Telerik.Reporting.Drawing.Unit.Mm(16.58148956298828))
        Me.txt_KupVendiTel.Name = "txt_KupVendiTel"
        Me.txt_KupVendiTel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(81.0!), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316))
        Me.txt_KupVendiTel.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_KupVendiTel.Style.Font.Bold = True
        Me.txt_KupVendiTel.Style.Font.Name = "Tahoma"
        Me.txt_KupVendiTel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0!)
        Me.txt_KupVendiTel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupVendiTel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupVendiTel.Value = "= Fields.Mat_Isprat_Out_Kupuvac_Mesto"
        '
        'txt_KupAdresa
        '
        Me.txt_KupAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836), Telerik.Reporting.Drawing.Unit.Mm(10.579489707946777))
        Me.txt_KupAdresa.Name = "txt_KupAdresa"
        Me.txt_KupAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(81.0!), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316))
        Me.txt_KupAdresa.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_KupAdresa.Style.Font.Bold = True
        Me.txt_KupAdresa.Style.Font.Name = "Tahoma"
        Me.txt_KupAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0!)
        Me.txt_KupAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupAdresa.Value = "= Fields.Mat_Isprat_Out_Kupuvac_Adresa"
        '
        'txt_KupEmri
        '
        Me.txt_KupEmri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836), Telerik.Reporting.Drawing.Unit.Mm(4.577486038208008))
        Me.txt_KupEmri.Name = "txt_KupEmri"
        Me.txt_KupEmri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(81.0!), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316))
        Me.txt_KupEmri.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_KupEmri.Style.Font.Bold = True
        Me.txt_KupEmri.Style.Font.Name = "Tahoma"
        Me.txt_KupEmri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0!)
        Me.txt_KupEmri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupEmri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupEmri.Value = "= Fields.Mat_Isprat_Out_Kupuvac_Ime"
        '
        't_Ziro2
        '
        Me.t_Ziro2.CanGrow = False
        Me.t_Ziro2.Format = "{0:###-##########-##}"
        Me.t_Ziro2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.00199890136719), Telerik.Reporting.Drawing.Unit.Mm(14.000000953674316))
        Me.t_Ziro2.Name = "t_Ziro2"
        Me.t_Ziro2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
        Me.t_Ziro2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_Ziro2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0!)
        Me.t_Ziro2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0!)
        Me.t_Ziro2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_Ziro2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Ziro2.TextWrap = False
        Me.t_Ziro2.Value = " "
        '
        't_deponent2
        '
        Me.t_deponent2.CanGrow = False
        Me.t_deponent2.Format = "{0:###-##########-##}"
        Me.t_deponent2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.00199890136719), Telerik.Reporting.Drawing.Unit.Mm(17.000001907348633))
        Me.t_deponent2.Name = "t_deponent2"
        Me.t_deponent2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
        Me.t_deponent2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_deponent2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0!)
        Me.t_deponent2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0!)
        Me.t_deponent2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_deponent2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_deponent2.TextWrap = False
        Me.t_deponent2.Value = " "
        '
        'Panel_Info
        '
        Me.Panel_Info.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_NazivDok, Me.txt_DatumOD, Me.t_J_Data, Me.txt_BrDOK, Me.t_J_interBr, Me.j_Valuta, Me.j_kurs, Me.t_Valutanolt, Me.t_kursNolt, Me.txt_gui, Me.txt_FakturaBr, Me.t_j_komercialist, Me.TextBox2})
        Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.98893928527832), Telerik.Reporting.Drawing.Unit.Cm(2.7175772190093994))
        Me.Panel_Info.Name = "Panel_Info"
        Me.Panel_Info.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.400001525878906), Telerik.Reporting.Drawing.Unit.Cm(2.98222279548645))
        '
        't_J_NazivDok
        '
        Me.t_J_NazivDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.t_J_NazivDok.Name = "t_J_NazivDok"
        Me.t_J_NazivDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(58.85222244262695), Telerik.Reporting.Drawing.Unit.Mm(10.503936767578125))
        Me.t_J_NazivDok.Style.Font.Bold = True
        Me.t_J_NazivDok.Style.Font.Name = "Tahoma"
        Me.t_J_NazivDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.t_J_NazivDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_NazivDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NazivDok.Value = "Испратница" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Фактура Бр.:"
        '
        'txt_DatumOD
        '
        Me.txt_DatumOD.Format = "{0:G}"
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(21.85523796081543), Telerik.Reporting.Drawing.Unit.Mm(11.707646369934082))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.txt_DatumOD.Style.Font.Bold = False
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txt_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumOD.Value = "= Fields.Mat_Isprat_Out_Datum"
        '
        't_J_Data
        '
        Me.t_J_Data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057), Telerik.Reporting.Drawing.Unit.Mm(11.663398742675781))
        Me.t_J_Data.Name = "t_J_Data"
        Me.t_J_Data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.852237701416016), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.t_J_Data.Style.Font.Bold = False
        Me.t_J_Data.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_J_Data.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Data.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Data.Value = "Датум :"
        '
        'txt_BrDOK
        '
        Me.txt_BrDOK.Format = "{0:N0}"
        Me.txt_BrDOK.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(71.85323333740234), Telerik.Reporting.Drawing.Unit.Mm(11.7518949508667))
        Me.txt_BrDOK.Name = "txt_BrDOK"
        Me.txt_BrDOK.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.txt_BrDOK.Style.Font.Bold = False
        Me.txt_BrDOK.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txt_BrDOK.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_BrDOK.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_BrDOK.Value = "= Fields.Mat_Isprat_Out_BrDok"
        '
        't_J_interBr
        '
        Me.t_J_interBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(44.855224609375), Telerik.Reporting.Drawing.Unit.Mm(11.7518949508667))
        Me.t_J_interBr.Name = "t_J_interBr"
        Me.t_J_interBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.99600601196289), Telerik.Reporting.Drawing.Unit.Mm(3.909499406814575))
        Me.t_J_interBr.Style.Font.Bold = False
        Me.t_J_interBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_J_interBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_interBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_interBr.Value = "Инт. бр. на док. :"
        '
        'j_Valuta
        '
        Me.j_Valuta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.9364092350006104), Telerik.Reporting.Drawing.Unit.Mm(16.822229385375977))
        Me.j_Valuta.Name = "j_Valuta"
        Me.j_Valuta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.17420768737793), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.j_Valuta.Style.Font.Bold = True
        Me.j_Valuta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.j_Valuta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Valuta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Valuta.Value = "Валута :"
        '
        'j_kurs
        '
        Me.j_kurs.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(52.258392333984375), Telerik.Reporting.Drawing.Unit.Mm(16.822229385375977))
        Me.j_kurs.Name = "j_kurs"
        Me.j_kurs.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.449108123779297), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.j_kurs.Style.Font.Bold = True
        Me.j_kurs.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.j_kurs.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_kurs.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_kurs.Value = "Курс :"
        '
        't_Valutanolt
        '
        Me.t_Valutanolt.Format = "{0}"
        Me.t_Valutanolt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.112621307373047), Telerik.Reporting.Drawing.Unit.Mm(16.822229385375977))
        Me.t_Valutanolt.Name = "t_Valutanolt"
        Me.t_Valutanolt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143770217895508), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.t_Valutanolt.Style.Font.Bold = True
        Me.t_Valutanolt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_Valutanolt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_Valutanolt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Valutanolt.Value = "= Fields.Mat_Isprat_Out_Valuta"
        '
        't_kursNolt
        '
        Me.t_kursNolt.Format = "{0}"
        Me.t_kursNolt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(70.70948791503906), Telerik.Reporting.Drawing.Unit.Mm(16.822229385375977))
        Me.t_kursNolt.Name = "t_kursNolt"
        Me.t_kursNolt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.t_kursNolt.Style.Font.Bold = True
        Me.t_kursNolt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_kursNolt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_kursNolt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_kursNolt.Value = "= Fields.Mat_Isprat_Out_Kurs"
        '
        'txt_gui
        '
        Me.txt_gui.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.9364092350006104), Telerik.Reporting.Drawing.Unit.Mm(25.825225830078125))
        Me.txt_gui.Name = "txt_gui"
        Me.txt_gui.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55.14799880981445), Telerik.Reporting.Drawing.Unit.Mm(2.999002695083618))
        Me.txt_gui.Style.Color = System.Drawing.Color.Gray
        Me.txt_gui.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_gui.Value = "= Fields.Mat_Isprat_Out_GUI"
        '
        'txt_FakturaBr
        '
        Me.txt_FakturaBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(60.85523223876953), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057))
        Me.txt_FakturaBr.Name = "txt_FakturaBr"
        Me.txt_FakturaBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.998992919921875), Telerik.Reporting.Drawing.Unit.Mm(10.503936767578125))
        Me.txt_FakturaBr.Style.Font.Bold = True
        Me.txt_FakturaBr.Style.Font.Name = "Tahoma"
        Me.txt_FakturaBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.txt_FakturaBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FakturaBr.Value = "= Fields.Mat_Isprat_Out_IspBr"
        '
        't_j_komercialist
        '
        Me.t_j_komercialist.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0!), Telerik.Reporting.Drawing.Unit.Mm(20.82223129272461))
        Me.t_j_komercialist.Name = "t_j_komercialist"
        Me.t_j_komercialist.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.174205780029297), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.t_j_komercialist.Style.Font.Bold = False
        Me.t_j_komercialist.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_j_komercialist.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_j_komercialist.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_j_komercialist.Value = "Комерциалист:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.112621307373047), Telerik.Reporting.Drawing.Unit.Mm(20.82223129272461))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(63.741607666015625), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759))
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=Fields.komercialist"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Sifra, Me.T_J_RBR, Me.t_J_imenuvanje, Me.t_J_edmera, Me.t_J_kolicina, Me.t_J_cenabezddv, Me.t_J_rabat, Me.T_j_ddv, Me.T_j_ddvvREDNOST, Me.t_J_IznosSoDDV, Me.t_J_CenasoDDV})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0!), Telerik.Reporting.Drawing.Unit.Cm(5.750000476837158))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.499998092651367), Telerik.Reporting.Drawing.Unit.Cm(0.8046263456344604))
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172), Telerik.Reporting.Drawing.Unit.Mm(22.989988327026367))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99599838256836), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "IBAN / Swift :"
        '
        'txt_iban_Swift
        '
        Me.txt_iban_Swift.CanGrow = False
        Me.txt_iban_Swift.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0!), Telerik.Reporting.Drawing.Unit.Mm(22.99200439453125))
        Me.txt_iban_Swift.Name = "txt_iban_Swift"
        Me.txt_iban_Swift.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(85.74360656738281), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743))
        Me.txt_iban_Swift.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.txt_iban_Swift.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0!)
        Me.txt_iban_Swift.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0!)
        Me.txt_iban_Swift.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_iban_Swift.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_iban_Swift.TextWrap = False
        Me.txt_iban_Swift.Value = " "
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9453752040863037)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picpotpis, Me.t_J_TekstiPosht, Me.t_J_Primil, Me.p_gjithsejt, Me.t_J_ZaostanatDolg, Me.t_ZaostanatDolgData, Me.t_Predal, Me.Panel_Deviza, Me.TextBox5, Me.t_text_Posht_fisk})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'picpotpis
        '
        Me.picpotpis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5049614906311035), Telerik.Reporting.Drawing.Unit.Cm(1.971068263053894))
        Me.picpotpis.Name = "picpotpis"
        Me.picpotpis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3839786052703857), Telerik.Reporting.Drawing.Unit.Cm(0.9743039608001709))
        Me.picpotpis.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        't_J_TekstiPosht
        '
        Me.t_J_TekstiPosht.CanShrink = True
        Me.t_J_TekstiPosht.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.0000035762786865), Telerik.Reporting.Drawing.Unit.Mm(6.787360191345215))
        Me.t_J_TekstiPosht.Name = "t_J_TekstiPosht"
        Me.t_J_TekstiPosht.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(106.99999237060547), Telerik.Reporting.Drawing.Unit.Mm(3.2076475620269775))
        Me.t_J_TekstiPosht.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.t_J_TekstiPosht.Value = "Напомена:  За испорачаната роба рекламации се примаат во моментот на издавањето " & _
            "на робата."
        '
        't_J_Primil
        '
        Me.t_J_Primil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(5.000001430511475), Telerik.Reporting.Drawing.Unit.Mm(19.710681915283203))
        Me.t_J_Primil.Name = "t_J_Primil"
        Me.t_J_Primil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42.0!), Telerik.Reporting.Drawing.Unit.Mm(6.255945205688477))
        Me.t_J_Primil.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Primil.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_J_Primil.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Primil.Value = "Примил,"
        '
        't_J_ZaostanatDolg
        '
        Me.t_J_ZaostanatDolg.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10000021755695343), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692))
        Me.t_J_ZaostanatDolg.Name = "t_J_ZaostanatDolg"
        Me.t_J_ZaostanatDolg.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.999799966812134), Telerik.Reporting.Drawing.Unit.Cm(0.48387226462364197))
        Me.t_J_ZaostanatDolg.Style.Font.Bold = True
        Me.t_J_ZaostanatDolg.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_J_ZaostanatDolg.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_ZaostanatDolg.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_ZaostanatDolg.Value = "Заостанат долг :"
        '
        't_ZaostanatDolgData
        '
        Me.t_ZaostanatDolgData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.100000381469727), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692))
        Me.t_ZaostanatDolgData.Name = "t_ZaostanatDolgData"
        Me.t_ZaostanatDolgData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421), Telerik.Reporting.Drawing.Unit.Cm(0.48387226462364197))
        Me.t_ZaostanatDolgData.Style.Font.Bold = True
        Me.t_ZaostanatDolgData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_ZaostanatDolgData.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_ZaostanatDolgData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_ZaostanatDolgData.Value = " "
        '
        't_Predal
        '
        Me.t_Predal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172), Telerik.Reporting.Drawing.Unit.Mm(19.453754425048828))
        Me.t_Predal.Name = "t_Predal"
        Me.t_Predal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42.0!), Telerik.Reporting.Drawing.Unit.Mm(6.255945205688477))
        Me.t_Predal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_Predal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.t_Predal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Predal.Value = "Предал,"
        '
        'Panel_Deviza
        '
        Me.Panel_Deviza.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_Valuta_Iznos, Me.t_Valuta, Me.j_Dev_Iznos})
        Me.Panel_Deviza.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0!), Telerik.Reporting.Drawing.Unit.Cm(2.0009024143218994))
        Me.Panel_Deviza.Name = "Panel_Deviza"
        Me.Panel_Deviza.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.399900913238525), Telerik.Reporting.Drawing.Unit.Cm(0.5000007152557373))
        '
        't_Valuta_Iznos
        '
        Me.t_Valuta_Iznos.CanGrow = False
        Me.t_Valuta_Iznos.Format = "{0:N2}"
        Me.t_Valuta_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(36.99484634399414), Telerik.Reporting.Drawing.Unit.Mm(0.0!))
        Me.t_Valuta_Iznos.Name = "t_Valuta_Iznos"
        Me.t_Valuta_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209))
        Me.t_Valuta_Iznos.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_Valuta_Iznos.Style.Font.Bold = True
        Me.t_Valuta_Iznos.Style.Font.Name = "Tahoma"
        Me.t_Valuta_Iznos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_Valuta_Iznos.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_Valuta_Iznos.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_Valuta_Iznos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_Valuta_Iznos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Valuta_Iznos.TextWrap = False
        Me.t_Valuta_Iznos.Value = "= Sum(Fields.Mat_Isprat_Out_ProdIznosSoDDV) / Fields.Mat_Isprat_Out_Kurs"
        '
        't_Valuta
        '
        Me.t_Valuta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(61.102420806884766), Telerik.Reporting.Drawing.Unit.Mm(0.0!))
        Me.t_Valuta.Name = "t_Valuta"
        Me.t_Valuta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.896585464477539), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209))
        Me.t_Valuta.Style.Font.Bold = True
        Me.t_Valuta.Style.Font.Name = "Tahoma"
        Me.t_Valuta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.t_Valuta.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_Valuta.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.t_Valuta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_Valuta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Valuta.Value = "= Fields.Mat_Isprat_Out_Valuta"
        '
        'j_Dev_Iznos
        '
        Me.j_Dev_Iznos.CanGrow = False
        Me.j_Dev_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057), Telerik.Reporting.Drawing.Unit.Mm(0.0!))
        Me.j_Dev_Iznos.Name = "j_Dev_Iznos"
        Me.j_Dev_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.182491302490234), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209))
        Me.j_Dev_Iznos.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.j_Dev_Iznos.Style.Font.Bold = True
        Me.j_Dev_Iznos.Style.Font.Name = "Tahoma"
        Me.j_Dev_Iznos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.j_Dev_Iznos.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.j_Dev_Iznos.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.j_Dev_Iznos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Dev_Iznos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Dev_Iznos.TextWrap = False
        Me.j_Dev_Iznos.Value = "Девизен Износ :"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10000008344650269), Telerik.Reporting.Drawing.Unit.Cm(1.1417304277420044))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.69999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.3587711751461029))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox5.Value = "=Fields.Mat_Isprat_Out_Opis_Faktura"
        '
        't_text_Posht_fisk
        '
        Me.t_text_Posht_fisk.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0999998152256012), Telerik.Reporting.Drawing.Unit.Cm(1.500701904296875))
        Me.t_text_Posht_fisk.Name = "t_text_Posht_fisk"
        Me.t_text_Posht_fisk.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.69999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.3587711751461029))
        Me.t_text_Posht_fisk.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.t_text_Posht_fisk.Value = " "
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        '
        'Mat_EX_Print_Faktura
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Mat_EX_Print_Faktura"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0!), Telerik.Reporting.Drawing.Unit.Mm(10.0!), Telerik.Reporting.Drawing.Unit.Mm(5.0!), Telerik.Reporting.Drawing.Unit.Mm(5.0!))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        stylerule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        stylerule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        stylerule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {stylerule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.5!)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
