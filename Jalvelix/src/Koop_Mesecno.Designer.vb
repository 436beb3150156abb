Partial Class Koop_Mesecno
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.p_gjithsejt = New Telerik.Reporting.Panel()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.t_J_Vkupno = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.t_J_ZAIsplata = New Telerik.Reporting.TextBox()
        Me.t_J_Odbitoci = New Telerik.Reporting.TextBox()
        Me.t_J_PosOdbitoci = New Telerik.Reporting.TextBox()
        Me.t_J_Vrednost = New Telerik.Reporting.TextBox()
        Me.T_J_RBR = New Telerik.Reporting.TextBox()
        Me.t_J_OE = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.t_F_FirmaPosht = New Telerik.Reporting.TextBox()
        Me.t_F_webfaqe_Email = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.t_FEmriFirmes = New Telerik.Reporting.TextBox()
        Me.t_FAdresa = New Telerik.Reporting.TextBox()
        Me.t_Femail = New Telerik.Reporting.TextBox()
        Me.t_fZiro = New Telerik.Reporting.TextBox()
        Me.t_JZiro = New Telerik.Reporting.TextBox()
        Me.t_FDeponent = New Telerik.Reporting.TextBox()
        Me.t_JDeponent = New Telerik.Reporting.TextBox()
        Me.txt_FEDB = New Telerik.Reporting.TextBox()
        Me.t_J_EDB = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.txt_DatumOD = New Telerik.Reporting.TextBox()
        Me.t_J_Data = New Telerik.Reporting.TextBox()
        Me.t_J_Datado = New Telerik.Reporting.TextBox()
        Me.txt_DatumDO = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.t_FIban = New Telerik.Reporting.TextBox()
        Me.t_FSwift = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.t_J_NazivDok = New Telerik.Reporting.TextBox()
        Me.t_J_kol = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.t_J_Podgotvil = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'p_gjithsejt
        '
        Me.p_gjithsejt.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox73, Me.TextBox71, Me.t_J_Vkupno, Me.TextBox5, Me.TextBox6, Me.TextBox7})
        Me.p_gjithsejt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.20069995522499084R))
        Me.p_gjithsejt.Name = "p_gjithsejt"
        Me.p_gjithsejt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.208109855651855R), Telerik.Reporting.Drawing.Unit.Cm(0.599299967288971R))
        '
        'TextBox73
        '
        Me.TextBox73.CanGrow = False
        Me.TextBox73.Format = "{0:N0}"
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(119.00004577636719R), Telerik.Reporting.Drawing.Unit.Mm(0.0020105361472815275R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.998950958251953R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox73.Style.Font.Bold = True
        Me.TextBox73.Style.Font.Name = "Tahoma"
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox73.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.TextWrap = False
        Me.TextBox73.Value = "= Sum(Fields.VRED - (Fields.ODBVLR + Fields.ODB))"
        '
        'TextBox71
        '
        Me.TextBox71.CanGrow = False
        Me.TextBox71.Format = "{0:N0}"
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(96.99810028076172R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.999948501586914R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox71.Style.Font.Bold = True
        Me.TextBox71.Style.Font.Name = "Tahoma"
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox71.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox71.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.TextWrap = False
        Me.TextBox71.Value = "= Sum(Fields.ODB)"
        '
        't_J_Vkupno
        '
        Me.t_J_Vkupno.CanGrow = False
        Me.t_J_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.t_J_Vkupno.Name = "t_J_Vkupno"
        Me.t_J_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.990232467651367R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_Vkupno.Style.Font.Bold = True
        Me.t_J_Vkupno.Style.Font.Name = "Tahoma"
        Me.t_J_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Vkupno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Vkupno.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Vkupno.TextWrap = False
        Me.t_J_Vkupno.Value = "Вкупно :"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Format = "{0:N0}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(74.99614715576172R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.999948501586914R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.TextWrap = False
        Me.TextBox5.Value = "= Sum(Fields.ODBVLR)"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = False
        Me.TextBox6.Format = "{0:N0}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(52.99418258666992R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.999948501586914R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.TextWrap = False
        Me.TextBox6.Value = "= Sum(Fields.VRED)"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.Format = "{0:N0}"
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.992233276367188R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.999948501586914R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.TextWrap = False
        Me.TextBox7.Value = "= Sum(Fields.KOL)"
        '
        't_J_ZAIsplata
        '
        Me.t_J_ZAIsplata.CanShrink = True
        Me.t_J_ZAIsplata.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(161.00006103515625R), Telerik.Reporting.Drawing.Unit.Mm(50.997989654541016R))
        Me.t_J_ZAIsplata.Name = "t_J_ZAIsplata"
        Me.t_J_ZAIsplata.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.001956939697266R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_ZAIsplata.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_ZAIsplata.Style.Font.Bold = True
        Me.t_J_ZAIsplata.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_ZAIsplata.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_ZAIsplata.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_ZAIsplata.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_ZAIsplata.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_ZAIsplata.Value = "Вкупно за Исплата"
        '
        't_J_Odbitoci
        '
        Me.t_J_Odbitoci.CanShrink = True
        Me.t_J_Odbitoci.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(138.99810791015625R), Telerik.Reporting.Drawing.Unit.Mm(50.999000549316406R))
        Me.t_J_Odbitoci.Name = "t_J_Odbitoci"
        Me.t_J_Odbitoci.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.99994468688965R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_Odbitoci.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_Odbitoci.Style.Font.Bold = True
        Me.t_J_Odbitoci.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Odbitoci.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Odbitoci.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Odbitoci.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Odbitoci.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Odbitoci.Value = "Одбитоци"
        '
        't_J_PosOdbitoci
        '
        Me.t_J_PosOdbitoci.CanShrink = True
        Me.t_J_PosOdbitoci.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(116.99614715576172R), Telerik.Reporting.Drawing.Unit.Mm(50.999000549316406R))
        Me.t_J_PosOdbitoci.Name = "t_J_PosOdbitoci"
        Me.t_J_PosOdbitoci.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.999950408935547R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_PosOdbitoci.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_PosOdbitoci.Style.Font.Bold = True
        Me.t_J_PosOdbitoci.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_PosOdbitoci.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_PosOdbitoci.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_PosOdbitoci.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_PosOdbitoci.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_PosOdbitoci.Value = "% H2O"
        '
        't_J_Vrednost
        '
        Me.t_J_Vrednost.CanShrink = True
        Me.t_J_Vrednost.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(94.99419403076172R), Telerik.Reporting.Drawing.Unit.Mm(50.997982025146484R))
        Me.t_J_Vrednost.Name = "t_J_Vrednost"
        Me.t_J_Vrednost.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.99995231628418R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_Vrednost.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_Vrednost.Style.Font.Bold = True
        Me.t_J_Vrednost.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Vrednost.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Vrednost.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Vrednost.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Vrednost.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Vrednost.Value = "Вредност"
        '
        'T_J_RBR
        '
        Me.T_J_RBR.CanShrink = True
        Me.T_J_RBR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(50.999000549316406R))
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
        't_J_OE
        '
        Me.t_J_OE.CanShrink = True
        Me.t_J_OE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.00299596786499R), Telerik.Reporting.Drawing.Unit.Mm(50.997989654541016R))
        Me.t_J_OE.Name = "t_J_OE"
        Me.t_J_OE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.98723602294922R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_OE.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_OE.Style.Font.Bold = True
        Me.t_J_OE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_OE.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_OE.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_OE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_OE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_OE.Value = "Име, Презиме / Место"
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
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.39999884366989136R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.TextBox23, Me.TextBox24, Me.TextBox37, Me.TextBox38, Me.TextBox41, Me.TextBox42})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox17
        '
        Me.TextBox17.CanShrink = False
        Me.TextBox17.Format = "{0}"
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.003000259399414R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.98722839355469R), Telerik.Reporting.Drawing.Unit.Mm(3.9979937076568604R))
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "=Fields.EMRI"
        '
        'TextBox23
        '
        Me.TextBox23.CanShrink = False
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0R), Telerik.Reporting.Drawing.Unit.Mm(3.9979937076568604R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "= RowNumber()"
        '
        'TextBox24
        '
        Me.TextBox24.CanShrink = False
        Me.TextBox24.Format = "{0}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(72.99223327636719R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.999948501586914R), Telerik.Reporting.Drawing.Unit.Mm(3.9979937076568604R))
        Me.TextBox24.Style.Font.Bold = False
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "=Fields.KOL"
        '
        'TextBox37
        '
        Me.TextBox37.CanShrink = False
        Me.TextBox37.Format = "{0}"
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(94.99418640136719R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.999956130981445R), Telerik.Reporting.Drawing.Unit.Mm(3.9979937076568604R))
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox37.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "=Fields.VRED"
        '
        'TextBox38
        '
        Me.TextBox38.CanShrink = False
        Me.TextBox38.Format = "{0}"
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(116.99615478515625R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.999956130981445R), Telerik.Reporting.Drawing.Unit.Mm(3.9979937076568604R))
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox38.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "=Fields.ODBVLR"
        '
        'TextBox41
        '
        Me.TextBox41.CanShrink = False
        Me.TextBox41.Format = "{0:N0}"
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(138.99810791015625R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.999942779541016R), Telerik.Reporting.Drawing.Unit.Mm(3.9979937076568604R))
        Me.TextBox41.Style.Font.Bold = False
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox41.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "=Fields.ODB"
        '
        'TextBox42
        '
        Me.TextBox42.CanShrink = False
        Me.TextBox42.Format = "{0:N0}"
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(161.0000457763672R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.001981735229492R), Telerik.Reporting.Drawing.Unit.Mm(3.9979937076568604R))
        Me.TextBox42.Style.Font.Bold = False
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox42.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "=Fields.VRED - (Fields.ODBVLR + Fields.ODB)"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3999996781349182R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_F_FirmaPosht, Me.t_F_webfaqe_Email})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        't_F_FirmaPosht
        '
        Me.t_F_FirmaPosht.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10000008344650269R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.t_F_FirmaPosht.Name = "t_F_FirmaPosht"
        Me.t_F_FirmaPosht.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1999993324279785R), Telerik.Reporting.Drawing.Unit.Cm(0.39989858865737915R))
        Me.t_F_FirmaPosht.Style.Color = System.Drawing.Color.Silver
        Me.t_F_FirmaPosht.Style.Font.Bold = True
        Me.t_F_FirmaPosht.Style.Font.Name = "Tahoma"
        Me.t_F_FirmaPosht.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.t_F_FirmaPosht.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_F_FirmaPosht.Value = " "
        '
        't_F_webfaqe_Email
        '
        Me.t_F_webfaqe_Email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.2080078125R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.t_F_webfaqe_Email.Name = "t_F_webfaqe_Email"
        Me.t_F_webfaqe_Email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1999993324279785R), Telerik.Reporting.Drawing.Unit.Cm(0.39989858865737915R))
        Me.t_F_webfaqe_Email.Style.Color = System.Drawing.Color.Silver
        Me.t_F_webfaqe_Email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_F_webfaqe_Email.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_F_webfaqe_Email.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_F_webfaqe_Email.Value = " "
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.899901390075684R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_FEmriFirmes, Me.t_FAdresa, Me.t_Femail, Me.t_fZiro, Me.t_JZiro, Me.t_FDeponent, Me.t_JDeponent, Me.txt_FEDB, Me.t_J_EDB, Me.PictureBox1, Me.Panel3, Me.txt_DatumOD, Me.t_J_Data, Me.t_J_Datado, Me.txt_DatumDO, Me.TextBox13, Me.t_FIban, Me.t_FSwift, Me.TextBox16, Me.t_J_NazivDok, Me.t_J_OE, Me.t_J_Odbitoci, Me.t_J_PosOdbitoci, Me.t_J_Vrednost, Me.T_J_RBR, Me.t_J_ZAIsplata, Me.t_J_kol})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        't_FEmriFirmes
        '
        Me.t_FEmriFirmes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(2.998999834060669R))
        Me.t_FEmriFirmes.Name = "t_FEmriFirmes"
        Me.t_FEmriFirmes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(8.000000953674316R))
        Me.t_FEmriFirmes.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_FEmriFirmes.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_FEmriFirmes.Style.Font.Bold = True
        Me.t_FEmriFirmes.Style.Font.Name = "Tahoma"
        Me.t_FEmriFirmes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.t_FEmriFirmes.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FEmriFirmes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FEmriFirmes.Value = "TextBox1"
        '
        't_FAdresa
        '
        Me.t_FAdresa.CanGrow = False
        Me.t_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(11.999000549316406R))
        Me.t_FAdresa.Name = "t_FAdresa"
        Me.t_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.9958348274230957R))
        Me.t_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FAdresa.TextWrap = False
        Me.t_FAdresa.Value = "=Fields.Mat_Stavki_Out_Rbr"
        '
        't_Femail
        '
        Me.t_Femail.CanGrow = False
        Me.t_Femail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00502014160156R), Telerik.Reporting.Drawing.Unit.Mm(15.999000549316406R))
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
        Me.t_fZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(21.998998641967773R))
        Me.t_fZiro.Name = "t_fZiro"
        Me.t_fZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_fZiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_fZiro.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_fZiro.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_fZiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_fZiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_fZiro.TextWrap = False
        Me.t_fZiro.Value = " "
        '
        't_JZiro
        '
        Me.t_JZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(21.998998641967773R))
        Me.t_JZiro.Name = "t_JZiro"
        Me.t_JZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99598693847656R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_JZiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_JZiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JZiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JZiro.Value = "Ж-сметка:"
        '
        't_FDeponent
        '
        Me.t_FDeponent.CanGrow = False
        Me.t_FDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(27.026079177856445R))
        Me.t_FDeponent.Name = "t_FDeponent"
        Me.t_FDeponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_FDeponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FDeponent.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_FDeponent.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_FDeponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_FDeponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FDeponent.TextWrap = False
        Me.t_FDeponent.Value = " "
        '
        't_JDeponent
        '
        Me.t_JDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(27.026079177856445R))
        Me.t_JDeponent.Name = "t_JDeponent"
        Me.t_JDeponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_JDeponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_JDeponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JDeponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JDeponent.Value = "Депонент:"
        '
        'txt_FEDB
        '
        Me.txt_FEDB.CanGrow = False
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(32.05316162109375R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.0000114440918R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FEDB.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FEDB.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FEDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB.TextWrap = False
        Me.txt_FEDB.Value = " "
        '
        't_J_EDB
        '
        Me.t_J_EDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(32.05316162109375R))
        Me.t_J_EDB.Name = "t_J_EDB"
        Me.t_J_EDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_J_EDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_EDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_EDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_EDB.Value = "ЕДБ :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0009998851455748081R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(60.0R), Telerik.Reporting.Drawing.Unit.Mm(35.58727264404297R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Panel3
        '
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(33.681705474853516R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(184.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(1.9065643548965454R))
        Me.Panel3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        'txt_DatumOD
        '
        Me.txt_DatumOD.Format = "{0:d}"
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(31.99699592590332R), Telerik.Reporting.Drawing.Unit.Mm(37.177772521972656R))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_DatumOD.Style.Font.Bold = True
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumOD.Value = "=Fields.Koop_Godina"
        '
        't_J_Data
        '
        Me.t_J_Data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.0000008344650269R), Telerik.Reporting.Drawing.Unit.Mm(37.177772521972656R))
        Me.t_J_Data.Name = "t_J_Data"
        Me.t_J_Data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Data.Style.Font.Bold = True
        Me.t_J_Data.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Data.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Data.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Data.Value = "Година :"
        '
        't_J_Datado
        '
        Me.t_J_Datado.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.9145947694778442R), Telerik.Reporting.Drawing.Unit.Mm(43.33660125732422R))
        Me.t_J_Datado.Name = "t_J_Datado"
        Me.t_J_Datado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.08342170715332R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Datado.Style.Font.Bold = True
        Me.t_J_Datado.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Datado.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Datado.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Datado.Value = "Месец :"
        '
        'txt_DatumDO
        '
        Me.txt_DatumDO.Format = "{0:d}"
        Me.txt_DatumDO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(31.99700164794922R), Telerik.Reporting.Drawing.Unit.Mm(43.33660125732422R))
        Me.txt_DatumDO.Name = "txt_DatumDO"
        Me.txt_DatumDO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143770217895508R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_DatumDO.Style.Font.Bold = True
        Me.txt_DatumDO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumDO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumDO.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumDO.Value = "=Fields.Koop_Mesec"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(21.999000549316406R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.996000289916992R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "IBAN :"
        '
        't_FIban
        '
        Me.t_FIban.CanGrow = False
        Me.t_FIban.Format = "{0:###-##########-##}"
        Me.t_FIban.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(153.0R), Telerik.Reporting.Drawing.Unit.Mm(21.999000549316406R))
        Me.t_FIban.Name = "t_FIban"
        Me.t_FIban.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.998992919921875R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_FIban.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FIban.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_FIban.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_FIban.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_FIban.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FIban.TextWrap = False
        Me.t_FIban.Value = " "
        '
        't_FSwift
        '
        Me.t_FSwift.CanGrow = False
        Me.t_FSwift.Format = "{0:###-##########-##}"
        Me.t_FSwift.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(153.00302124023438R), Telerik.Reporting.Drawing.Unit.Mm(27.02406120300293R))
        Me.t_FSwift.Name = "t_FSwift"
        Me.t_FSwift.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.998992919921875R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_FSwift.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FSwift.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_FSwift.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_FSwift.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_FSwift.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FSwift.TextWrap = False
        Me.t_FSwift.Value = " "
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(27.02406120300293R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.978269577026367R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "SWIFT:"
        '
        't_J_NazivDok
        '
        Me.t_J_NazivDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(71.99999237060547R), Telerik.Reporting.Drawing.Unit.Mm(37.177772521972656R))
        Me.t_J_NazivDok.Name = "t_J_NazivDok"
        Me.t_J_NazivDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(91.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(10.503936767578125R))
        Me.t_J_NazivDok.Style.Font.Bold = True
        Me.t_J_NazivDok.Style.Font.Name = "Tahoma"
        Me.t_J_NazivDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_J_NazivDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_NazivDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NazivDok.Value = "МЕСЕЧЕН ИЗВЕШТАЈ"
        '
        't_J_kol
        '
        Me.t_J_kol.CanShrink = True
        Me.t_J_kol.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(72.99223327636719R), Telerik.Reporting.Drawing.Unit.Mm(50.997982025146484R))
        Me.t_J_kol.Name = "t_J_kol"
        Me.t_J_kol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.99995231628418R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_kol.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_kol.Style.Font.Bold = True
        Me.t_J_kol.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_kol.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_kol.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_kol.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_kol.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_kol.Value = "Количина"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Podgotvil, Me.p_gjithsejt})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        't_J_Podgotvil
        '
        Me.t_J_Podgotvil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(108.00199890136719R), Telerik.Reporting.Drawing.Unit.Mm(8.001997947692871R))
        Me.t_J_Podgotvil.Name = "t_J_Podgotvil"
        Me.t_J_Podgotvil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42.0R), Telerik.Reporting.Drawing.Unit.Mm(8.088286399841309R))
        Me.t_J_Podgotvil.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.t_J_Podgotvil.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Podgotvil.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Podgotvil.Value = "Подготвил,"
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        '
        'Koop_Mesecno
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Mat_EX_Print_Faktura"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.499998092651367R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents t_FEmriFirmes As Telerik.Reporting.TextBox
    Friend WithEvents t_FAdresa As Telerik.Reporting.TextBox
    Friend WithEvents t_Femail As Telerik.Reporting.TextBox
    Friend WithEvents t_fZiro As Telerik.Reporting.TextBox
    Friend WithEvents t_JZiro As Telerik.Reporting.TextBox
    Friend WithEvents t_FDeponent As Telerik.Reporting.TextBox
    Friend WithEvents t_JDeponent As Telerik.Reporting.TextBox
    Friend WithEvents txt_FEDB As Telerik.Reporting.TextBox
    Friend WithEvents t_J_EDB As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents txt_DatumOD As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Data As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Datado As Telerik.Reporting.TextBox
    Friend WithEvents txt_DatumDO As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents t_FIban As Telerik.Reporting.TextBox
    Friend WithEvents t_FSwift As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_NazivDok As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_ZAIsplata As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Odbitoci As Telerik.Reporting.TextBox
    Friend WithEvents t_J_PosOdbitoci As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Vrednost As Telerik.Reporting.TextBox
    Friend WithEvents T_J_RBR As Telerik.Reporting.TextBox
    Friend WithEvents t_J_OE As Telerik.Reporting.TextBox
    Friend WithEvents t_F_FirmaPosht As Telerik.Reporting.TextBox
    Friend WithEvents t_F_webfaqe_Email As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Vkupno As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents p_gjithsejt As Telerik.Reporting.Panel
    Friend WithEvents t_J_Podgotvil As Telerik.Reporting.TextBox
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents t_J_kol As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
End Class
