Partial Class Mat_EX_Print_DEV_Ispratnica
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents t_FEmriFirmes As Telerik.Reporting.TextBox
    Friend WithEvents t_FAdresa As Telerik.Reporting.TextBox
    Friend WithEvents t_Femail As Telerik.Reporting.TextBox
    Friend WithEvents t_fZiro As Telerik.Reporting.TextBox
    Friend WithEvents t_JZiro As Telerik.Reporting.TextBox
    Friend WithEvents t_FDeponent As Telerik.Reporting.TextBox
    Friend WithEvents t_JDeponent As Telerik.Reporting.TextBox
    Friend WithEvents txt_FEDB As Telerik.Reporting.TextBox
    Friend WithEvents j_edb As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents Panel_Klient As Telerik.Reporting.Panel
    Friend WithEvents txt_opis As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Opis As Telerik.Reporting.TextBox
    Friend WithEvents t_JKupuvac As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupKonto As Telerik.Reporting.TextBox
    Friend WithEvents t_J_interenBr As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupVendiTel As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupAdresa As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupEmri As Telerik.Reporting.TextBox
    Friend WithEvents txt_gui As Telerik.Reporting.TextBox
    Friend WithEvents txt_DatumOD As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Data As Telerik.Reporting.TextBox
    Friend WithEvents txt_BrDOK As Telerik.Reporting.TextBox
    Friend WithEvents t_J_interBr As Telerik.Reporting.TextBox
    Friend WithEvents j_Valuta As Telerik.Reporting.TextBox
    Friend WithEvents j_kurs As Telerik.Reporting.TextBox
    Friend WithEvents t_Valutanolt As Telerik.Reporting.TextBox
    Friend WithEvents t_kursNolt As Telerik.Reporting.TextBox
    Friend WithEvents t_J_NazivDok As Telerik.Reporting.TextBox
    Friend WithEvents txt_FakturaBr As Telerik.Reporting.TextBox
    Friend WithEvents txt_rbrShifra As Telerik.Reporting.TextBox
    Friend WithEvents txt_rbr As Telerik.Reporting.TextBox
    Friend WithEvents txt_kolicina As Telerik.Reporting.TextBox
    Friend WithEvents txt_nazivArt As Telerik.Reporting.TextBox
    Friend WithEvents txt_edmera As Telerik.Reporting.TextBox
    Friend WithEvents t_IznosSoDDV As Telerik.Reporting.TextBox
    Friend WithEvents t_J_IznosSoDDV As Telerik.Reporting.TextBox
    Friend WithEvents t_J_cenabezddv As Telerik.Reporting.TextBox
    Friend WithEvents t_J_edmera As Telerik.Reporting.TextBox
    Friend WithEvents t_J_imenuvanje As Telerik.Reporting.TextBox
    Friend WithEvents t_J_kolicina As Telerik.Reporting.TextBox
    Friend WithEvents T_J_RBR As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Sifra As Telerik.Reporting.TextBox
    Friend WithEvents txt_BarCode As Telerik.Reporting.Barcode
    Friend WithEvents t_art_Opis As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents p_gjithsejt As Telerik.Reporting.Panel
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents j_Dev_Iznos As Telerik.Reporting.TextBox
    Friend WithEvents t_Valuta_Iznos As Telerik.Reporting.TextBox
    Friend WithEvents t_Valuta As Telerik.Reporting.TextBox
    Friend WithEvents t_Ziro2 As Telerik.Reporting.TextBox
    Friend WithEvents t_deponent2 As Telerik.Reporting.TextBox
    Friend WithEvents t_Predal As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents PicMemo As Telerik.Reporting.PictureBox
    Friend WithEvents Panel_Info As Telerik.Reporting.Panel
    Friend WithEvents PicArt As Telerik.Reporting.PictureBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents t_j_komercialist As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_iban_Swift As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.p_gjithsejt = New Telerik.Reporting.Panel()
        Me.t_Valuta = New Telerik.Reporting.TextBox()
        Me.t_Valuta_Iznos = New Telerik.Reporting.TextBox()
        Me.j_Dev_Iznos = New Telerik.Reporting.TextBox()
        Me.t_J_IznosSoDDV = New Telerik.Reporting.TextBox()
        Me.t_J_cenabezddv = New Telerik.Reporting.TextBox()
        Me.t_J_edmera = New Telerik.Reporting.TextBox()
        Me.t_J_imenuvanje = New Telerik.Reporting.TextBox()
        Me.t_J_kolicina = New Telerik.Reporting.TextBox()
        Me.T_J_RBR = New Telerik.Reporting.TextBox()
        Me.t_J_Sifra = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txt_rbrShifra = New Telerik.Reporting.TextBox()
        Me.txt_rbr = New Telerik.Reporting.TextBox()
        Me.txt_kolicina = New Telerik.Reporting.TextBox()
        Me.txt_nazivArt = New Telerik.Reporting.TextBox()
        Me.txt_edmera = New Telerik.Reporting.TextBox()
        Me.t_IznosSoDDV = New Telerik.Reporting.TextBox()
        Me.txt_BarCode = New Telerik.Reporting.Barcode()
        Me.t_art_Opis = New Telerik.Reporting.TextBox()
        Me.PicArt = New Telerik.Reporting.PictureBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.t_FAdresa = New Telerik.Reporting.TextBox()
        Me.PicMemo = New Telerik.Reporting.PictureBox()
        Me.t_FEmriFirmes = New Telerik.Reporting.TextBox()
        Me.t_Femail = New Telerik.Reporting.TextBox()
        Me.t_fZiro = New Telerik.Reporting.TextBox()
        Me.t_JZiro = New Telerik.Reporting.TextBox()
        Me.t_FDeponent = New Telerik.Reporting.TextBox()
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
        Me.t_Ziro2 = New Telerik.Reporting.TextBox()
        Me.t_deponent2 = New Telerik.Reporting.TextBox()
        Me.Panel_Info = New Telerik.Reporting.Panel()
        Me.t_J_NazivDok = New Telerik.Reporting.TextBox()
        Me.txt_DatumOD = New Telerik.Reporting.TextBox()
        Me.t_J_Data = New Telerik.Reporting.TextBox()
        Me.txt_BrDOK = New Telerik.Reporting.TextBox()
        Me.t_J_interBr = New Telerik.Reporting.TextBox()
        Me.j_Valuta = New Telerik.Reporting.TextBox()
        Me.j_kurs = New Telerik.Reporting.TextBox()
        Me.t_Valutanolt = New Telerik.Reporting.TextBox()
        Me.t_kursNolt = New Telerik.Reporting.TextBox()
        Me.txt_gui = New Telerik.Reporting.TextBox()
        Me.txt_FakturaBr = New Telerik.Reporting.TextBox()
        Me.t_j_komercialist = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txt_iban_Swift = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.t_Predal = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'p_gjithsejt
        '
        Me.p_gjithsejt.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_Valuta, Me.t_Valuta_Iznos, Me.j_Dev_Iznos})
        Me.p_gjithsejt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(5.403989007390919E-07R))
        Me.p_gjithsejt.Name = "p_gjithsejt"
        Me.p_gjithsejt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.489858150482178R), Telerik.Reporting.Drawing.Unit.Cm(0.6953749060630798R))
        '
        't_Valuta
        '
        Me.t_Valuta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(62.00099563598633R), Telerik.Reporting.Drawing.Unit.Mm(1.9537513256072998R))
        Me.t_Valuta.Name = "t_Valuta"
        Me.t_Valuta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.896585464477539R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_Valuta.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.t_Valuta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_Valuta.Style.Font.Bold = True
        Me.t_Valuta.Style.Font.Name = "Tahoma"
        Me.t_Valuta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.t_Valuta.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_Valuta.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_Valuta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_Valuta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Valuta.Value = "= Fields.Mat_Isprat_Out_Valuta"
        '
        't_Valuta_Iznos
        '
        Me.t_Valuta_Iznos.CanGrow = False
        Me.t_Valuta_Iznos.Format = "{0:N2}"
        Me.t_Valuta_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(27.502002716064453R), Telerik.Reporting.Drawing.Unit.Mm(1.9537513256072998R))
        Me.t_Valuta_Iznos.Name = "t_Valuta_Iznos"
        Me.t_Valuta_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(34.38740921020508R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_Valuta_Iznos.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.t_Valuta_Iznos.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_Valuta_Iznos.Style.Font.Bold = True
        Me.t_Valuta_Iznos.Style.Font.Name = "Tahoma"
        Me.t_Valuta_Iznos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.t_Valuta_Iznos.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_Valuta_Iznos.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_Valuta_Iznos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_Valuta_Iznos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Valuta_Iznos.TextWrap = False
        Me.t_Valuta_Iznos.Value = "= Sum(Fields.Mat_Isprat_Out_Dev_Iznos)"
        '
        'j_Dev_Iznos
        '
        Me.j_Dev_Iznos.CanGrow = False
        Me.j_Dev_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(1.9537513256072998R))
        Me.j_Dev_Iznos.Name = "j_Dev_Iznos"
        Me.j_Dev_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.499996185302734R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.j_Dev_Iznos.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(212, Byte), Integer))
        Me.j_Dev_Iznos.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.j_Dev_Iznos.Style.Font.Bold = True
        Me.j_Dev_Iznos.Style.Font.Name = "Tahoma"
        Me.j_Dev_Iznos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.j_Dev_Iznos.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.j_Dev_Iznos.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.j_Dev_Iznos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Dev_Iznos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Dev_Iznos.TextWrap = False
        Me.j_Dev_Iznos.Value = "TOTAL :"
        '
        't_J_IznosSoDDV
        '
        Me.t_J_IznosSoDDV.CanShrink = True
        Me.t_J_IznosSoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(155.5R), Telerik.Reporting.Drawing.Unit.Mm(0.04524379223585129R))
        Me.t_J_IznosSoDDV.Name = "t_J_IznosSoDDV"
        Me.t_J_IznosSoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.502050399780273R), Telerik.Reporting.Drawing.Unit.Mm(5.497980117797852R))
        Me.t_J_IznosSoDDV.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_IznosSoDDV.Style.Font.Bold = True
        Me.t_J_IznosSoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_J_IznosSoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_IznosSoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_IznosSoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_IznosSoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_IznosSoDDV.Value = "Amount "
        '
        't_J_cenabezddv
        '
        Me.t_J_cenabezddv.CanShrink = True
        Me.t_J_cenabezddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.5R), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663R))
        Me.t_J_cenabezddv.Name = "t_J_cenabezddv"
        Me.t_J_cenabezddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.500011444091797R), Telerik.Reporting.Drawing.Unit.Mm(5.497980117797852R))
        Me.t_J_cenabezddv.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_cenabezddv.Style.Font.Bold = True
        Me.t_J_cenabezddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_J_cenabezddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_cenabezddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_cenabezddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_cenabezddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_cenabezddv.Value = "Price"
        '
        't_J_edmera
        '
        Me.t_J_edmera.CanShrink = True
        Me.t_J_edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(96.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663R))
        Me.t_J_edmera.Name = "t_J_edmera"
        Me.t_J_edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.00301170349121R), Telerik.Reporting.Drawing.Unit.Mm(5.497980117797852R))
        Me.t_J_edmera.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_edmera.Style.Font.Bold = True
        Me.t_J_edmera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_J_edmera.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_edmera.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_edmera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_edmera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_edmera.Value = "Measure"
        '
        't_J_imenuvanje
        '
        Me.t_J_imenuvanje.CanShrink = True
        Me.t_J_imenuvanje.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(29.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.t_J_imenuvanje.Name = "t_J_imenuvanje"
        Me.t_J_imenuvanje.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.5R), Telerik.Reporting.Drawing.Unit.Mm(5.497980117797852R))
        Me.t_J_imenuvanje.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_imenuvanje.Style.Font.Bold = True
        Me.t_J_imenuvanje.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_J_imenuvanje.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_imenuvanje.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_imenuvanje.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_imenuvanje.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_imenuvanje.Value = "Item name"
        '
        't_J_kolicina
        '
        Me.t_J_kolicina.CanShrink = True
        Me.t_J_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(113.5R), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663R))
        Me.t_J_kolicina.Name = "t_J_kolicina"
        Me.t_J_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.50300121307373R), Telerik.Reporting.Drawing.Unit.Mm(5.497980117797852R))
        Me.t_J_kolicina.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_kolicina.Style.Font.Bold = True
        Me.t_J_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_J_kolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_kolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_kolicina.Value = "Quantity"
        '
        'T_J_RBR
        '
        Me.T_J_RBR.CanShrink = True
        Me.T_J_RBR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001002576551400125R), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663R))
        Me.T_J_RBR.Name = "T_J_RBR"
        Me.T_J_RBR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0R), Telerik.Reporting.Drawing.Unit.Mm(5.497980117797852R))
        Me.T_J_RBR.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T_J_RBR.Style.Font.Bold = True
        Me.T_J_RBR.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.T_J_RBR.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_J_RBR.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_J_RBR.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_J_RBR.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_J_RBR.Value = "Nr."
        '
        't_J_Sifra
        '
        Me.t_J_Sifra.CanShrink = True
        Me.t_J_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.0029988288879395R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.t_J_Sifra.Name = "t_J_Sifra"
        Me.t_J_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20.99700164794922R), Telerik.Reporting.Drawing.Unit.Mm(5.497980117797852R))
        Me.t_J_Sifra.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_Sifra.Style.Font.Bold = True
        Me.t_J_Sifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_J_Sifra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Sifra.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Sifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Sifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Sifra.Value = "Code"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9999992847442627R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_rbrShifra, Me.txt_rbr, Me.txt_kolicina, Me.txt_nazivArt, Me.txt_edmera, Me.t_IznosSoDDV, Me.txt_BarCode, Me.t_art_Opis, Me.PicArt, Me.Panel1, Me.TextBox3})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txt_rbrShifra
        '
        Me.txt_rbrShifra.CanShrink = True
        Me.txt_rbrShifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.003000259399414R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_rbrShifra.Name = "txt_rbrShifra"
        Me.txt_rbrShifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20.99700164794922R), Telerik.Reporting.Drawing.Unit.Mm(3.99800181388855R))
        Me.txt_rbrShifra.Style.Font.Bold = False
        Me.txt_rbrShifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_rbrShifra.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbrShifra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbrShifra.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbrShifra.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbrShifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rbrShifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rbrShifra.Value = "=Fields.Mat_Isprat_Out_Sifra"
        '
        'txt_rbr
        '
        Me.txt_rbr.CanShrink = True
        Me.txt_rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.txt_rbr.Name = "txt_rbr"
        Me.txt_rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0R), Telerik.Reporting.Drawing.Unit.Mm(4.9999918937683105R))
        Me.txt_rbr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_rbr.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbr.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbr.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbr.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rbr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rbr.Value = "=Fields.Mat_Isprat_Out_Rbr"
        '
        'txt_kolicina
        '
        Me.txt_kolicina.CanShrink = True
        Me.txt_kolicina.Format = "{0:N2}"
        Me.txt_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(113.49999237060547R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_kolicina.Name = "txt_kolicina"
        Me.txt_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.50301742553711R), Telerik.Reporting.Drawing.Unit.Mm(4.997996807098389R))
        Me.txt_kolicina.Style.Font.Bold = False
        Me.txt_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_kolicina.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_kolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_kolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_kolicina.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_kolicina.Value = "=Fields.Mat_Isprat_Out_Kolicina"
        '
        'txt_nazivArt
        '
        Me.txt_nazivArt.CanShrink = True
        Me.txt_nazivArt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(28.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.txt_nazivArt.Name = "txt_nazivArt"
        Me.txt_nazivArt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.49999237060547R), Telerik.Reporting.Drawing.Unit.Mm(4.951738357543945R))
        Me.txt_nazivArt.Style.Font.Bold = False
        Me.txt_nazivArt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_nazivArt.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_nazivArt.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_nazivArt.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_nazivArt.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_nazivArt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_nazivArt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_nazivArt.Value = "=Fields.Mat_Isprat_Out_Naziv"
        '
        'txt_edmera
        '
        Me.txt_edmera.CanShrink = True
        Me.txt_edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(96.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_edmera.Name = "txt_edmera"
        Me.txt_edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.00301170349121R), Telerik.Reporting.Drawing.Unit.Mm(4.997996807098389R))
        Me.txt_edmera.Style.Font.Bold = False
        Me.txt_edmera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_edmera.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_edmera.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_edmera.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_edmera.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_edmera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_edmera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_edmera.Value = "=Fields.Mat_Isprat_Out_EdMera"
        '
        't_IznosSoDDV
        '
        Me.t_IznosSoDDV.CanShrink = True
        Me.t_IznosSoDDV.Format = "{0:N2}"
        Me.t_IznosSoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(155.5R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_IznosSoDDV.Name = "t_IznosSoDDV"
        Me.t_IznosSoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.502033233642578R), Telerik.Reporting.Drawing.Unit.Mm(4.997996807098389R))
        Me.t_IznosSoDDV.Style.Font.Bold = False
        Me.t_IznosSoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_IznosSoDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_IznosSoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_IznosSoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_IznosSoDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_IznosSoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_IznosSoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_Dev_Iznos"
        '
        'txt_BarCode
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.Art_ID like ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        FormattingRule1.Style.Visible = False
        Me.txt_BarCode.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.txt_BarCode.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.186338221576989E-08R), Telerik.Reporting.Drawing.Unit.Cm(0.4501033127307892R))
        Me.txt_BarCode.Name = "txt_BarCode"
        Me.txt_BarCode.ShowText = False
        Me.txt_BarCode.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.75R), Telerik.Reporting.Drawing.Unit.Mm(5.495948314666748R))
        Me.txt_BarCode.Stretch = True
        Me.txt_BarCode.Value = "=Fields.Art_ID"
        '
        't_art_Opis
        '
        Me.t_art_Opis.CanShrink = True
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.Mat_Isprat_Out_Opis_Art_Opis like ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        FormattingRule2.Style.Visible = False
        Me.t_art_Opis.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.t_art_Opis.Format = ""
        Me.t_art_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(28.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(4.953742980957031R))
        Me.t_art_Opis.Name = "t_art_Opis"
        Me.t_art_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(98.08007049560547R), Telerik.Reporting.Drawing.Unit.Mm(3.8665335178375244R))
        Me.t_art_Opis.Style.Font.Bold = False
        Me.t_art_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_art_Opis.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_art_Opis.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_art_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_art_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_art_Opis.Value = "= Fields.Mat_Isprat_Out_Opis_Art_Opis"
        '
        'PicArt
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("=Fields.ArtFoto IS Null", Telerik.Reporting.FilterOperator.Equal, "= True"))
        FormattingRule3.Style.BackgroundColor = System.Drawing.SystemColors.MenuText
        FormattingRule3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.[Double]
        FormattingRule3.Style.Visible = False
        Me.PicArt.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.PicArt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00020014523761346936R), Telerik.Reporting.Drawing.Unit.Cm(0.00019943872757721692R))
        Me.PicArt.Name = "PicArt"
        Me.PicArt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6999998688697815R), Telerik.Reporting.Drawing.Unit.Cm(0.4997998774051666R))
        Me.PicArt.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Panel1
        '
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010022401693277061R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4998998641967773R), Telerik.Reporting.Drawing.Unit.Cm(0.09999954700469971R))
        '
        'TextBox3
        '
        Me.TextBox3.CanShrink = True
        Me.TextBox3.Format = "{0:N2}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.5R), Telerik.Reporting.Drawing.Unit.Mm(0.0020186104811728R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.499996185302734R), Telerik.Reporting.Drawing.Unit.Mm(4.997996807098389R))
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox3.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "=Fields.Mat_Isprat_Out_Dev_Cena"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.554625988006592R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_FAdresa, Me.PicMemo, Me.t_FEmriFirmes, Me.t_Femail, Me.t_fZiro, Me.t_JZiro, Me.t_FDeponent, Me.t_JDeponent, Me.txt_FEDB, Me.j_edb, Me.PictureBox1, Me.Panel_Klient, Me.t_Ziro2, Me.t_deponent2, Me.Panel_Info, Me.Panel2, Me.TextBox1, Me.txt_iban_Swift})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        't_FAdresa
        '
        Me.t_FAdresa.CanGrow = False
        Me.t_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(6.0R))
        Me.t_FAdresa.Name = "t_FAdresa"
        Me.t_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.9958348274230957R))
        Me.t_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FAdresa.TextWrap = False
        Me.t_FAdresa.Value = " "
        '
        'PicMemo
        '
        Me.PicMemo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.07538837939500809R))
        Me.PicMemo.Name = "PicMemo"
        Me.PicMemo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(184.08006286621094R), Telerik.Reporting.Drawing.Unit.Mm(27.09838104248047R))
        Me.PicMemo.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        't_FEmriFirmes
        '
        Me.t_FEmriFirmes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(0.0753895565867424R))
        Me.t_FEmriFirmes.Name = "t_FEmriFirmes"
        Me.t_FEmriFirmes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(5.9246110916137695R))
        Me.t_FEmriFirmes.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_FEmriFirmes.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_FEmriFirmes.Style.Font.Bold = True
        Me.t_FEmriFirmes.Style.Font.Name = "Tahoma"
        Me.t_FEmriFirmes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.t_FEmriFirmes.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FEmriFirmes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FEmriFirmes.Value = "TextBox1"
        '
        't_Femail
        '
        Me.t_Femail.CanGrow = False
        Me.t_Femail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00502014160156R), Telerik.Reporting.Drawing.Unit.Mm(9.999998092651367R))
        Me.t_Femail.Name = "t_Femail"
        Me.t_Femail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.9567337036132812R))
        Me.t_Femail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Femail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Femail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Femail.TextWrap = False
        Me.t_Femail.Value = " "
        '
        't_fZiro
        '
        Me.t_fZiro.CanGrow = False
        Me.t_fZiro.Format = "{0:###-##########-##}"
        Me.t_fZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(14.000000953674316R))
        Me.t_fZiro.Name = "t_fZiro"
        Me.t_fZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.9999942779541R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_fZiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_fZiro.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_fZiro.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_fZiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_fZiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_fZiro.TextWrap = False
        Me.t_fZiro.Value = " 123456789012345"
        '
        't_JZiro
        '
        Me.t_JZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(14.000000953674316R))
        Me.t_JZiro.Name = "t_JZiro"
        Me.t_JZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99598693847656R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_JZiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_JZiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JZiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JZiro.Value = "B. account :"
        '
        't_FDeponent
        '
        Me.t_FDeponent.CanGrow = False
        Me.t_FDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(17.0R))
        Me.t_FDeponent.Name = "t_FDeponent"
        Me.t_FDeponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.9999942779541R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_FDeponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_FDeponent.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_FDeponent.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_FDeponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_FDeponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FDeponent.TextWrap = False
        Me.t_FDeponent.Value = " "
        '
        't_JDeponent
        '
        Me.t_JDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(17.0R))
        Me.t_JDeponent.Name = "t_JDeponent"
        Me.t_JDeponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_JDeponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_JDeponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JDeponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JDeponent.Value = "Bank :"
        '
        'txt_FEDB
        '
        Me.txt_FEDB.CanGrow = False
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(20.0R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(85.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_FEDB.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FEDB.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FEDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB.TextWrap = False
        Me.txt_FEDB.Value = " "
        '
        'j_edb
        '
        Me.j_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(20.0R))
        Me.j_edb.Name = "j_edb"
        Me.j_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.j_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_edb.Value = "UNIQUE tax number"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0009998851455748081R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(49.5R), Telerik.Reporting.Drawing.Unit.Mm(24.996997833251953R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Panel_Klient
        '
        Me.Panel_Klient.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_opis, Me.t_J_Opis, Me.t_JKupuvac, Me.txt_KupKonto, Me.t_J_interenBr, Me.txt_KupVendiTel, Me.txt_KupAdresa, Me.txt_KupEmri})
        Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.9999997615814209R), Telerik.Reporting.Drawing.Unit.Mm(27.176767349243164R))
        Me.Panel_Klient.Name = "Panel_Klient"
        Me.Panel_Klient.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(86.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(28.82323455810547R))
        Me.Panel_Klient.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'txt_opis
        '
        Me.txt_opis.Format = "{0}"
        Me.txt_opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.001989364624023R), Telerik.Reporting.Drawing.Unit.Mm(22.58349609375R))
        Me.txt_opis.Name = "txt_opis"
        Me.txt_opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55.99702835083008R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_opis.Value = "= Fields.Mat_Isprat_Out_Opis"
        '
        't_J_Opis
        '
        Me.t_J_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999973773956299R), Telerik.Reporting.Drawing.Unit.Mm(22.58349609375R))
        Me.t_J_Opis.Name = "t_J_Opis"
        Me.t_J_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Opis.Value = "Description:"
        '
        't_JKupuvac
        '
        Me.t_JKupuvac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(1.587499976158142R))
        Me.t_JKupuvac.Name = "t_JKupuvac"
        Me.t_JKupuvac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_JKupuvac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_JKupuvac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_JKupuvac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JKupuvac.Value = "Buyer:"
        '
        'txt_KupKonto
        '
        Me.txt_KupKonto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(62.001991271972656R), Telerik.Reporting.Drawing.Unit.Mm(1.587499976158142R))
        Me.txt_KupKonto.Name = "txt_KupKonto"
        Me.txt_KupKonto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.99799156188965R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.txt_KupKonto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_KupKonto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_KupKonto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupKonto.Value = "= Fields.Mat_Isprat_Out_Kupuvac"
        '
        't_J_interenBr
        '
        Me.t_J_interenBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.00198745727539R), Telerik.Reporting.Drawing.Unit.Mm(1.587499976158142R))
        Me.t_J_interenBr.Name = "t_J_interenBr"
        Me.t_J_interenBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.796466827392578R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_J_interenBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_interenBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_interenBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_interenBr.Value = "Internal no .:"
        '
        'txt_KupVendiTel
        '
        Me.txt_KupVendiTel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(16.58148956298828R))
        Me.txt_KupVendiTel.Name = "txt_KupVendiTel"
        Me.txt_KupVendiTel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(81.0R), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316R))
        Me.txt_KupVendiTel.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_KupVendiTel.Style.Font.Bold = True
        Me.txt_KupVendiTel.Style.Font.Name = "Tahoma"
        Me.txt_KupVendiTel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txt_KupVendiTel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupVendiTel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupVendiTel.Value = "= Fields.Mat_Isprat_Out_Kupuvac_Mesto"
        '
        'txt_KupAdresa
        '
        Me.txt_KupAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(10.579489707946777R))
        Me.txt_KupAdresa.Name = "txt_KupAdresa"
        Me.txt_KupAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(81.0R), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316R))
        Me.txt_KupAdresa.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_KupAdresa.Style.Font.Bold = True
        Me.txt_KupAdresa.Style.Font.Name = "Tahoma"
        Me.txt_KupAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txt_KupAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupAdresa.Value = "= Fields.Mat_Isprat_Out_Kupuvac_Adresa"
        '
        'txt_KupEmri
        '
        Me.txt_KupEmri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(4.577486038208008R))
        Me.txt_KupEmri.Name = "txt_KupEmri"
        Me.txt_KupEmri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(81.0R), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316R))
        Me.txt_KupEmri.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_KupEmri.Style.Font.Bold = True
        Me.txt_KupEmri.Style.Font.Name = "Tahoma"
        Me.txt_KupEmri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txt_KupEmri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupEmri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupEmri.Value = "= Fields.Mat_Isprat_Out_Kupuvac_Ime"
        '
        't_Ziro2
        '
        Me.t_Ziro2.CanGrow = False
        Me.t_Ziro2.Format = "{0:###-##########-##}"
        Me.t_Ziro2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.00199890136719R), Telerik.Reporting.Drawing.Unit.Mm(14.000000953674316R))
        Me.t_Ziro2.Name = "t_Ziro2"
        Me.t_Ziro2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_Ziro2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_Ziro2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_Ziro2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_Ziro2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_Ziro2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Ziro2.TextWrap = False
        Me.t_Ziro2.Value = " "
        '
        't_deponent2
        '
        Me.t_deponent2.CanGrow = False
        Me.t_deponent2.Format = "{0:###-##########-##}"
        Me.t_deponent2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.00199890136719R), Telerik.Reporting.Drawing.Unit.Mm(17.000001907348633R))
        Me.t_deponent2.Name = "t_deponent2"
        Me.t_deponent2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_deponent2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_deponent2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_deponent2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_deponent2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_deponent2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_deponent2.TextWrap = False
        Me.t_deponent2.Value = " "
        '
        'Panel_Info
        '
        Me.Panel_Info.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_NazivDok, Me.txt_DatumOD, Me.t_J_Data, Me.txt_BrDOK, Me.t_J_interBr, Me.j_Valuta, Me.j_kurs, Me.t_Valutanolt, Me.t_kursNolt, Me.txt_gui, Me.txt_FakturaBr, Me.t_j_komercialist, Me.TextBox2})
        Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.98893928527832R), Telerik.Reporting.Drawing.Unit.Cm(2.7175772190093994R))
        Me.Panel_Info.Name = "Panel_Info"
        Me.Panel_Info.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.400001525878906R), Telerik.Reporting.Drawing.Unit.Cm(2.98222279548645R))
        '
        't_J_NazivDok
        '
        Me.t_J_NazivDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.t_J_NazivDok.Name = "t_J_NazivDok"
        Me.t_J_NazivDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(58.85222244262695R), Telerik.Reporting.Drawing.Unit.Mm(10.503936767578125R))
        Me.t_J_NazivDok.Style.Font.Bold = True
        Me.t_J_NazivDok.Style.Font.Name = "Tahoma"
        Me.t_J_NazivDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.t_J_NazivDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_NazivDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NazivDok.Value = "Pro-Invoice" & vbCrLf & "Offer  Nr. :"
        '
        'txt_DatumOD
        '
        Me.txt_DatumOD.Format = "{0:G}"
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(21.85523796081543R), Telerik.Reporting.Drawing.Unit.Mm(11.707646369934082R))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_DatumOD.Style.Font.Bold = False
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumOD.Value = "= Fields.Mat_Isprat_Out_Datum"
        '
        't_J_Data
        '
        Me.t_J_Data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(11.663398742675781R))
        Me.t_J_Data.Name = "t_J_Data"
        Me.t_J_Data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.852237701416016R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Data.Style.Font.Bold = False
        Me.t_J_Data.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Data.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Data.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Data.Value = "Date :"
        '
        'txt_BrDOK
        '
        Me.txt_BrDOK.Format = "{0:N0}"
        Me.txt_BrDOK.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(71.85323333740234R), Telerik.Reporting.Drawing.Unit.Mm(11.7518949508667R))
        Me.txt_BrDOK.Name = "txt_BrDOK"
        Me.txt_BrDOK.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_BrDOK.Style.Font.Bold = False
        Me.txt_BrDOK.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_BrDOK.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_BrDOK.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_BrDOK.Value = "= Fields.Mat_Isprat_Out_BrDok"
        '
        't_J_interBr
        '
        Me.t_J_interBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(44.855224609375R), Telerik.Reporting.Drawing.Unit.Mm(11.7518949508667R))
        Me.t_J_interBr.Name = "t_J_interBr"
        Me.t_J_interBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.99600601196289R), Telerik.Reporting.Drawing.Unit.Mm(3.909499406814575R))
        Me.t_J_interBr.Style.Font.Bold = False
        Me.t_J_interBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_interBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_interBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_interBr.Value = "Int. nr. :"
        '
        'j_Valuta
        '
        Me.j_Valuta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.9364092350006104R), Telerik.Reporting.Drawing.Unit.Mm(16.822229385375977R))
        Me.j_Valuta.Name = "j_Valuta"
        Me.j_Valuta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.17420768737793R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.j_Valuta.Style.Font.Bold = True
        Me.j_Valuta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Valuta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Valuta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Valuta.Value = "Currency:"
        '
        'j_kurs
        '
        Me.j_kurs.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(52.258392333984375R), Telerik.Reporting.Drawing.Unit.Mm(16.822229385375977R))
        Me.j_kurs.Name = "j_kurs"
        Me.j_kurs.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.449108123779297R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.j_kurs.Style.Font.Bold = True
        Me.j_kurs.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_kurs.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_kurs.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_kurs.Value = "Course:"
        '
        't_Valutanolt
        '
        Me.t_Valutanolt.Format = "{0}"
        Me.t_Valutanolt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.112621307373047R), Telerik.Reporting.Drawing.Unit.Mm(16.822229385375977R))
        Me.t_Valutanolt.Name = "t_Valutanolt"
        Me.t_Valutanolt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143770217895508R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_Valutanolt.Style.Font.Bold = True
        Me.t_Valutanolt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Valutanolt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_Valutanolt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Valutanolt.Value = "= Fields.Mat_Isprat_Out_Valuta"
        '
        't_kursNolt
        '
        Me.t_kursNolt.Format = "{0}"
        Me.t_kursNolt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(70.70948791503906R), Telerik.Reporting.Drawing.Unit.Mm(16.822229385375977R))
        Me.t_kursNolt.Name = "t_kursNolt"
        Me.t_kursNolt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_kursNolt.Style.Font.Bold = True
        Me.t_kursNolt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_kursNolt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_kursNolt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_kursNolt.Value = "= Fields.Mat_Isprat_Out_Kurs"
        '
        'txt_gui
        '
        Me.txt_gui.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.9364092350006104R), Telerik.Reporting.Drawing.Unit.Mm(25.825225830078125R))
        Me.txt_gui.Name = "txt_gui"
        Me.txt_gui.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55.14799880981445R), Telerik.Reporting.Drawing.Unit.Mm(2.999002695083618R))
        Me.txt_gui.Style.Color = System.Drawing.Color.Gray
        Me.txt_gui.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_gui.Value = "= Fields.Mat_Isprat_Out_GUI"
        '
        'txt_FakturaBr
        '
        Me.txt_FakturaBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(60.85523223876953R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.txt_FakturaBr.Name = "txt_FakturaBr"
        Me.txt_FakturaBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.998992919921875R), Telerik.Reporting.Drawing.Unit.Mm(10.503936767578125R))
        Me.txt_FakturaBr.Style.Font.Bold = True
        Me.txt_FakturaBr.Style.Font.Name = "Tahoma"
        Me.txt_FakturaBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_FakturaBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FakturaBr.Value = "= Fields.Mat_Isprat_Out_IspBr"
        '
        't_j_komercialist
        '
        Me.t_j_komercialist.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(20.82223129272461R))
        Me.t_j_komercialist.Name = "t_j_komercialist"
        Me.t_j_komercialist.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.174205780029297R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_j_komercialist.Style.Font.Bold = False
        Me.t_j_komercialist.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_j_komercialist.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_j_komercialist.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_j_komercialist.Value = "Commercial:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.112621307373047R), Telerik.Reporting.Drawing.Unit.Mm(20.82223129272461R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(63.741607666015625R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=Fields.komercialist"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Sifra, Me.T_J_RBR, Me.t_J_imenuvanje, Me.t_J_edmera, Me.t_J_kolicina, Me.t_J_cenabezddv, Me.t_J_IznosSoDDV})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.900000095367432R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.554322361946106R))
        Me.Panel2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.Panel2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(22.989988327026367R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "IBAN / Swift :"
        '
        'txt_iban_Swift
        '
        Me.txt_iban_Swift.CanGrow = False
        Me.txt_iban_Swift.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(22.99200439453125R))
        Me.txt_iban_Swift.Name = "txt_iban_Swift"
        Me.txt_iban_Swift.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(85.74360656738281R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_iban_Swift.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_iban_Swift.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_iban_Swift.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_iban_Swift.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_iban_Swift.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_iban_Swift.TextWrap = False
        Me.txt_iban_Swift.Value = " "
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9453752040863037R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.p_gjithsejt, Me.t_Predal, Me.TextBox5, Me.TextBox4})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        't_Predal
        '
        Me.t_Predal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.00199890136719R), Telerik.Reporting.Drawing.Unit.Mm(19.953746795654297R))
        Me.t_Predal.Name = "t_Predal"
        Me.t_Predal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42.997989654541016R), Telerik.Reporting.Drawing.Unit.Mm(6.255945205688477R))
        Me.t_Predal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_Predal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.t_Predal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Predal.Value = "Issuer,"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1453750133514404R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.274261474609375R), Telerik.Reporting.Drawing.Unit.Cm(0.46480152010917664R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox5.Value = "=Fields.Mat_Isprat_Out_Opis_Faktura"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.19537566602230072R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.850000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.8999994397163391R))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox4.Value = "The issued offer is valid for 5 working days, please confirm the offer before making a payment."
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        '
        'Mat_EX_Print_DEV_Ispratnica
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Mat_EX_Print_Faktura"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.5R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
