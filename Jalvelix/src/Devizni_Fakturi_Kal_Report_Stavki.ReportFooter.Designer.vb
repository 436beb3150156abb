Partial Class Devizni_Fakturi_Kal_Report_Stavki
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        Dim group1 As New Telerik.Reporting.Group()
        Dim styleRule1 As New Telerik.Reporting.Drawing.StyleRule()
        '
        'Panel1
        '
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(7.88566255569458R), Telerik.Reporting.Drawing.Unit.Inch(0.7747252583503723R))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox78
        '
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.883350372314453R), Telerik.Reporting.Drawing.Unit.Inch(0.00003941853719879873R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0070719718933105R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox78.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "Продажен ДДВ"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.890501022338867R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox79.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "Продажен износ со ДДВ"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0R), Telerik.Reporting.Drawing.Unit.Inch(0.0022735595703125R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4980611801147461R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox83.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "Тарифа"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.4981399178504944R), Telerik.Reporting.Drawing.Unit.Inch(0.0022735595703125R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4638727605342865R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox86.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "Тарифа на ДДВ"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.946342945098877R), Telerik.Reporting.Drawing.Unit.Inch(0.0022735595703125R))
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox92.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "Набавен ДДВ"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.962091326713562R), Telerik.Reporting.Drawing.Unit.Inch(0.002273347694426775R))
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox93.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "Набавен износ без ДДВ"
        '
        'txt_DDV5
        '
        Me.txt_DDV5.Format = "{0:N2}"
        Me.txt_DDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.9463434219360352R), Telerik.Reporting.Drawing.Unit.Inch(0.2534726560115814R))
        Me.txt_DDV5.Multiline = False
        Me.txt_DDV5.Name = "txt_DDV5"
        Me.txt_DDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.17261411249637604R))
        Me.txt_DDV5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_DDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_DDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DDV5.TextWrap = False
        Me.txt_DDV5.Value = "0"
        '
        'txt_NabIznosBezDDV5
        '
        Me.txt_NabIznosBezDDV5.Format = "{0:N2}"
        Me.txt_NabIznosBezDDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.9620915055274963R), Telerik.Reporting.Drawing.Unit.Inch(0.26736101508140564R))
        Me.txt_NabIznosBezDDV5.Multiline = False
        Me.txt_NabIznosBezDDV5.Name = "txt_NabIznosBezDDV5"
        Me.txt_NabIznosBezDDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.15872544050216675R))
        Me.txt_NabIznosBezDDV5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_NabIznosBezDDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_NabIznosBezDDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_NabIznosBezDDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_NabIznosBezDDV5.TextWrap = False
        Me.txt_NabIznosBezDDV5.Value = "0"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.4981399178504944R), Telerik.Reporting.Drawing.Unit.Inch(0.260417103767395R))
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4638727605342865R), Telerik.Reporting.Drawing.Unit.Inch(0.15872511267662048R))
        Me.TextBox98.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "5 %"
        '
        'txt_prodIznosSoDDV5
        '
        Me.txt_prodIznosSoDDV5.Format = "{0:N2}"
        Me.txt_prodIznosSoDDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.890501022338867R), Telerik.Reporting.Drawing.Unit.Inch(0.26041698455810547R))
        Me.txt_prodIznosSoDDV5.Multiline = False
        Me.txt_prodIznosSoDDV5.Name = "txt_prodIznosSoDDV5"
        Me.txt_prodIznosSoDDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.17261411249637604R))
        Me.txt_prodIznosSoDDV5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_prodIznosSoDDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_prodIznosSoDDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_prodIznosSoDDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_prodIznosSoDDV5.TextWrap = False
        Me.txt_prodIznosSoDDV5.Value = "0"
        '
        'txt_prodddv5
        '
        Me.txt_prodddv5.Format = "{0:N2}"
        Me.txt_prodddv5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.883350372314453R), Telerik.Reporting.Drawing.Unit.Inch(0.25347232818603516R))
        Me.txt_prodddv5.Multiline = False
        Me.txt_prodddv5.Name = "txt_prodddv5"
        Me.txt_prodddv5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0064139366149902R), Telerik.Reporting.Drawing.Unit.Inch(0.17261411249637604R))
        Me.txt_prodddv5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_prodddv5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_prodddv5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_prodddv5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_prodddv5.TextWrap = False
        Me.txt_prodddv5.Value = "0"
        '
        'txt_prodddv18
        '
        Me.txt_prodddv18.Format = "{0:N2}"
        Me.txt_prodddv18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.883310317993164R), Telerik.Reporting.Drawing.Unit.Inch(0.5905507206916809R))
        Me.txt_prodddv18.Multiline = False
        Me.txt_prodddv18.Name = "txt_prodddv18"
        Me.txt_prodddv18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0064533948898315R), Telerik.Reporting.Drawing.Unit.Inch(0.1744588166475296R))
        Me.txt_prodddv18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_prodddv18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_prodddv18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_prodddv18.TextWrap = False
        Me.txt_prodddv18.Value = "0"
        '
        'txt_prodIznosSoDDV18
        '
        Me.txt_prodIznosSoDDV18.Format = "{0:N2}"
        Me.txt_prodIznosSoDDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.890500545501709R), Telerik.Reporting.Drawing.Unit.Inch(0.5905507206916809R))
        Me.txt_prodIznosSoDDV18.Multiline = False
        Me.txt_prodIznosSoDDV18.Name = "txt_prodIznosSoDDV18"
        Me.txt_prodIznosSoDDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9892191886901855R), Telerik.Reporting.Drawing.Unit.Inch(0.1841745376586914R))
        Me.txt_prodIznosSoDDV18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_prodIznosSoDDV18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_prodIznosSoDDV18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_prodIznosSoDDV18.TextWrap = False
        Me.txt_prodIznosSoDDV18.Value = "0"
        '
        'TextBox103
        '
        Me.TextBox103.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.49814000725746155R), Telerik.Reporting.Drawing.Unit.Inch(0.5766226649284363R))
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.46387243270874023R), Telerik.Reporting.Drawing.Unit.Inch(0.18611367046833038R))
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "18 %"
        '
        'txt_NabIznosBezDDV18
        '
        Me.txt_NabIznosBezDDV18.Format = "{0:N2}"
        Me.txt_NabIznosBezDDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.9620914459228516R), Telerik.Reporting.Drawing.Unit.Inch(0.5766226649284363R))
        Me.txt_NabIznosBezDDV18.Multiline = False
        Me.txt_NabIznosBezDDV18.Name = "txt_NabIznosBezDDV18"
        Me.txt_NabIznosBezDDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.18611367046833038R))
        Me.txt_NabIznosBezDDV18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_NabIznosBezDDV18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_NabIznosBezDDV18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_NabIznosBezDDV18.TextWrap = False
        Me.txt_NabIznosBezDDV18.Value = "0"
        '
        'txt_ddv18
        '
        Me.txt_ddv18.Format = "{0:N2}"
        Me.txt_ddv18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.9460563659667969R), Telerik.Reporting.Drawing.Unit.Inch(0.5905507206916809R))
        Me.txt_ddv18.Multiline = False
        Me.txt_ddv18.Name = "txt_ddv18"
        Me.txt_ddv18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.1744588166475296R))
        Me.txt_ddv18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_ddv18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_ddv18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ddv18.TextWrap = False
        Me.txt_ddv18.Value = "0"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.9305944442749023R), Telerik.Reporting.Drawing.Unit.Inch(0.0022735595703125R))
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox96.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "Набавна вредност со ДДВ"
        '
        'txt_nabVredSoDDV5
        '
        Me.txt_nabVredSoDDV5.Format = "{0:N2}"
        Me.txt_nabVredSoDDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.9305944442749023R), Telerik.Reporting.Drawing.Unit.Inch(0.260417103767395R))
        Me.txt_nabVredSoDDV5.Multiline = False
        Me.txt_nabVredSoDDV5.Name = "txt_nabVredSoDDV5"
        Me.txt_nabVredSoDDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.17261411249637604R))
        Me.txt_nabVredSoDDV5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_nabVredSoDDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_nabVredSoDDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_nabVredSoDDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_nabVredSoDDV5.TextWrap = False
        Me.txt_nabVredSoDDV5.Value = "0"
        '
        'txt_nabVredSoDDV18
        '
        Me.txt_nabVredSoDDV18.Format = "{0:N2}"
        Me.txt_nabVredSoDDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.9303081035614014R), Telerik.Reporting.Drawing.Unit.Inch(0.5905507206916809R))
        Me.txt_nabVredSoDDV18.Multiline = False
        Me.txt_nabVredSoDDV18.Name = "txt_nabVredSoDDV18"
        Me.txt_nabVredSoDDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.1744588166475296R))
        Me.txt_nabVredSoDDV18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_nabVredSoDDV18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_nabVredSoDDV18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_nabVredSoDDV18.TextWrap = False
        Me.txt_nabVredSoDDV18.Value = "0"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.914846658706665R), Telerik.Reporting.Drawing.Unit.Inch(0.0022735595703125R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox100.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "Маржа"
        '
        'txt_marza5
        '
        Me.txt_marza5.Format = "{0:N2}"
        Me.txt_marza5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.914846658706665R), Telerik.Reporting.Drawing.Unit.Inch(0.260417103767395R))
        Me.txt_marza5.Multiline = False
        Me.txt_marza5.Name = "txt_marza5"
        Me.txt_marza5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.17261411249637604R))
        Me.txt_marza5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_marza5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_marza5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_marza5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_marza5.TextWrap = False
        Me.txt_marza5.Value = "0"
        '
        'txt_marza18
        '
        Me.txt_marza18.Format = "{0:N2}"
        Me.txt_marza18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.914560079574585R), Telerik.Reporting.Drawing.Unit.Inch(0.5905507206916809R))
        Me.txt_marza18.Multiline = False
        Me.txt_marza18.Name = "txt_marza18"
        Me.txt_marza18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.1744588166475296R))
        Me.txt_marza18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_marza18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_marza18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_marza18.TextWrap = False
        Me.txt_marza18.Value = "0"
        '
        'txt_PiznosBezDDV18
        '
        Me.txt_PiznosBezDDV18.Format = "{0:N2}"
        Me.txt_PiznosBezDDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.899098873138428R), Telerik.Reporting.Drawing.Unit.Inch(0.5905507206916809R))
        Me.txt_PiznosBezDDV18.Multiline = False
        Me.txt_PiznosBezDDV18.Name = "txt_PiznosBezDDV18"
        Me.txt_PiznosBezDDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.1744588166475296R))
        Me.txt_PiznosBezDDV18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_PiznosBezDDV18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_PiznosBezDDV18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_PiznosBezDDV18.TextWrap = False
        Me.txt_PiznosBezDDV18.Value = "0"
        '
        'txt_PiznosBezDDV5
        '
        Me.txt_PiznosBezDDV5.Format = "{0:N2}"
        Me.txt_PiznosBezDDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.899098873138428R), Telerik.Reporting.Drawing.Unit.Inch(0.2604564130306244R))
        Me.txt_PiznosBezDDV5.Multiline = False
        Me.txt_PiznosBezDDV5.Name = "txt_PiznosBezDDV5"
        Me.txt_PiznosBezDDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.17261411249637604R))
        Me.txt_PiznosBezDDV5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_PiznosBezDDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_PiznosBezDDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_PiznosBezDDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_PiznosBezDDV5.TextWrap = False
        Me.txt_PiznosBezDDV5.Value = "0"
        '
        'TextBox106
        '
        Me.TextBox106.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.899098873138428R), Telerik.Reporting.Drawing.Unit.Inch(0.002273771446198225R))
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox106.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.Value = "Продажен износ без ДДВ"
        '
        'txt_PiznosBezDDV10
        '
        Me.txt_PiznosBezDDV10.Format = "{0:N2}"
        Me.txt_PiznosBezDDV10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.864583492279053R), Telerik.Reporting.Drawing.Unit.Inch(0.43310990929603577R))
        Me.txt_PiznosBezDDV10.Multiline = False
        Me.txt_PiznosBezDDV10.Name = "txt_PiznosBezDDV10"
        Me.txt_PiznosBezDDV10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.018688440322876R), Telerik.Reporting.Drawing.Unit.Inch(0.1573619842529297R))
        Me.txt_PiznosBezDDV10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_PiznosBezDDV10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_PiznosBezDDV10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_PiznosBezDDV10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_PiznosBezDDV10.TextWrap = False
        Me.txt_PiznosBezDDV10.Value = "0"
        '
        'txt_marza10
        '
        Me.txt_marza10.Format = "{0:N2}"
        Me.txt_marza10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.875R), Telerik.Reporting.Drawing.Unit.Inch(0.43310990929603577R))
        Me.txt_marza10.Multiline = False
        Me.txt_marza10.Name = "txt_marza10"
        Me.txt_marza10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.023733377456665R), Telerik.Reporting.Drawing.Unit.Inch(0.1573619842529297R))
        Me.txt_marza10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_marza10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_marza10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_marza10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_marza10.TextWrap = False
        Me.txt_marza10.Value = "0"
        '
        'txt_nabVredSoDDV10
        '
        Me.txt_nabVredSoDDV10.Format = "{0:N2}"
        Me.txt_nabVredSoDDV10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.9303081035614014R), Telerik.Reporting.Drawing.Unit.Inch(0.43310990929603577R))
        Me.txt_nabVredSoDDV10.Multiline = False
        Me.txt_nabVredSoDDV10.Name = "txt_nabVredSoDDV10"
        Me.txt_nabVredSoDDV10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.1573619842529297R))
        Me.txt_nabVredSoDDV10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_nabVredSoDDV10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_nabVredSoDDV10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_nabVredSoDDV10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_nabVredSoDDV10.TextWrap = False
        Me.txt_nabVredSoDDV10.Value = "0"
        '
        'txt_DDV10
        '
        Me.txt_DDV10.Format = "{0:N2}"
        Me.txt_DDV10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.9463434219360352R), Telerik.Reporting.Drawing.Unit.Inch(0.43310990929603577R))
        Me.txt_DDV10.Multiline = False
        Me.txt_DDV10.Name = "txt_DDV10"
        Me.txt_DDV10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841732978820801R), Telerik.Reporting.Drawing.Unit.Inch(0.1573619842529297R))
        Me.txt_DDV10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_DDV10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DDV10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_DDV10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DDV10.TextWrap = False
        Me.txt_DDV10.Value = "0"
        '
        'txt_NabIznosBezDDV10
        '
        Me.txt_NabIznosBezDDV10.Format = "{0:N2}"
        Me.txt_NabIznosBezDDV10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.9620911478996277R), Telerik.Reporting.Drawing.Unit.Inch(0.42269325256347656R))
        Me.txt_NabIznosBezDDV10.Multiline = False
        Me.txt_NabIznosBezDDV10.Name = "txt_NabIznosBezDDV10"
        Me.txt_NabIznosBezDDV10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9838864207267761R), Telerik.Reporting.Drawing.Unit.Inch(0.16901683807373047R))
        Me.txt_NabIznosBezDDV10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_NabIznosBezDDV10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_NabIznosBezDDV10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_NabIznosBezDDV10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_NabIznosBezDDV10.TextWrap = False
        Me.txt_NabIznosBezDDV10.Value = "0"
        '
        'TextBox107
        '
        Me.TextBox107.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.4981399476528168R), Telerik.Reporting.Drawing.Unit.Inch(0.42269325256347656R))
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4638725221157074R), Telerik.Reporting.Drawing.Unit.Inch(0.16901683807373047R))
        Me.TextBox107.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.Value = "10 %"
        '
        'txt_prodIznosSoDDV10
        '
        Me.txt_prodIznosSoDDV10.Format = "{0:N2}"
        Me.txt_prodIznosSoDDV10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.890501022338867R), Telerik.Reporting.Drawing.Unit.Inch(0.43310990929603577R))
        Me.txt_prodIznosSoDDV10.Multiline = False
        Me.txt_prodIznosSoDDV10.Name = "txt_prodIznosSoDDV10"
        Me.txt_prodIznosSoDDV10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.1670777052640915R))
        Me.txt_prodIznosSoDDV10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_prodIznosSoDDV10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_prodIznosSoDDV10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_prodIznosSoDDV10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_prodIznosSoDDV10.TextWrap = False
        Me.txt_prodIznosSoDDV10.Value = "0"
        '
        'txt_prodddv10
        '
        Me.txt_prodddv10.Format = "{0:N2}"
        Me.txt_prodddv10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.84375R), Telerik.Reporting.Drawing.Unit.Inch(0.43310990929603577R))
        Me.txt_prodddv10.Multiline = False
        Me.txt_prodddv10.Name = "txt_prodddv10"
        Me.txt_prodddv10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0466723442077637R), Telerik.Reporting.Drawing.Unit.Inch(0.1573619842529297R))
        Me.txt_prodddv10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_prodddv10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_prodddv10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_prodddv10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_prodddv10.TextWrap = False
        Me.txt_prodddv10.Value = "0"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(215R), Telerik.Reporting.Drawing.Unit.Mm(13.103140830993652R))
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43R), Telerik.Reporting.Drawing.Unit.Mm(9.816654205322266R))
        Me.TextBox97.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "Подготвил,"
        '
        'Devizni_Fakturi_Kal_Report_Stavki
        '
        Me.DataSource = Me.RPTSql
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Devizni_Fakturi_Kal_Report_Stavki"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(15R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(265.88336181640625R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
