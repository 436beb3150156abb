Partial Public Class Mat_EX_Print_Faktura
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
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
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txt_Osn0 = New Telerik.Reporting.TextBox()
        Me.txt_ddvOsn0 = New Telerik.Reporting.TextBox()
        Me.txt_VkupnoDDV0levo = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txt_Osn8 = New Telerik.Reporting.TextBox()
        Me.txt_ddvOsn8 = New Telerik.Reporting.TextBox()
        Me.txt_VkupnoDDV8levo = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.p_gjithsejt = New Telerik.Reporting.Panel()
        Me.t_J_down_Vkupno = New Telerik.Reporting.TextBox()
        Me.txt_VkupnoPlat = New Telerik.Reporting.TextBox()
        Me.t_J_ZaNaplata = New Telerik.Reporting.TextBox()
        Me.txt_Vkupno = New Telerik.Reporting.TextBox()
        Me.t_J_Down_rabat = New Telerik.Reporting.TextBox()
        Me.txt_rabat_Vkupno = New Telerik.Reporting.TextBox()
        Me.t_J_Down_DDV5 = New Telerik.Reporting.TextBox()
        Me.txt_DDV5 = New Telerik.Reporting.TextBox()
        Me.t_J_Down_DDV18 = New Telerik.Reporting.TextBox()
        Me.txt_DDV18 = New Telerik.Reporting.TextBox()
        Me.t_J_Down_Den = New Telerik.Reporting.TextBox()
        Me.txt_DDV10 = New Telerik.Reporting.TextBox()
        Me.t_J_Down_DDV10 = New Telerik.Reporting.TextBox()
        Me.txt_DDV8 = New Telerik.Reporting.TextBox()
        Me.t_J_Down_DDV8 = New Telerik.Reporting.TextBox()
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
        Me.PicArt = New Telerik.Reporting.PictureBox()
        Me.txt_rbr = New Telerik.Reporting.TextBox()
        Me.txt_rbrShifra = New Telerik.Reporting.TextBox()
        Me.txt_kolicina = New Telerik.Reporting.TextBox()
        Me.txt_nazivArt = New Telerik.Reporting.TextBox()
        Me.txt_edmera = New Telerik.Reporting.TextBox()
        Me.t_cenaBezDDV = New Telerik.Reporting.TextBox()
        Me.txt_rabat = New Telerik.Reporting.TextBox()
        Me.txt_ddv = New Telerik.Reporting.TextBox()
        Me.t_vredNaDDV = New Telerik.Reporting.TextBox()
        Me.t_CenaSo_DDV = New Telerik.Reporting.TextBox()
        Me.t_IznosSoDDV = New Telerik.Reporting.TextBox()
        Me.txt_BarCode = New Telerik.Reporting.Barcode()
        Me.t_art_Opis = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.t_art_rok = New Telerik.Reporting.TextBox()
        Me.t_art_serija = New Telerik.Reporting.TextBox()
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
        Me.t_J_Mesec = New Telerik.Reporting.TextBox()
        Me.t_J_Godina = New Telerik.Reporting.TextBox()
        Me.t_MesecData = New Telerik.Reporting.TextBox()
        Me.t_GodinaData = New Telerik.Reporting.TextBox()
        Me.txt_gui = New Telerik.Reporting.TextBox()
        Me.txt_FakturaBr = New Telerik.Reporting.TextBox()
        Me.t_izdadenoOd = New Telerik.Reporting.TextBox()
        Me.t_J_IzdadenoOd = New Telerik.Reporting.TextBox()
        Me.t_komerc = New Telerik.Reporting.TextBox()
        Me.t_j_komerc = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.t_J_ZaostanatDolg = New Telerik.Reporting.TextBox()
        Me.t_ZaostanatDolgData = New Telerik.Reporting.TextBox()
        Me.Panel_Deviza = New Telerik.Reporting.Panel()
        Me.j_Dev_Iznos = New Telerik.Reporting.TextBox()
        Me.t_Valuta_Iznos = New Telerik.Reporting.TextBox()
        Me.t_Valuta = New Telerik.Reporting.TextBox()
        Me.Panel_report_Footer = New Telerik.Reporting.Panel()
        Me.t_F_Faktura_Opis = New Telerik.Reporting.TextBox()
        Me.picpotpis = New Telerik.Reporting.PictureBox()
        Me.t_J_TekstiPosht = New Telerik.Reporting.TextBox()
        Me.t_J_Cen32 = New Telerik.Reporting.TextBox()
        Me.pic_Pecat = New Telerik.Reporting.PictureBox()
        Me.t_J_Tekst_Potpisnik = New Telerik.Reporting.TextBox()
        Me.t_J_Potpis = New Telerik.Reporting.TextBox()
        Me.t_J_Primil = New Telerik.Reporting.TextBox()
        Me.t_J_Fakturiral = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.PageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Footer_Panel = New Telerik.Reporting.Panel()
        Me.picpotpis_Footer = New Telerik.Reporting.PictureBox()
        Me.t_F_Faktura_Opis_Footer = New Telerik.Reporting.TextBox()
        Me.t_J_Primil_Footer = New Telerik.Reporting.TextBox()
        Me.t_J_Potpis_Footer = New Telerik.Reporting.TextBox()
        Me.t_J_Tekst_Potpisnik_Footer = New Telerik.Reporting.TextBox()
        Me.pic_Pecat_Footer = New Telerik.Reporting.PictureBox()
        Me.t_J_Cen32_Footer = New Telerik.Reporting.TextBox()
        Me.t_J_TekstiPosht_Footer = New Telerik.Reporting.TextBox()
        Me.t_J_Fakturiral_Footer = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'P_ddvkalk
        '
        Me.P_ddvkalk.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox85, Me.TextBox86, Me.t_J_Vkupno_Vkupno2, Me.t_J_Osnovica, Me.txt_ddvOsn18, Me.t_J_Vkup_Vkupno, Me.txt_VkupnoDDV5levo, Me.txt_ddvOsn5, Me.txt_Osn5, Me.txt_Osn18, Me.txt_VkupnoDDV18levo, Me.txt_VkupOsn, Me.txt_vkupOsnDDV, Me.txt_VkupnoVkupnoLevo, Me.t_J_VkupDDV, Me.txt_Osn10, Me.txt_ddvOsn10, Me.txt_VkupnoDDV10levo, Me.TextBox10, Me.txt_Osn0, Me.txt_ddvOsn0, Me.txt_VkupnoDDV0levo, Me.TextBox8, Me.txt_Osn8, Me.txt_ddvOsn8, Me.txt_VkupnoDDV8levo, Me.TextBox9})
        Me.P_ddvkalk.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.9999985694885254R), Telerik.Reporting.Drawing.Unit.Mm(4.1061553955078125R))
        Me.P_ddvkalk.Name = "P_ddvkalk"
        Me.P_ddvkalk.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(92R), Telerik.Reporting.Drawing.Unit.Mm(30.249914169311523R))
        Me.P_ddvkalk.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox85
        '
        Me.TextBox85.CanGrow = False
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(8.24990463256836R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.99399185180664R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.TextBox85.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.TextBox85.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.Font.Bold = False
        Me.TextBox85.Style.Font.Name = "Tahoma"
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.TextWrap = False
        Me.TextBox85.Value = "5 %"
        '
        'TextBox86
        '
        Me.TextBox86.CanGrow = False
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(18.249910354614258R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.99399757385254R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.TextBox86.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.TextBox86.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.Font.Bold = False
        Me.TextBox86.Style.Font.Name = "Tahoma"
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.TextWrap = False
        Me.TextBox86.Value = "18 %"
        '
        't_J_Vkupno_Vkupno2
        '
        Me.t_J_Vkupno_Vkupno2.CanGrow = False
        Me.t_J_Vkupno_Vkupno2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(21.494787216186523R))
        Me.t_J_Vkupno_Vkupno2.Name = "t_J_Vkupno_Vkupno2"
        Me.t_J_Vkupno_Vkupno2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.992996215820312R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_Vkupno_Vkupno2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Vkupno_Vkupno2.Style.Font.Bold = False
        Me.t_J_Vkupno_Vkupno2.Style.Font.Name = "Tahoma"
        Me.t_J_Vkupno_Vkupno2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Vkupno_Vkupno2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Vkupno_Vkupno2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Vkupno_Vkupno2.TextWrap = False
        Me.t_J_Vkupno_Vkupno2.Value = "Вкупно :"
        '
        't_J_Osnovica
        '
        Me.t_J_Osnovica.CanGrow = False
        Me.t_J_Osnovica.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(17.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.t_J_Osnovica.Name = "t_J_Osnovica"
        Me.t_J_Osnovica.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_Osnovica.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.t_J_Osnovica.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_Osnovica.Style.Font.Bold = False
        Me.t_J_Osnovica.Style.Font.Name = "Tahoma"
        Me.t_J_Osnovica.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Osnovica.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_Osnovica.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_Osnovica.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_Osnovica.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_Osnovica.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_J_Osnovica.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Osnovica.TextWrap = False
        Me.t_J_Osnovica.Value = "Основица"
        '
        'txt_ddvOsn18
        '
        Me.txt_ddvOsn18.CanGrow = False
        Me.txt_ddvOsn18.Format = "{0:N2}"
        Me.txt_ddvOsn18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(41.99399185180664R), Telerik.Reporting.Drawing.Unit.Mm(18.249910354614258R))
        Me.txt_ddvOsn18.Name = "txt_ddvOsn18"
        Me.txt_ddvOsn18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_ddvOsn18.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_ddvOsn18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_ddvOsn18.Style.Font.Bold = False
        Me.txt_ddvOsn18.Style.Font.Name = "Tahoma"
        Me.txt_ddvOsn18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_ddvOsn18.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn18.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ddvOsn18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ddvOsn18.TextWrap = False
        Me.txt_ddvOsn18.Value = " "
        '
        't_J_Vkup_Vkupno
        '
        Me.t_J_Vkup_Vkupno.CanGrow = False
        Me.t_J_Vkup_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.99199676513672R), Telerik.Reporting.Drawing.Unit.Mm(0.004021072294563055R))
        Me.t_J_Vkup_Vkupno.Name = "t_J_Vkup_Vkupno"
        Me.t_J_Vkup_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_Vkup_Vkupno.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.t_J_Vkup_Vkupno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_Vkup_Vkupno.Style.Font.Bold = False
        Me.t_J_Vkup_Vkupno.Style.Font.Name = "Tahoma"
        Me.t_J_Vkup_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Vkup_Vkupno.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_Vkup_Vkupno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_Vkup_Vkupno.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_Vkup_Vkupno.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_Vkup_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_J_Vkup_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Vkup_Vkupno.TextWrap = False
        Me.t_J_Vkup_Vkupno.Value = "Вкупно"
        '
        'txt_VkupnoDDV5levo
        '
        Me.txt_VkupnoDDV5levo.CanGrow = False
        Me.txt_VkupnoDDV5levo.Format = "{0:N2}"
        Me.txt_VkupnoDDV5levo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.99099731445312R), Telerik.Reporting.Drawing.Unit.Mm(8.249926567077637R))
        Me.txt_VkupnoDDV5levo.Name = "txt_VkupnoDDV5levo"
        Me.txt_VkupnoDDV5levo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_VkupnoDDV5levo.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_VkupnoDDV5levo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VkupnoDDV5levo.Style.Font.Bold = False
        Me.txt_VkupnoDDV5levo.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoDDV5levo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_VkupnoDDV5levo.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV5levo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV5levo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV5levo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV5levo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VkupnoDDV5levo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoDDV5levo.TextWrap = False
        Me.txt_VkupnoDDV5levo.Value = " "
        '
        'txt_ddvOsn5
        '
        Me.txt_ddvOsn5.CanGrow = False
        Me.txt_ddvOsn5.Format = "{0:N2}"
        Me.txt_ddvOsn5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(41.99298858642578R), Telerik.Reporting.Drawing.Unit.Mm(8.249916076660156R))
        Me.txt_ddvOsn5.Name = "txt_ddvOsn5"
        Me.txt_ddvOsn5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_ddvOsn5.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_ddvOsn5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_ddvOsn5.Style.Font.Bold = False
        Me.txt_ddvOsn5.Style.Font.Name = "Tahoma"
        Me.txt_ddvOsn5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_ddvOsn5.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn5.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ddvOsn5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ddvOsn5.TextWrap = False
        Me.txt_ddvOsn5.Value = " "
        '
        'txt_Osn5
        '
        Me.txt_Osn5.CanGrow = False
        Me.txt_Osn5.Format = "{0:N2}"
        Me.txt_Osn5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(17.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(8.249916076660156R))
        Me.txt_Osn5.Name = "txt_Osn5"
        Me.txt_Osn5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_Osn5.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_Osn5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Osn5.Style.Font.Bold = False
        Me.txt_Osn5.Style.Font.Name = "Tahoma"
        Me.txt_Osn5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_Osn5.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn5.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Osn5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Osn5.TextWrap = False
        Me.txt_Osn5.Value = " "
        '
        'txt_Osn18
        '
        Me.txt_Osn18.CanGrow = False
        Me.txt_Osn18.Format = "{0:N2}"
        Me.txt_Osn18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(17.996000289916992R), Telerik.Reporting.Drawing.Unit.Mm(18.249910354614258R))
        Me.txt_Osn18.Name = "txt_Osn18"
        Me.txt_Osn18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_Osn18.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_Osn18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Osn18.Style.Font.Bold = False
        Me.txt_Osn18.Style.Font.Name = "Tahoma"
        Me.txt_Osn18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_Osn18.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn18.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Osn18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Osn18.TextWrap = False
        Me.txt_Osn18.Value = " "
        '
        'txt_VkupnoDDV18levo
        '
        Me.txt_VkupnoDDV18levo.CanGrow = False
        Me.txt_VkupnoDDV18levo.Format = "{0:N2}"
        Me.txt_VkupnoDDV18levo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.99099731445312R), Telerik.Reporting.Drawing.Unit.Mm(18.249927520751953R))
        Me.txt_VkupnoDDV18levo.Name = "txt_VkupnoDDV18levo"
        Me.txt_VkupnoDDV18levo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_VkupnoDDV18levo.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_VkupnoDDV18levo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VkupnoDDV18levo.Style.Font.Bold = False
        Me.txt_VkupnoDDV18levo.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoDDV18levo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_VkupnoDDV18levo.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV18levo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV18levo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV18levo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV18levo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VkupnoDDV18levo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoDDV18levo.TextWrap = False
        Me.txt_VkupnoDDV18levo.Value = " "
        '
        'txt_VkupOsn
        '
        Me.txt_VkupOsn.CanGrow = False
        Me.txt_VkupOsn.Format = "{0:N2}"
        Me.txt_VkupOsn.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(17.81149673461914R), Telerik.Reporting.Drawing.Unit.Mm(21.493785858154297R))
        Me.txt_VkupOsn.Name = "txt_VkupOsn"
        Me.txt_VkupOsn.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_VkupOsn.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_VkupOsn.Style.Font.Bold = False
        Me.txt_VkupOsn.Style.Font.Name = "Tahoma"
        Me.txt_VkupOsn.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_VkupOsn.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupOsn.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupOsn.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupOsn.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupOsn.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VkupOsn.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupOsn.TextWrap = False
        Me.txt_VkupOsn.Value = " "
        '
        'txt_vkupOsnDDV
        '
        Me.txt_vkupOsnDDV.CanGrow = False
        Me.txt_vkupOsnDDV.Format = "{0:N2}"
        Me.txt_vkupOsnDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(41.80849075317383R), Telerik.Reporting.Drawing.Unit.Mm(21.493785858154297R))
        Me.txt_vkupOsnDDV.Name = "txt_vkupOsnDDV"
        Me.txt_vkupOsnDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_vkupOsnDDV.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_vkupOsnDDV.Style.Font.Bold = False
        Me.txt_vkupOsnDDV.Style.Font.Name = "Tahoma"
        Me.txt_vkupOsnDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_vkupOsnDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_vkupOsnDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_vkupOsnDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_vkupOsnDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_vkupOsnDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_vkupOsnDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_vkupOsnDDV.TextWrap = False
        Me.txt_vkupOsnDDV.Value = " "
        '
        'txt_VkupnoVkupnoLevo
        '
        Me.txt_VkupnoVkupnoLevo.CanGrow = False
        Me.txt_VkupnoVkupnoLevo.Format = "{0:N2}"
        Me.txt_VkupnoVkupnoLevo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.80648803710938R), Telerik.Reporting.Drawing.Unit.Mm(21.493785858154297R))
        Me.txt_VkupnoVkupnoLevo.Name = "txt_VkupnoVkupnoLevo"
        Me.txt_VkupnoVkupnoLevo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_VkupnoVkupnoLevo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_VkupnoVkupnoLevo.Style.Font.Bold = False
        Me.txt_VkupnoVkupnoLevo.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoVkupnoLevo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_VkupnoVkupnoLevo.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoVkupnoLevo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoVkupnoLevo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoVkupnoLevo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoVkupnoLevo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VkupnoVkupnoLevo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoVkupnoLevo.TextWrap = False
        Me.txt_VkupnoVkupnoLevo.Value = " "
        '
        't_J_VkupDDV
        '
        Me.t_J_VkupDDV.CanGrow = False
        Me.t_J_VkupDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(41.99399185180664R), Telerik.Reporting.Drawing.Unit.Mm(0.004021072294563055R))
        Me.t_J_VkupDDV.Name = "t_J_VkupDDV"
        Me.t_J_VkupDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_VkupDDV.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.t_J_VkupDDV.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_VkupDDV.Style.Font.Bold = False
        Me.t_J_VkupDDV.Style.Font.Name = "Tahoma"
        Me.t_J_VkupDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_VkupDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_VkupDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_VkupDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_VkupDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_VkupDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_J_VkupDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_VkupDDV.TextWrap = False
        Me.t_J_VkupDDV.Value = "ДДВ"
        '
        'txt_Osn10
        '
        Me.txt_Osn10.CanGrow = False
        Me.txt_Osn10.Format = "{0:N2}"
        Me.txt_Osn10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(17.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(15.006028175354004R))
        Me.txt_Osn10.Name = "txt_Osn10"
        Me.txt_Osn10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_Osn10.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_Osn10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Osn10.Style.Font.Bold = False
        Me.txt_Osn10.Style.Font.Name = "Tahoma"
        Me.txt_Osn10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_Osn10.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn10.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Osn10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Osn10.TextWrap = False
        Me.txt_Osn10.Value = " "
        '
        'txt_ddvOsn10
        '
        Me.txt_ddvOsn10.CanGrow = False
        Me.txt_ddvOsn10.Format = "{0:N2}"
        Me.txt_ddvOsn10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(41.993995666503906R), Telerik.Reporting.Drawing.Unit.Mm(15.006028175354004R))
        Me.txt_ddvOsn10.Name = "txt_ddvOsn10"
        Me.txt_ddvOsn10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_ddvOsn10.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_ddvOsn10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_ddvOsn10.Style.Font.Bold = False
        Me.txt_ddvOsn10.Style.Font.Name = "Tahoma"
        Me.txt_ddvOsn10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_ddvOsn10.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn10.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ddvOsn10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ddvOsn10.TextWrap = False
        Me.txt_ddvOsn10.Value = " "
        '
        'txt_VkupnoDDV10levo
        '
        Me.txt_VkupnoDDV10levo.CanGrow = False
        Me.txt_VkupnoDDV10levo.Format = "{0:N2}"
        Me.txt_VkupnoDDV10levo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(66.07107543945312R), Telerik.Reporting.Drawing.Unit.Mm(15.006028175354004R))
        Me.txt_VkupnoDDV10levo.Name = "txt_VkupnoDDV10levo"
        Me.txt_VkupnoDDV10levo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_VkupnoDDV10levo.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_VkupnoDDV10levo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VkupnoDDV10levo.Style.Font.Bold = False
        Me.txt_VkupnoDDV10levo.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoDDV10levo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_VkupnoDDV10levo.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV10levo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV10levo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV10levo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV10levo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_VkupnoDDV10levo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoDDV10levo.TextWrap = False
        Me.txt_VkupnoDDV10levo.Value = " "
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(15.006017684936523R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.99399185180664R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.TextBox10.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Name = "Tahoma"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.TextWrap = False
        Me.TextBox10.Value = "10 %"
        '
        'txt_Osn0
        '
        Me.txt_Osn0.CanGrow = False
        Me.txt_Osn0.Format = "{0:N2}"
        Me.txt_Osn0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(17.996000289916992R), Telerik.Reporting.Drawing.Unit.Mm(5.0060248374938965R))
        Me.txt_Osn0.Name = "txt_Osn0"
        Me.txt_Osn0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_Osn0.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_Osn0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Osn0.Style.Font.Bold = False
        Me.txt_Osn0.Style.Font.Name = "Tahoma"
        Me.txt_Osn0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_Osn0.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn0.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn0.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn0.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn0.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Osn0.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Osn0.TextWrap = False
        Me.txt_Osn0.Value = " "
        '
        'txt_ddvOsn0
        '
        Me.txt_ddvOsn0.CanGrow = False
        Me.txt_ddvOsn0.Format = "{0:N2}"
        Me.txt_ddvOsn0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(41.80849838256836R), Telerik.Reporting.Drawing.Unit.Mm(5.0060248374938965R))
        Me.txt_ddvOsn0.Name = "txt_ddvOsn0"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
