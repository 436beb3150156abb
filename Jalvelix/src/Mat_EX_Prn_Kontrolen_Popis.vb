' Lays out an A4 portrait stock-count control report and fills it from application settings.
' InitializeComponent builds four parts: a page-number header, a report header with the
' letterhead, document info and column titles, a detail band with one row per RPT_SQL record, and
' a footer signature line. New runs InitializeComponent first and then overrides row height, label
' language, the logo or memo image, and company details from My.Settings. Option Compare Text
' makes the string Select Case tests case-insensitive, so a setting of "mksq" takes the same
' branch as "MKSQ".
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Stock-count control report; labels, logo and letterhead are all set once in New from
''' My.Settings.
''' </summary>
Public Class Mat_EX_Prn_Kontrolen_Popis
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Shows the page position as three boxes side by side: the right-aligned page number ending at
    ''' 17.0 cm, a "/" from 17.0 to 17.2 cm, then the page count, so page 2 of 5 reads "2/5".
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Printed once, at the start of the report, so the column titles at y 55 mm appear above the
    ''' first page's rows only.
    ''' </summary>
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents t_FEmriFirmes As Telerik.Reporting.TextBox
    Friend WithEvents t_FAdresa As Telerik.Reporting.TextBox
    Friend WithEvents t_Femail As Telerik.Reporting.TextBox
    Friend WithEvents t_fZiro As Telerik.Reporting.TextBox
    Friend WithEvents t_JZiro As Telerik.Reporting.TextBox
    Friend WithEvents t_ziro2 As Telerik.Reporting.TextBox
    Friend WithEvents t_JDeponent As Telerik.Reporting.TextBox
    Friend WithEvents txt_FEDB As Telerik.Reporting.TextBox
    Friend WithEvents j_edb As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    ''' <summary>
    ''' Binds Mat_ST_IN_Datum and prints it in the short date format {0:d}.
    ''' </summary>
    Friend WithEvents txt_DatumOD As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Data As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Binds Mat_ST_IN_BrDok; {0:N0} prints it with no decimals and with group separators.
    ''' </summary>
    Friend WithEvents txt_BrDOK As Telerik.Reporting.TextBox
    Friend WithEvents t_J_interBr As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents t_FIban As Telerik.Reporting.TextBox
    Friend WithEvents t_FSwift As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_NazivDok As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Detail columns share x and width with their header labels: number 0–7 mm, code 7–25 mm, name
    ''' 25–76 mm, unit 76–87 mm.
    ''' </summary>
    Friend WithEvents txt_rbrShifra As Telerik.Reporting.TextBox
    Friend WithEvents txt_rbr As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits under the "Цена без ДДВ" header (both at x 87 mm) and binds the price field, not a
    ''' quantity.
    ''' </summary>
    Friend WithEvents txt_kolicina As Telerik.Reporting.TextBox
    Friend WithEvents txt_nazivArt As Telerik.Reporting.TextBox
    Friend WithEvents txt_edmera As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits under the "Пописна Количина" header at x 105 mm and shows the counted quantity.
    ''' </summary>
    Friend WithEvents t_cenaBezDDV As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits under the "Моментална Количина" header at x 123 mm and shows the current stock.
    ''' </summary>
    Friend WithEvents txt_rabat As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits under the "Корекција на Количина" header at x 141 mm; N2 keeps two decimals in the
    ''' correction.
    ''' </summary>
    Friend WithEvents txt_ddv As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits under the "Износ Разлика" header at x 159 mm. Moving any detail box needs the same move
    ''' on its header.
    ''' </summary>
    Friend WithEvents t_vredNaDDV As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Printed once, after the last detail row, and holds only the signature caption.
    ''' </summary>
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' Set as the report DataSource, so every Fields.Mat_ST_IN_* expression in the detail band and
    ''' Panel_Info reads its rows.
    ''' </summary>
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents PicMemo As Telerik.Reporting.PictureBox
    Friend WithEvents t_depo1 As Telerik.Reporting.TextBox
    Friend WithEvents t_depo2 As Telerik.Reporting.TextBox
    Friend WithEvents Panel_Info As Telerik.Reporting.Panel
    Friend WithEvents t_J_Potpis As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Binds Mat_ST_IN_Pr1 next to the "Издадено од :" label and formats it with {0:d}.
    ''' </summary>
    Friend WithEvents t_izdadenoOd As Telerik.Reporting.TextBox
    Friend WithEvents t_J_IzdadenoOd As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Sifra As Telerik.Reporting.TextBox
    Friend WithEvents t_J_cenabezddv As Telerik.Reporting.TextBox
    Friend WithEvents t_J_edmera As Telerik.Reporting.TextBox
    Friend WithEvents t_J_imenuvanje As Telerik.Reporting.TextBox
    Friend WithEvents t_J_kolicina As Telerik.Reporting.TextBox
    Friend WithEvents T_J_RBR As Telerik.Reporting.TextBox
    Friend WithEvents t_j_MomentalnaKolicina As Telerik.Reporting.TextBox
    Friend WithEvents t_J_KorekcijaKolicina As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Iznos_Razlika As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Orazlozenie As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Binds Mat_ST_IN_Opis next to the explanation label t_J_Orazlozenie inside Panel_Info.
    ''' </summary>
    Friend WithEvents cdd As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txt_rbr = New Telerik.Reporting.TextBox()
        Me.txt_rbrShifra = New Telerik.Reporting.TextBox()
        Me.txt_kolicina = New Telerik.Reporting.TextBox()
        Me.txt_nazivArt = New Telerik.Reporting.TextBox()
        Me.txt_edmera = New Telerik.Reporting.TextBox()
        Me.t_cenaBezDDV = New Telerik.Reporting.TextBox()
        Me.txt_rabat = New Telerik.Reporting.TextBox()
        Me.txt_ddv = New Telerik.Reporting.TextBox()
        Me.t_vredNaDDV = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Panel3 = New Telerik.Reporting.Panel()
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
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.t_FIban = New Telerik.Reporting.TextBox()
        Me.t_FSwift = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.t_J_Sifra = New Telerik.Reporting.TextBox()
        Me.t_J_cenabezddv = New Telerik.Reporting.TextBox()
        Me.t_J_edmera = New Telerik.Reporting.TextBox()
        Me.t_J_imenuvanje = New Telerik.Reporting.TextBox()
        Me.t_J_kolicina = New Telerik.Reporting.TextBox()
        Me.T_J_RBR = New Telerik.Reporting.TextBox()
        Me.t_depo1 = New Telerik.Reporting.TextBox()
        Me.t_depo2 = New Telerik.Reporting.TextBox()
        Me.Panel_Info = New Telerik.Reporting.Panel()
        Me.t_J_NazivDok = New Telerik.Reporting.TextBox()
        Me.txt_DatumOD = New Telerik.Reporting.TextBox()
        Me.t_J_Data = New Telerik.Reporting.TextBox()
        Me.txt_BrDOK = New Telerik.Reporting.TextBox()
        Me.t_J_interBr = New Telerik.Reporting.TextBox()
        Me.t_izdadenoOd = New Telerik.Reporting.TextBox()
        Me.t_J_IzdadenoOd = New Telerik.Reporting.TextBox()
        Me.t_j_MomentalnaKolicina = New Telerik.Reporting.TextBox()
        Me.t_J_KorekcijaKolicina = New Telerik.Reporting.TextBox()
        Me.t_J_Iznos_Razlika = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.t_J_Potpis = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.t_J_Orazlozenie = New Telerik.Reporting.TextBox()
        Me.cdd = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5999978184700012R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_rbr, Me.txt_rbrShifra, Me.txt_kolicina, Me.txt_nazivArt, Me.txt_edmera, Me.t_cenaBezDDV, Me.txt_rabat, Me.txt_ddv, Me.t_vredNaDDV})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txt_rbr
        '
        Me.txt_rbr.CanShrink = True
        Me.txt_rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_rbr.Name = "txt_rbr"
        Me.txt_rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_rbr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_rbr.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbr.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbr.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbr.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rbr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rbr.Value = "=Fields.Mat_ST_IN_Rbr"
        '
        'txt_rbrShifra
        '
        Me.txt_rbrShifra.CanShrink = True
        Me.txt_rbrShifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.003000259399414R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_rbrShifra.Name = "txt_rbrShifra"
        Me.txt_rbrShifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.993995666503906R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_rbrShifra.Style.Font.Bold = False
        Me.txt_rbrShifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_rbrShifra.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbrShifra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbrShifra.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbrShifra.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rbrShifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rbrShifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rbrShifra.Value = "=Fields.Mat_ST_IN_Sifra"
        '
        'txt_kolicina
        '
        Me.txt_kolicina.CanShrink = True
        Me.txt_kolicina.Format = "{0:N2}"
        Me.txt_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.99698638916016R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_kolicina.Name = "txt_kolicina"
        Me.txt_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_kolicina.Style.Font.Bold = False
        Me.txt_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_kolicina.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_kolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_kolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_kolicina.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_kolicina.Value = "=Fields.Mat_ST_IN_KCenaBezDDV"
        '
        'txt_nazivArt
        '
        Me.txt_nazivArt.CanShrink = True
        Me.txt_nazivArt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(24.998998641967773R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_nazivArt.Name = "txt_nazivArt"
        Me.txt_nazivArt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(50.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_nazivArt.Style.Font.Bold = False
        Me.txt_nazivArt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_nazivArt.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_nazivArt.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_nazivArt.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_nazivArt.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_nazivArt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_nazivArt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_nazivArt.Value = "=Fields.Mat_ST_IN_EmriArt"
        '
        'txt_edmera
        '
        Me.txt_edmera.CanShrink = True
        Me.txt_edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_edmera.Name = "txt_edmera"
        Me.txt_edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.997995376586914R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_edmera.Style.Font.Bold = False
        Me.txt_edmera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_edmera.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_edmera.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_edmera.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_edmera.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_edmera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_edmera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_edmera.Value = "=Fields.Mat_ST_IN_EdMera"
        '
        't_cenaBezDDV
        '
        Me.t_cenaBezDDV.CanShrink = True
        Me.t_cenaBezDDV.Format = "{0:N2}"
        Me.t_cenaBezDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(105.00202178955078R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_cenaBezDDV.Name = "t_cenaBezDDV"
        Me.t_cenaBezDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.t_cenaBezDDV.Style.Font.Bold = False
        Me.t_cenaBezDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_cenaBezDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_cenaBezDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_cenaBezDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_cenaBezDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_cenaBezDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_cenaBezDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_cenaBezDDV.Value = "=Fields.Mat_ST_IN_KolicinaPopis"
        '
        'txt_rabat
        '
        Me.txt_rabat.CanShrink = True
        Me.txt_rabat.Format = "{0:N2}"
        Me.txt_rabat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(123.00199127197266R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_rabat.Name = "txt_rabat"
        Me.txt_rabat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.005029678344727R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_rabat.Style.Font.Bold = False
        Me.txt_rabat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_rabat.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rabat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rabat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rabat.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_rabat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rabat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rabat.Value = "=Fields.Mat_ST_IN_PredZaliha"
        '
        'txt_ddv
        '
        Me.txt_ddv.CanShrink = True
        Me.txt_ddv.Format = "{0:N2}"
        Me.txt_ddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(141.00901794433594R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_ddv.Name = "txt_ddv"
        Me.txt_ddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.003002166748047R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_ddv.Style.Font.Bold = False
        Me.txt_ddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_ddv.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_ddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_ddv.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ddv.Value = "=Fields.Mat_ST_IN_Kol"
        '
        't_vredNaDDV
        '
        Me.t_vredNaDDV.CanShrink = True
        Me.t_vredNaDDV.Format = "{0:N2}"
        Me.t_vredNaDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(159.01402282714844R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_vredNaDDV.Name = "t_vredNaDDV"
        Me.t_vredNaDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.984981536865234R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.t_vredNaDDV.Style.Font.Bold = False
        Me.t_vredNaDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_vredNaDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_vredNaDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_vredNaDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_vredNaDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_vredNaDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_vredNaDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_vredNaDDV.Value = "=Fields.Mat_ST_IN_KIznosBezDDV"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.299901962280273R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel3, Me.PicMemo, Me.t_FEmriFirmes, Me.t_FAdresa, Me.t_Femail, Me.t_fZiro, Me.t_JZiro, Me.t_ziro2, Me.t_JDeponent, Me.txt_FEDB, Me.j_edb, Me.PictureBox1, Me.TextBox13, Me.t_FIban, Me.t_FSwift, Me.TextBox16, Me.t_J_Sifra, Me.t_J_cenabezddv, Me.t_J_edmera, Me.t_J_imenuvanje, Me.t_J_kolicina, Me.T_J_RBR, Me.t_depo1, Me.t_depo2, Me.Panel_Info, Me.t_j_MomentalnaKolicina, Me.t_J_KorekcijaKolicina, Me.t_J_Iznos_Razlika})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        '
        'Panel3
        '
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(33.681705474853516R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(184.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(1.9065643548965454R))
        Me.Panel3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        '
        'PicMemo
        '
        Me.PicMemo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PicMemo.Name = "PicMemo"
        Me.PicMemo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.399900436401367R), Telerik.Reporting.Drawing.Unit.Cm(3.5588271617889404R))
        Me.PicMemo.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        't_FEmriFirmes
        '
        Me.t_FEmriFirmes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(2.998999834060669R))
        Me.t_FEmriFirmes.Name = "t_FEmriFirmes"
        Me.t_FEmriFirmes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(8.000000953674316R))
        Me.t_FEmriFirmes.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_FEmriFirmes.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.t_FAdresa.Value = " "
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
        Me.t_fZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(19.99900245666504R))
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
        Me.t_JZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(19.99900245666504R))
        Me.t_JZiro.Name = "t_JZiro"
        Me.t_JZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99598693847656R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_JZiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_JZiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JZiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JZiro.Value = "Ж-сметка:"
        '
        't_ziro2
        '
        Me.t_ziro2.CanGrow = False
        Me.t_ziro2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(25.998998641967773R))
        Me.t_ziro2.Name = "t_ziro2"
        Me.t_ziro2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_ziro2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_ziro2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_ziro2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_ziro2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_ziro2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_ziro2.TextWrap = False
        Me.t_ziro2.Value = " "
        '
        't_JDeponent
        '
        Me.t_JDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(22.998998641967773R))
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
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(85.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FEDB.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FEDB.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FEDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB.TextWrap = False
        Me.txt_FEDB.Value = " "
        '
        'j_edb
        '
        Me.j_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(32.05316162109375R))
        Me.j_edb.Name = "j_edb"
        Me.j_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.j_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_edb.Value = "ЕДБ :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0009998851455748081R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(60.0R), Telerik.Reporting.Drawing.Unit.Mm(35.58727264404297R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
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
        't_J_Sifra
        '
        Me.t_J_Sifra.CanShrink = True
        Me.t_J_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.003000259399414R), Telerik.Reporting.Drawing.Unit.Mm(54.99799728393555R))
        Me.t_J_Sifra.Name = "t_J_Sifra"
        Me.t_J_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.993995666503906R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_Sifra.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Sifra.Style.Font.Bold = True
        Me.t_J_Sifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Sifra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Sifra.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Sifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Sifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Sifra.Value = "Шифра" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        't_J_cenabezddv
        '
        Me.t_J_cenabezddv.CanShrink = True
        Me.t_J_cenabezddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.99698638916016R), Telerik.Reporting.Drawing.Unit.Mm(54.99900817871094R))
        Me.t_J_cenabezddv.Name = "t_J_cenabezddv"
        Me.t_J_cenabezddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_cenabezddv.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.t_J_edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(54.99900817871094R))
        Me.t_J_edmera.Name = "t_J_edmera"
        Me.t_J_edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.997995376586914R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_edmera.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.t_J_imenuvanje.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(24.999000549316406R), Telerik.Reporting.Drawing.Unit.Mm(54.99799728393555R))
        Me.t_J_imenuvanje.Name = "t_J_imenuvanje"
        Me.t_J_imenuvanje.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(50.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_imenuvanje.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.t_J_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(104.9990005493164R), Telerik.Reporting.Drawing.Unit.Mm(54.99900817871094R))
        Me.t_J_kolicina.Name = "t_J_kolicina"
        Me.t_J_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.003009796142578R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_kolicina.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_kolicina.Style.Font.Bold = True
        Me.t_J_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_kolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_kolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_kolicina.Value = "Пописна Количина"
        '
        'T_J_RBR
        '
        Me.T_J_RBR.CanShrink = True
        Me.T_J_RBR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010022401111200452R), Telerik.Reporting.Drawing.Unit.Mm(54.99900817871094R))
        Me.T_J_RBR.Name = "T_J_RBR"
        Me.T_J_RBR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.0R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.T_J_RBR.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.T_J_RBR.Style.Font.Bold = True
        Me.T_J_RBR.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.T_J_RBR.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_J_RBR.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_J_RBR.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_J_RBR.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_J_RBR.Value = "Ред. Бр."
        '
        't_depo1
        '
        Me.t_depo1.CanGrow = False
        Me.t_depo1.Format = "{0:###-##########-##}"
        Me.t_depo1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(22.998998641967773R))
        Me.t_depo1.Name = "t_depo1"
        Me.t_depo1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_depo1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_depo1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_depo1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_depo1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_depo1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_depo1.TextWrap = False
        Me.t_depo1.Value = " "
        '
        't_depo2
        '
        Me.t_depo2.CanGrow = False
        Me.t_depo2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(28.99900245666504R))
        Me.t_depo2.Name = "t_depo2"
        Me.t_depo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_depo2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_depo2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_depo2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_depo2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_depo2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_depo2.TextWrap = False
        Me.t_depo2.Value = " "
        '
        'Panel_Info
        '
        Me.Panel_Info.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_NazivDok, Me.txt_DatumOD, Me.t_J_Data, Me.txt_BrDOK, Me.t_J_interBr, Me.t_izdadenoOd, Me.t_J_IzdadenoOd, Me.t_J_Orazlozenie, Me.cdd})
        Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001989896991290152R), Telerik.Reporting.Drawing.Unit.Cm(3.699899911880493R))
        Me.Panel_Info.Name = "Panel_Info"
        Me.Panel_Info.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.499797821044922R), Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R))
        '
        't_J_NazivDok
        '
        Me.t_J_NazivDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.15938949584960938R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.t_J_NazivDok.Name = "t_J_NazivDok"
        Me.t_J_NazivDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(167.838623046875R), Telerik.Reporting.Drawing.Unit.Mm(7.9979963302612305R))
        Me.t_J_NazivDok.Style.Font.Bold = True
        Me.t_J_NazivDok.Style.Font.Name = "Tahoma"
        Me.t_J_NazivDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.t_J_NazivDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_NazivDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NazivDok.Value = "Контролен Попис"
        '
        'txt_DatumOD
        '
        Me.txt_DatumOD.Format = "{0:d}"
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(21.85523223876953R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_DatumOD.Style.Font.Bold = True
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumOD.Value = "= Fields.Mat_ST_IN_Datum.Date.Date"
        '
        't_J_Data
        '
        Me.t_J_Data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0009931564563885331R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.t_J_Data.Name = "t_J_Data"
        Me.t_J_Data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.852237701416016R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Data.Style.Font.Bold = True
        Me.t_J_Data.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Data.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Data.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Data.Value = "Датум :"
        '
        'txt_BrDOK
        '
        Me.txt_BrDOK.Format = "{0:N0}"
        Me.txt_BrDOK.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(77.99301147460938R), Telerik.Reporting.Drawing.Unit.Mm(8.088496208190918R))
        Me.txt_BrDOK.Name = "txt_BrDOK"
        Me.txt_BrDOK.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_BrDOK.Style.Font.Bold = False
        Me.txt_BrDOK.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_BrDOK.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_BrDOK.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_BrDOK.Value = "= Fields.Mat_ST_IN_BrDok"
        '
        't_J_interBr
        '
        Me.t_J_interBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(48.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(8.088496208190918R))
        Me.t_J_interBr.Name = "t_J_interBr"
        Me.t_J_interBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.99600601196289R), Telerik.Reporting.Drawing.Unit.Mm(3.909499406814575R))
        Me.t_J_interBr.Style.Font.Bold = False
        Me.t_J_interBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_interBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_interBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_interBr.Value = "Инт. бр. на док. :"
        '
        't_izdadenoOd
        '
        Me.t_izdadenoOd.Format = "{0:d}"
        Me.t_izdadenoOd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(135.99801635742188R), Telerik.Reporting.Drawing.Unit.Mm(8.088496208190918R))
        Me.t_izdadenoOd.Name = "t_izdadenoOd"
        Me.t_izdadenoOd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143770217895508R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_izdadenoOd.Style.Font.Bold = True
        Me.t_izdadenoOd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_izdadenoOd.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_izdadenoOd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_izdadenoOd.Value = "= Fields.Mat_ST_IN_Pr1"
        '
        't_J_IzdadenoOd
        '
        Me.t_J_IzdadenoOd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(101.15415954589844R), Telerik.Reporting.Drawing.Unit.Mm(8.0R))
        Me.t_J_IzdadenoOd.Name = "t_J_IzdadenoOd"
        Me.t_J_IzdadenoOd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.842838287353516R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_IzdadenoOd.Style.Font.Bold = True
        Me.t_J_IzdadenoOd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_IzdadenoOd.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_IzdadenoOd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_IzdadenoOd.Value = "Издадено од :"
        '
        't_j_MomentalnaKolicina
        '
        Me.t_j_MomentalnaKolicina.CanShrink = True
        Me.t_j_MomentalnaKolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(123.00402069091797R), Telerik.Reporting.Drawing.Unit.Mm(54.999019622802734R))
        Me.t_j_MomentalnaKolicina.Name = "t_j_MomentalnaKolicina"
        Me.t_j_MomentalnaKolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.003009796142578R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_j_MomentalnaKolicina.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_j_MomentalnaKolicina.Style.Font.Bold = True
        Me.t_j_MomentalnaKolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_j_MomentalnaKolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_j_MomentalnaKolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_j_MomentalnaKolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_j_MomentalnaKolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_j_MomentalnaKolicina.Value = "Моментална Количина"
        '
        't_J_KorekcijaKolicina
        '
        Me.t_J_KorekcijaKolicina.CanShrink = True
        Me.t_J_KorekcijaKolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(141.00901794433594R), Telerik.Reporting.Drawing.Unit.Mm(54.99799346923828R))
        Me.t_J_KorekcijaKolicina.Name = "t_J_KorekcijaKolicina"
        Me.t_J_KorekcijaKolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.003009796142578R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_KorekcijaKolicina.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_KorekcijaKolicina.Style.Font.Bold = True
        Me.t_J_KorekcijaKolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_KorekcijaKolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_KorekcijaKolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_KorekcijaKolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_KorekcijaKolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_KorekcijaKolicina.Value = "Корекција на Количина"
        '
        't_J_Iznos_Razlika
        '
        Me.t_J_Iznos_Razlika.CanShrink = True
        Me.t_J_Iznos_Razlika.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(159.01402282714844R), Telerik.Reporting.Drawing.Unit.Mm(54.997982025146484R))
        Me.t_J_Iznos_Razlika.Name = "t_J_Iznos_Razlika"
        Me.t_J_Iznos_Razlika.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.9849796295166R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_Iznos_Razlika.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Iznos_Razlika.Style.Font.Bold = True
        Me.t_J_Iznos_Razlika.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Iznos_Razlika.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Iznos_Razlika.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Iznos_Razlika.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Iznos_Razlika.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Iznos_Razlika.Value = "Износ Разлика"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.000000238418579R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Potpis})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        't_J_Potpis
        '
        Me.t_J_Potpis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(101.11154174804688R), Telerik.Reporting.Drawing.Unit.Mm(3.00000262260437R))
        Me.t_J_Potpis.Name = "t_J_Potpis"
        Me.t_J_Potpis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(70.8884506225586R), Telerik.Reporting.Drawing.Unit.Mm(5.085309982299805R))
        Me.t_J_Potpis.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Potpis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Potpis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Potpis.Value = "Потпис"
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        '
        't_J_Orazlozenie
        '
        Me.t_J_Orazlozenie.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.15938949584960938R), Telerik.Reporting.Drawing.Unit.Mm(12.000001907348633R))
        Me.t_J_Orazlozenie.Name = "t_J_Orazlozenie"
        Me.t_J_Orazlozenie.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(75.83360290527344R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Orazlozenie.Style.Font.Bold = True
        Me.t_J_Orazlozenie.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Orazlozenie.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Orazlozenie.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Orazlozenie.Value = "Образложение :"
        '
        'cdd
        '
        Me.cdd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75.99500274658203R), Telerik.Reporting.Drawing.Unit.Mm(11.999998092651367R))
        Me.cdd.Name = "cdd"
        Me.cdd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(91.00301361083984R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.cdd.Style.Font.Bold = True
        Me.cdd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.cdd.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.cdd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cdd.Value = "= Fields.Mat_ST_IN_Opis"
        '
        'Mat_EX_Print_Faktura
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Mat_EX_Print_Faktura"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.499996185302734R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Public Property Par_llojforme As String
    Public Property Par_Dev_Iznos As Integer
    Public Property Par_PrikazNaCeni As Integer

    ''' <summary>
    ''' InitializeComponent must run first, because every item field is Nothing until it does and
    ''' the settings-based values below overwrite its designer defaults.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Rows stay 0.01 cm high unless both the barcode and article-description settings are 0,
        ' which gives 5.74 mm.
        detail.Height = Unit.Cm(0.01)
        If (My.Settings.Prg_Fakt_Barcode = 0 And My.Settings.Prg_Opr_Art_Opis = 0) Then
            detail.Height = Unit.Mm(5.74)
        End If
        If Par_PrikazNaCeni <> 0 Then
            t_cenaBezDDV.Value = " "
            t_vredNaDDV.Value = " "
        End If

        ' Any language value other than MK or MKSQ keeps the Macedonian labels set in
        ' InitializeComponent.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                ' Macedonian prints an empty signature line with no caption.
                t_J_Potpis.Value = ""
            ' Replaces the column and info labels with Gjuhet_MKSQ text, except t_J_edmera and the
            ' IBAN and SWIFT captions, which keep their designer text.
            Case "MKSQ"
                j_edb.Value = Gjuhet_MKSQ._MKSQ_EDB
                t_J_cenabezddv.Value = Gjuhet_MKSQ._MKSQ_CenaBezDDV
                t_J_Data.Value = Gjuhet_MKSQ._MKSQ_DataLine
                t_J_imenuvanje.Value = Gjuhet_MKSQ._MKSQ_Imenuvanje
                t_J_interBr.Value = Gjuhet_MKSQ._MKSQ_IntBr
                t_J_kolicina.Value = Gjuhet_MKSQ._MKSQ_Kolicina_Popis
                t_J_Potpis.Value = Gjuhet_MKSQ._MKSQ_Potpis
                T_J_RBR.Value = Gjuhet_MKSQ._MKSQ_Rbr
                t_J_Sifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
                t_JDeponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
                t_JZiro.Value = Gjuhet_MKSQ._MKSQ_Ziro
                'Kontrolen Popis Labels
                t_J_IzdadenoOd.Value = Gjuhet_MKSQ._MKSQ_IzdadenoOd
                t_j_MomentalnaKolicina.Value = Gjuhet_MKSQ._MKSQ_Kolicina_Momentalno
                t_J_KorekcijaKolicina.Value = Gjuhet_MKSQ._MKSQ_Kolicina_Razlika
                t_J_Iznos_Razlika.Value = Gjuhet_MKSQ._MKSQ_Iznos_Razlika
                t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_KontrolenPopis
                t_J_Orazlozenie.Value = Gjuhet_MKSQ._MKSQ_Obrazlozenie
        End Select
        ' Memo mode hides every letterhead item and shows one full-width image instead.
        If My.Settings.Prg_Opt_MemoFakt = 1 Then

            ' Panel_Info and the column titles are not hidden, so the document title, date and
            ' headers still print below the memo image.
            PictureBox1.Visible = False
            t_FEmriFirmes.Visible = False
            t_FAdresa.Visible = False
            t_Femail.Visible = False
            t_JZiro.Visible = False
            t_JDeponent.Visible = False
            j_edb.Visible = False
            t_fZiro.Visible = False
            t_ziro2.Visible = False
            t_depo1.Visible = False
            t_depo2.Visible = False
            t_FIban.Visible = False
            t_FSwift.Visible = False
            t_FIban.Visible = False
            t_FSwift.Visible = False
            txt_FEDB.Visible = False
            TextBox13.Visible = False
            TextBox16.Visible = False
            PicMemo.Visible = True

            ' Without the file the picture box stays empty. The image is copied so the file is not
            ' kept locked.
            If System.IO.File.Exists(AppStartup & "\MemoLogo_" & My.Settings.Firma_Emri & ".jpg") Then
                ' For Firma_Emri "Shop" the file read is AppStartup & "\MemoLogo_Shop.jpg", built
                ' the same way as in the Exists test above.
                Using img As System.Drawing.Image = System.Drawing.Image.FromFile(AppStartup & "\MemoLogo_" & My.Settings.Firma_Emri & ".jpg")
                    PicMemo.Value = New System.Drawing.Bitmap(img)
                End Using
            End If

        Else
            PicMemo.Visible = False
            ' The normal logo is AppStartup & "\" & Firma_Emri & ".jpg", for example "\Shop.jpg",
            ' drawn proportionally scaled into the 60 mm by 35.6 mm PictureBox1.
            If System.IO.File.Exists(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg") Then
                Using img As System.Drawing.Image = System.Drawing.Image.FromFile(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
                    PictureBox1.Value = New System.Drawing.Bitmap(img)
                End Using
            End If
        End If

        ' These values are set even in memo mode, where the boxes are hidden.
        t_FEmriFirmes.Value = My.Settings.Firma_Emri
        ' For example, "Street", "12", "City", "1000" gives "Street  12 * City * 1000". Empty
        ' parts still leave their separators.
        t_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        t_Femail.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web

        ' Account and deposit values go unchanged into boxes that cannot grow or wrap, so text
        ' wider than the box does not enlarge it.
        t_fZiro.Value = My.Settings.Firma_Ziro1
        t_ziro2.Value = My.Settings.Firma_Ziro2
        t_depo1.Value = My.Settings.Firma_Depo1
        t_depo2.Value = My.Settings.Firma_Depo2

        ' With the MK prefix no non-VAT note is added. For any other language value txt_FEDB keeps
        ' its blank designer value.
        If My.Settings.Firma_EdbMK = 1 Then
            ' With Firma_EDB "123" this prints "MK 123".
            txt_FEDB.Value = "MK " & My.Settings.Firma_EDB
        Else
            ' Without the MK prefix, the note follows the same language setting as the labels and
            ' is compared case-insensitively.
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"
                    ' With Firma_EDB "123" this prints "123 Нее ДДВ Обврзник".
                    txt_FEDB.Value = My.Settings.Firma_EDB & " Нее ДДВ Обврзник"
                Case "MKSQ"
                    txt_FEDB.Value = My.Settings.Firma_EDB & " Нее ДДВ Обврзник/Nuk është TVSH Obligues"
            End Select
        End If
    End Sub
End Class
