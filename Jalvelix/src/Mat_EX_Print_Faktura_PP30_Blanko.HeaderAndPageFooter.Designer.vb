Partial Public Class Mat_EX_Print_Faktura_PP30_Blanko
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart2()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox24
        '
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(11.99799919128418R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5.741039752960205R, Double)))
        Me.TextBox24.Style.Font.Bold = False
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "=Fields.Mat_Stavki_Out_Kolicina"
        '
        'TextBox35
        '
        Me.TextBox35.CanShrink = False
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(24.998998641967773R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(0.0019943872466683388R, Double)))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(50.995994567871094R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5.741039752960205R, Double)))
        Me.TextBox35.Style.Font.Bold = False
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "=Fields.Mat_Stavki_Out_Naziv"
        '
        'TextBox36
        '
        Me.TextBox36.CanShrink = False
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(75.99699401855469R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(0.0019943872466683388R, Double)))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(10.997995376586914R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5.741039752960205R, Double)))
        Me.TextBox36.Style.Font.Bold = False
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox36.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox36.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "=Fields.Mat_Stavki_Out_EdMera "
        '
        'TextBox37
        '
        Me.TextBox37.CanShrink = False
        Me.TextBox37.Format = "{0:N2}"
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(98.99699401855469R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(0.0019943872466683388R, Double)))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(18.00000762939453R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5.741039752960205R, Double)))
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox37.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "=Fields.Mat_Stavki_Out_CenaBezDDV"
        '
        'TextBox38
        '
        Me.TextBox38.CanShrink = False
        Me.TextBox38.Format = "{0:N2}"
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(116.9990005493164R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(0.0019943872466683388R, Double)))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(10.996994972229004R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5.741039752960205R, Double)))
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox38.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "=Fields.Mat_Stavki_Out_RabatPos"
        '
        'TextBox39
        '
        Me.TextBox39.CanShrink = False
        Me.TextBox39.Format = "{0:N2}"
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(127.99800109863281R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(0.0019943872466683388R, Double)))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(7.998993873596191R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5.741039752960205R, Double)))
        Me.TextBox39.Style.Font.Bold = False
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox39.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "=Fields.Mat_Stavki_Out_DDVStapka"
        '
        'TextBox40
        '
        Me.TextBox40.CanShrink = False
        Me.TextBox40.Format = "{0:N2}"
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(135.99899291992188R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(0.0019943872466683388R, Double)))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(12.998988151550293R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5.741039752960205R, Double)))
        Me.TextBox40.Style.Font.Bold = False
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "=Fields.Mat_Stavki_Out_PresDDV"
        '
        'TextBox41
        '
        Me.TextBox41.CanShrink = False
        Me.TextBox41.Format = "{0:N2}"
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.0R), Telerik.Reporting.Drawing.Unit.Mm(CType(0.0019943872466683388R, Double)))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(15.000014305114746R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5.741039752960205R, Double)))
        Me.TextBox41.Style.Font.Bold = False
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox41.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "=Fields.Mat_Stavki_Out_ProCenaSoDDV"
        '
        'TextBox42
        '
        Me.TextBox42.CanShrink = False
        Me.TextBox42.Format = "{0:N2}"
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(164.00201416015625R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(0.0019943872466683388R, Double)))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(20.000017166137695R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5.741039752960205R, Double)))
        Me.TextBox42.Style.Font.Bold = False
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox42.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "=Fields.Mat_Stavki_Out_IznosSoDDV"
        '
        'formattingRule1
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.Art_ID like ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingRule1.Style.Visible = False
        Me.Barcode1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(0.7003000378608704R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5745038390159607R, Double)))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.ShowText = False
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(1.7993996143341064R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5.996983528137207R, Double)))
        Me.Barcode1.Stretch = True
        Me.Barcode1.Value = "=Fields.Art_ID"
        '
        't_art_Opis
        '
        Me.t_art_Opis.CanShrink = True
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.Mat_Stavki_Out_Art_Opis like ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingRule2.Style.Visible = False
        Me.t_art_Opis.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.t_art_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(25.08006477355957R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5.7450385093688965R, Double)))
        Me.t_art_Opis.Name = "t_art_Opis"
        Me.t_art_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(159.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(5.996991157531738R, Double)))
        Me.t_art_Opis.Style.Font.Bold = False
        Me.t_art_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_art_Opis.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_art_Opis.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_art_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_art_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_art_Opis.Value = "=Fields.Mat_Stavki_Out_Art_Opis"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(9.699999809265137R, Double))
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox6, Me.TextBox49, Me.TextBox48, Me.TextBox47, Me.t_Iznos_pp302, Me.t_Iznos_pp30, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox14, Me.TextBox15, Me.TextBox18})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(121.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(58.952083587646484R, Double)))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(71.00003814697266R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.9999897480010986R, Double)))
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.Mat_Stavki_Out_BrFakt"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(45.0645866394043R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(58.952083587646484R, Double)))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(74.00000762939453R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.9999897480010986R, Double)))
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.Mat_Stavki_Out_BrFakt"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(1.9999990463256836R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(19.000001907348633R, Double)))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(38.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(4.998006820678711R, Double)))
        Me.TextBox49.Style.Font.Name = "Tahoma"
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "= Fields.Mat_Stavki_Out_Klient_Kir"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(1.9999990463256836R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(24.02708625793457R, Double)))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(38.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(4.000005722045898R, Double)))
        Me.TextBox48.Style.Font.Name = "Tahoma"
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= Fields.Mat_Stavki_Out_Klient_Kir_Adresa"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(1.9999990463256836R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(53.92500305175781R, Double)))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(38.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.9999897480010986R, Double)))
        Me.TextBox47.Style.Font.Name = "Tahoma"
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "= Fields.Mat_Stavki_Out_BrFakt"
        '
        't_Iznos_pp302
        '
        Me.t_Iznos_pp302.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(0.001002576551400125R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(42.54792022705078R, Double)))
        Me.t_Iznos_pp302.Name = "t_Iznos_pp302"
        Me.t_Iznos_pp302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(39.99899673461914R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(4.000005722045898R, Double)))
        Me.t_Iznos_pp302.Style.Font.Bold = True
        Me.t_Iznos_pp302.Style.Font.Name = "Tahoma"
        Me.t_Iznos_pp302.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.t_Iznos_pp302.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_Iznos_pp302.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Iznos_pp302.Value = " "
        '
        't_Iznos_pp30
        '
        Me.t_Iznos_pp30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(134.2291717529297R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(46.501461029052734R, Double)))
        Me.t_Iznos_pp30.Name = "t_Iznos_pp30"
        Me.t_Iznos_pp30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(54.41252136230469R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(4.000005722045898R, Double)))
        Me.t_Iznos_pp30.Style.Font.Bold = True
        Me.t_Iznos_pp30.Style.Font.Name = "Tahoma"
        Me.t_Iznos_pp30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.t_Iznos_pp30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_Iznos_pp30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Iznos_pp30.Value = " "
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(45.0645866394043R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(52.07291793823242R, Double)))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(74.00000762939453R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.9999897480010986R, Double)))
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.Mat_Stavki_Out_BrFakt"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(45.0645866394043R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(48.070919036865234R, Double)))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(74.00000762939453R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(4.000005722045898R, Double)))
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.Mat_Stavki_Out_PP30_CelDoznaka"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(121.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(39.51950454711914R, Double)))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(71.0000228881836R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.9999845027923584R, Double)))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Name = "Courier New"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.TextWrap = False
        Me.TextBox10.Value = "= Fields.Mat_Stavki_Out_Firma_Ziro"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(121.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(31.684803009033203R, Double)))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(71.0000228881836R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.9999845027923584R, Double)))
        Me.TextBox11.Style.Font.Name = "Tahoma"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.Mat_Stavki_Out_Firma_DeponentKir"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(121.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(24.60004997253418R, Double)))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(71.00003051757812R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(4.000005722045898R, Double)))
        Me.TextBox12.Style.Font.Name = "Tahoma"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= Fields.Mat_Stavki_Out_Kir_Adresa + ""  "" + Fields.Mat_Stavki_Out_Kir_Mesto"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(121.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(19.572965621948242R, Double)))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(71.00003051757812R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(4.997985363006592R, Double)))
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= Fields.Mat_Stavki_Out_Kir_Firma"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(45.0645866394043R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(24.60004997253418R, Double)))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(74.00000762939453R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(4.000005722045898R, Double)))
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= Fields.Mat_Stavki_Out_Klient_Kir_Adresa"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(45.0645866394043R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(19.572965621948242R, Double)))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(74.00000762939453R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(4.998006820678711R, Double)))
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "= Fields.Mat_Stavki_Out_Klient_Kir"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(CType(8.72559642791748R, Double))
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel_Detail, Me.t_FEmriFirmes, Me.t_FAdresa, Me.t_Femail, Me.t_fZiro, Me.t_JZiro, Me.t_FDeponent, Me.t_JDeponent, Me.txt_FEDB, Me.j_edb, Me.PictureBox1, Me.Panel3, Me.Panel_Klient, Me.TextBox13, Me.t_FIban, Me.t_FSwift, Me.TextBox16, Me.t_J_Sifra, Me.t_J_CenasoDDV, Me.T_j_ddvvREDNOST, Me.T_j_ddv, Me.t_J_rabat, Me.t_J_cenabezddv, Me.t_J_edmera, Me.t_J_imenuvanje, Me.t_J_kolicina, Me.T_J_RBR, Me.t_J_IznosSoDDV, Me.t_depo2, Me.t_Ziro2})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        '
        'Panel_Detail
        '
        Me.Panel_Detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_FakturaBr, Me.t_J_NazivDok, Me.TextBox27, Me.t_J_interBr, Me.txt_DatumOD, Me.t_J_Data, Me.t_J_Rok, Me.txt_Rok, Me.txt_DatumDO, Me.t_J_Dospeva, Me.t_J_Mesec, Me.t_MesecData, Me.t_J_Godina, Me.t_GodinaData, Me.txt_BrDOK, Me.t_j_dena})
        Me.Panel_Detail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.01457691192627R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(3.5998997688293457R, Double)))
        Me.Panel_Detail.Name = "Panel_Detail"
        Me.Panel_Detail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(CType(9.485424041748047R, Double)), Telerik.Reporting.Drawing.Unit.Cm(CType(4.100000381469727R, Double)))
        '
        'txt_FakturaBr
        '
        Me.txt_FakturaBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(60.85422897338867R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(1.1787770986557007R, Double)))
        Me.txt_FakturaBr.Name = "txt_FakturaBr"
        Me.txt_FakturaBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(32.998992919921875R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(10.503936767578125R, Double)))
        Me.txt_FakturaBr.Style.Font.Bold = True
        Me.txt_FakturaBr.Style.Font.Name = "Tahoma"
        Me.txt_FakturaBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_FakturaBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FakturaBr.Value = "= Fields.Mat_Stavki_Out_BrFakt"
        '
        't_J_NazivDok
        '
        Me.t_J_NazivDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(1.8542364835739136R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(1.1787770986557007R, Double)))
        Me.t_J_NazivDok.Name = "t_J_NazivDok"
        Me.t_J_NazivDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(58.85222244262695R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(10.503936767578125R, Double)))
        Me.t_J_NazivDok.Style.Font.Bold = True
        Me.t_J_NazivDok.Style.Font.Name = "Tahoma"
        Me.t_J_NazivDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.t_J_NazivDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_NazivDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NazivDok.Value = "Испратница" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Фактура Бр.:"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(0.0010012307902798057R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(37.00000762939453R, Double)))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(55.14799880981445R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(2.999002695083618R, Double)))
        Me.TextBox27.Style.Color = System.Drawing.Color.Gray
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox27.Value = "= Fields.Mat_Stavki_Out_GUI"
        '
        't_J_interBr
        '
        Me.t_J_interBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(44.8542366027832R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(12.92967414855957R, Double)))
        Me.t_J_interBr.Name = "t_J_interBr"
        Me.t_J_interBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(26.99600601196289R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.909499406814575R, Double)))
        Me.t_J_interBr.Style.Font.Bold = False
        Me.t_J_interBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_interBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_interBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_interBr.Value = "Инт. бр. на док. :"
        '
        'txt_DatumOD
        '
        Me.txt_DatumOD.Format = "{0:d}"
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(21.8542423248291R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(12.88542652130127R, Double)))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(22.143762588500977R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.997999429702759R, Double)))
        Me.txt_DatumOD.Style.Font.Bold = True
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumOD.Value = "= Fields.Mat_Stavki_Out_Datum.Date.Date"
        '
        't_J_Data
        '
        Me.t_J_Data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(0.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(12.841178894042969R, Double)))
        Me.t_J_Data.Name = "t_J_Data"
        Me.t_J_Data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(21.852237701416016R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.997999429702759R, Double)))
        Me.t_J_Data.Style.Font.Bold = True
        Me.t_J_Data.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Data.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Data.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Data.Value = "Датум :"
        '
        't_J_Rok
        '
        Me.t_J_Rok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(0.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(18.457759857177734R, Double)))
        Me.t_J_Rok.Name = "t_J_Rok"
        Me.t_J_Rok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(21.85224151611328R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.997999429702759R, Double)))
        Me.t_J_Rok.Style.Font.Bold = True
        Me.t_J_Rok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.t_J_Rok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Rok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Rok.Value = "Рок на плаќање :"
        '
        'txt_Rok
        '
        Me.txt_Rok.Format = "{0:N0}"
        Me.txt_Rok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(21.8542423248291R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(18.41350746154785R, Double)))
        Me.txt_Rok.Name = "txt_Rok"
        Me.txt_Rok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(7.997997760772705R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.997999429702759R, Double)))
        Me.txt_Rok.Style.Font.Bold = True
        Me.txt_Rok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Rok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Rok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Rok.Value = "= Fields.Mat_Stavki_Out_Rok"
        '
        'txt_DatumDO
        '
        Me.txt_DatumDO.Format = "{0:d}"
        Me.txt_DatumDO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(21.939659118652344R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(24.59228515625R, Double)))
        Me.txt_DatumDO.Name = "txt_DatumDO"
        Me.txt_DatumDO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(22.143770217895508R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.997999429702759R, Double)))
        Me.txt_DatumDO.Style.Font.Bold = True
        Me.txt_DatumDO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumDO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumDO.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumDO.Value = "= Fields.Mat_Stavki_Out_DatumDO.Date.Date"
        '
        't_J_Dospeva
        '
        Me.t_J_Dospeva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(0.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(24.36726188659668R, Double)))
        Me.t_J_Dospeva.Name = "t_J_Dospeva"
        Me.t_J_Dospeva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(21.937658309936523R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.997999429702759R, Double)))
        Me.t_J_Dospeva.Style.Font.Bold = True
        Me.t_J_Dospeva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Dospeva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Dospeva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Dospeva.Value = "Доспева :"
        '
        't_J_Mesec
        '
        Me.t_J_Mesec.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(0.0R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(30.000003814697266R, Double)))
        Me.t_J_Mesec.Name = "t_J_Mesec"
        Me.t_J_Mesec.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(21.937658309936523R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.997999429702759R, Double)))
        Me.t_J_Mesec.Style.Font.Bold = True
        Me.t_J_Mesec.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Mesec.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Mesec.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Mesec.Value = "Месец :"
        '
        't_MesecData
        '
        Me.t_MesecData.Format = "{0:d}"
        Me.t_MesecData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(22.708465576171875R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(30.000009536743164R, Double)))
        Me.t_MesecData.Name = "t_MesecData"
        Me.t_MesecData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(15.141764640808105R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.997999429702759R, Double)))
        Me.t_MesecData.Style.Font.Bold = True
        Me.t_MesecData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_MesecData.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_MesecData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_MesecData.Value = "= Fields.Mat_Stavki_Out_Mesec"
        '
        't_J_Godina
        '
        Me.t_J_Godina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(44.8542366027832R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(30.000003814697266R, Double)))
        Me.t_J_Godina.Name = "t_J_Godina"
        Me.t_J_Godina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(25.852252960205078R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.997999429702759R, Double)))
        Me.t_J_Godina.Style.Font.Bold = True
        Me.t_J_Godina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Godina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Godina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Godina.Value = "Година :"
        '
        't_GodinaData
        '
        Me.t_GodinaData.Format = "{0:d}"
        Me.t_GodinaData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(CType(70.7084732055664R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(30.000003814697266R, Double)))
        Me.t_GodinaData.Name = "t_GodinaData"
        Me.t_GodinaData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(CType(22.143762588500977R, Double)), Telerik.Reporting.Drawing.Unit.Mm(CType(3.997999429702759R, Double)))
        Me.t_GodinaData.Style.Font.Bold = True
    End Sub

End Class
