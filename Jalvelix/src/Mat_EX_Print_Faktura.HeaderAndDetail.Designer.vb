Partial Class Mat_EX_Print_Faktura
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart3()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        't_J_imenuvanje
        '
        Me.t_J_imenuvanje.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48.994998931884766R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_imenuvanje.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_imenuvanje.Style.Font.Bold = True
        Me.t_J_imenuvanje.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.t_J_imenuvanje.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.t_J_imenuvanje.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.t_J_imenuvanje.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_imenuvanje.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_imenuvanje.Value = "Именување"
        '
        't_J_kolicina
        '
        Me.t_J_kolicina.CanShrink = True
        Me.t_J_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.9949951171875R), Telerik.Reporting.Drawing.Unit.Mm(0.003025224432349205R))
        Me.t_J_kolicina.Name = "t_J_kolicina"
        Me.t_J_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.99799919128418R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_kolicina.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_kolicina.Style.Font.Bold = True
        Me.t_J_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.t_J_kolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.t_J_kolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.t_J_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_kolicina.Value = "Коли-чина"
        '
        'T_J_RBR
        '
        Me.T_J_RBR.CanShrink = True
        Me.T_J_RBR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663R))
        Me.T_J_RBR.Name = "T_J_RBR"
        Me.T_J_RBR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.T_J_RBR.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T_J_RBR.Style.Font.Bold = True
        Me.T_J_RBR.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.T_J_RBR.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.T_J_RBR.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.T_J_RBR.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_J_RBR.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_J_RBR.Value = "Ред. Бр."
        '
        't_J_Sifra
        '
        Me.t_J_Sifra.CanShrink = True
        Me.t_J_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.001009941101074R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.t_J_Sifra.Name = "t_J_Sifra"
        Me.t_J_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(19.9949951171875R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_Sifra.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_Sifra.Style.Font.Bold = True
        Me.t_J_Sifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.t_J_Sifra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.t_J_Sifra.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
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
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Value = "= PageNumber"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.200199127197266R), Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000017166137695R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox2.Value = "= PageCount"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.000200271606445R), Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.1997995525598526R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox3.Value = "/"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0743035078048706R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PicArt, Me.txt_rbr, Me.txt_rbrShifra, Me.txt_kolicina, Me.txt_nazivArt, Me.txt_edmera, Me.t_cenaBezDDV, Me.txt_rabat, Me.txt_ddv, Me.t_vredNaDDV, Me.t_CenaSo_DDV, Me.t_IznosSoDDV, Me.txt_BarCode, Me.t_art_Opis, Me.TextBox4, Me.t_art_rok, Me.t_art_serija})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'PicArt
        '
        Me.PicArt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R))
        Me.PicArt.Name = "PicArt"
        Me.PicArt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000998854637146R), Telerik.Reporting.Drawing.Unit.Cm(0.5740032196044922R))
        '
        'txt_rbr
        '
        Me.txt_rbr.CanShrink = True
        Me.txt_rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.001000221585854888R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_rbr.Name = "txt_rbr"
        Me.txt_rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_rbr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_rbr.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rbr.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rbr.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rbr.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rbr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rbr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rbr.Value = "= RowNumber()"
        '
        'txt_rbrShifra
        '
        Me.txt_rbrShifra.CanShrink = True
        Me.txt_rbrShifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.003000259399414R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_rbrShifra.Name = "txt_rbrShifra"
        Me.txt_rbrShifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(19.9949951171875R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_rbrShifra.Style.Font.Bold = False
        Me.txt_rbrShifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_rbrShifra.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rbrShifra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rbrShifra.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rbrShifra.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rbrShifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rbrShifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rbrShifra.Value = "=Fields.Mat_Stavki_Out_Sifra"
        '
        'txt_kolicina
        '
        Me.txt_kolicina.CanShrink = True
        Me.txt_kolicina.Format = "{0:N2}"
        Me.txt_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.99698638916016R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_kolicina.Name = "txt_kolicina"
        Me.txt_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.99799919128418R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_kolicina.Style.Font.Bold = False
        Me.txt_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_kolicina.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_kolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_kolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_kolicina.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_kolicina.Value = "=Fields.Mat_Stavki_Out_Kolicina"
        '
        'txt_nazivArt
        '
        Me.txt_nazivArt.CanShrink = True
        Me.txt_nazivArt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_nazivArt.Name = "txt_nazivArt"
        Me.txt_nazivArt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48.9949951171875R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_nazivArt.Style.Font.Bold = False
        Me.txt_nazivArt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_nazivArt.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_nazivArt.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_nazivArt.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_nazivArt.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_nazivArt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_nazivArt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_nazivArt.Value = "=Fields.Mat_Stavki_Out_Naziv"
        '
        'txt_edmera
        '
        Me.txt_edmera.CanShrink = True
        Me.txt_edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_edmera.Name = "txt_edmera"
        Me.txt_edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.997995376586914R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_edmera.Style.Font.Bold = False
        Me.txt_edmera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_edmera.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_edmera.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_edmera.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_edmera.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_edmera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_edmera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_edmera.Value = "=Fields.Mat_Stavki_Out_EdMera "
        '
        't_cenaBezDDV
        '
        Me.t_cenaBezDDV.CanShrink = True
        Me.t_cenaBezDDV.Format = "{0:N2}"
        Me.t_cenaBezDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_cenaBezDDV.Name = "t_cenaBezDDV"
        Me.t_cenaBezDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.t_cenaBezDDV.Style.Font.Bold = False
        Me.t_cenaBezDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.t_cenaBezDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_cenaBezDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_cenaBezDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_cenaBezDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_cenaBezDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_cenaBezDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_cenaBezDDV.Value = "=Fields.Mat_Stavki_Out_CenaBezDDV"
        '
        'txt_rabat
        '
        Me.txt_rabat.CanShrink = True
        Me.txt_rabat.Format = "{0:N2}"
        Me.txt_rabat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(116.9990005493164R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_rabat.Name = "txt_rabat"
        Me.txt_rabat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.996994972229004R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_rabat.Style.Font.Bold = False
        Me.txt_rabat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_rabat.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rabat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rabat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rabat.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rabat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rabat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rabat.Value = "=Fields.Mat_Stavki_Out_RabatPos"
        '
        'txt_ddv
        '
        Me.txt_ddv.CanShrink = True
        Me.txt_ddv.Format = "{0:N0}"
        Me.txt_ddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.99800109863281R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_ddv.Name = "txt_ddv"
        Me.txt_ddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.0009894371032715R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.txt_ddv.Style.Font.Bold = False
        Me.txt_ddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txt_ddv.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_ddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(0R)
        Me.txt_ddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(0R)
        Me.txt_ddv.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_ddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_ddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ddv.Value = "=Fields.Mat_Stavki_Out_DDVStapka"
        '
        't_vredNaDDV
        '
        Me.t_vredNaDDV.CanShrink = True
        Me.t_vredNaDDV.Format = "{0:N2}"
        Me.t_vredNaDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(134.00099182128906R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_vredNaDDV.Name = "t_vredNaDDV"
        Me.t_vredNaDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.996993064880371R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.t_vredNaDDV.Style.Font.Bold = False
        Me.t_vredNaDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.t_vredNaDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_vredNaDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_vredNaDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_vredNaDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_vredNaDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_vredNaDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_vredNaDDV.Value = "=Fields.Mat_Stavki_Out_PresDDV"
        '
        't_CenaSo_DDV
        '
        Me.t_CenaSo_DDV.CanShrink = True
        Me.t_CenaSo_DDV.Format = "{0:N2}"
        Me.t_CenaSo_DDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_CenaSo_DDV.Name = "t_CenaSo_DDV"
        Me.t_CenaSo_DDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.000014305114746R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.t_CenaSo_DDV.Style.Font.Bold = False
        Me.t_CenaSo_DDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.t_CenaSo_DDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_CenaSo_DDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_CenaSo_DDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_CenaSo_DDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_CenaSo_DDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_CenaSo_DDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_CenaSo_DDV.Value = "=Fields.Mat_Stavki_Out_ProCenaSoDDV"
        '
        't_IznosSoDDV
        '
        Me.t_IznosSoDDV.CanShrink = True
        Me.t_IznosSoDDV.Format = "{0:N2}"
        Me.t_IznosSoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(164.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.t_IznosSoDDV.Name = "t_IznosSoDDV"
        Me.t_IznosSoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20.000017166137695R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.t_IznosSoDDV.Style.Font.Bold = False
        Me.t_IznosSoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.t_IznosSoDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_IznosSoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_IznosSoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_IznosSoDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.t_IznosSoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_IznosSoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_IznosSoDDV.Value = "=Fields.Mat_Stavki_Out_IznosSoDDV"
        '
        'txt_BarCode
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.Art_ID like ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingRule1.Style.Visible = False
        Me.txt_BarCode.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.txt_BarCode.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4745034873485565R))
        Me.txt_BarCode.Name = "txt_BarCode"
        Me.txt_BarCode.ShowText = False
        Me.txt_BarCode.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4R), Telerik.Reporting.Drawing.Unit.Mm(5.996983528137207R))
        Me.txt_BarCode.Stretch = True
        Me.txt_BarCode.Value = "=Fields.Art_ID"
        '
        't_art_Opis
        '
        Me.t_art_Opis.CanShrink = True
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("=Fields.Mat_Stavki_Out_Art_Opis like ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingRule5.Style.Visible = False
        Me.t_art_Opis.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.t_art_Opis.Format = ""
        Me.t_art_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(4.745034694671631R))
        Me.t_art_Opis.Name = "t_art_Opis"
        Me.t_art_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(89.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.7410404682159424R))
        Me.t_art_Opis.Style.Font.Bold = False
        Me.t_art_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.t_art_Opis.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.t_art_Opis.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.t_art_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_art_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_art_Opis.Value = "= Fields.Mat_Stavki_Out_Art_Opis"
        '
        'TextBox4
        '
        Me.TextBox4.CanShrink = True
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.Mat_Stavki_Out_PaketKol = 0", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingRule2.Style.Visible = False
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox4.Format = "{0:N2}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.7430315017700195R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(11.99799919128418R), Telerik.Reporting.Drawing.Unit.Mm(4.000004291534424R))
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox4.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox4.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "=Fields.Mat_Stavki_Out_PaketKol"
        '
        't_art_rok
        '
        Me.t_art_rok.CanShrink = True
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("=Fields.Mat_Stavki_Out_Col_Rok  like ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingRule3.Style.Visible = False
        Me.t_art_rok.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.t_art_rok.Format = ""
        Me.t_art_rok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.9999942779541R), Telerik.Reporting.Drawing.Unit.Mm(4.736992835998535R))
        Me.t_art_rok.Name = "t_art_rok"
        Me.t_art_rok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(3.7390217781066895R))
        Me.t_art_rok.Style.Font.Bold = False
        Me.t_art_rok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.t_art_rok.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.t_art_rok.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.t_art_rok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_art_rok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_art_rok.Value = "= 'Рок.:' + Fields.Mat_Stavki_Out_Col_Rok"
        '
        't_art_serija
        '
        Me.t_art_serija.CanShrink = True
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("=Fields.Mat_Stavki_Out_Col_Serija like ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingRule4.Style.Visible = False
        Me.t_art_serija.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.t_art_serija.Format = ""
        Me.t_art_serija.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(55.0R), Telerik.Reporting.Drawing.Unit.Mm(4.736992835998535R))
        Me.t_art_serija.Name = "t_art_serija"
        Me.t_art_serija.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.997997283935547R), Telerik.Reporting.Drawing.Unit.Mm(3.7410242557525635R))
        Me.t_art_serija.Style.Font.Bold = False
        Me.t_art_serija.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.t_art_serija.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.t_art_serija.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1R)
        Me.t_art_serija.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_art_serija.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_art_serija.Value = "= 'Серија :' + Fields.Mat_Stavki_Out_Col_Serija"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(8.900303840637207R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PicMemo, Me.t_FEmriFirmes, Me.t_FAdresa, Me.t_Femail, Me.t_fZiro, Me.t_JZiro, Me.t_ziro2, Me.t_JDeponent, Me.txt_FEDB, Me.j_edb, Me.PictureBox1, Me.Panel_Klient, Me.TextBox13, Me.t_FIban, Me.t_FSwift, Me.TextBox16, Me.t_depo1, Me.t_depo2, Me.Panel_Info, Me.Panel4, Me.Panel3})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'PicMemo
        '
        Me.PicMemo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00019916957535315305R), Telerik.Reporting.Drawing.Unit.Cm(0.00019997701747342944R))
        Me.PicMemo.Name = "PicMemo"
        Me.PicMemo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.407909393310547R), Telerik.Reporting.Drawing.Unit.Cm(3.599400043487549R))
        Me.PicMemo.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        't_FEmriFirmes
        '
        Me.t_FEmriFirmes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(2.998999834060669R))
        Me.t_FEmriFirmes.Name = "t_FEmriFirmes"
        Me.t_FEmriFirmes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119R), Telerik.Reporting.Drawing.Unit.Mm(8.000000953674316R))
        Me.t_FEmriFirmes.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_FEmriFirmes.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_FEmriFirmes.Style.Font.Bold = True
        Me.t_FEmriFirmes.Style.Font.Name = "Tahoma"
        Me.t_FEmriFirmes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13R)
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
        Me.t_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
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
        Me.t_Femail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.t_Femail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Femail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Femail.TextWrap = False
        Me.t_Femail.Value = " "
        '
        't_fZiro
        '
        Me.t_fZiro.CanGrow = False
        Me.t_fZiro.Format = "{0:###-##########-##}"
        Me.t_fZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98R), Telerik.Reporting.Drawing.Unit.Mm(19.99900245666504R))
        Me.t_fZiro.Name = "t_fZiro"
        Me.t_fZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_fZiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.t_fZiro.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2R)
        Me.t_fZiro.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0R)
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
        Me.t_JZiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.t_JZiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JZiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JZiro.Value = "Ж-сметка:"
        '
        't_ziro2
        '
        Me.t_ziro2.CanGrow = False
        Me.t_ziro2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98R), Telerik.Reporting.Drawing.Unit.Mm(25.998998641967773R))
        Me.t_ziro2.Name = "t_ziro2"
        Me.t_ziro2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.t_ziro2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.t_ziro2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2R)
        Me.t_ziro2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0R)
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
        Me.t_JDeponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.t_JDeponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JDeponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JDeponent.Value = "Депонент:"
        '
        'txt_FEDB
        '
        Me.txt_FEDB.CanGrow = False
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98R), Telerik.Reporting.Drawing.Unit.Mm(32.05316162109375R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(85.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txt_FEDB.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2R)
        Me.txt_FEDB.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0R)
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
        Me.j_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.j_edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_edb.Value = "ЕДБ :"
        '
    End Sub

End Class
