Partial Public Class Mat_EX_Print_Faktura_Presmetka
    Inherits Telerik.Reporting.Report


    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_EX_Print_Faktura_Presmetka))
        Dim instanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox34.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox34.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "Со ДДВ"
        '
        'TextBox37
        '
        Me.TextBox37.CanShrink = True
        Me.TextBox37.Format = "{0:N0}"
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.5159454345703R), Telerik.Reporting.Drawing.Unit.Mm(0.000001665479203438735R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.23504066467285R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox37.Style.Font.Bold = True
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox37.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox37.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox37.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = " Без ДДВ"
        '
        'TextBox32
        '
        Me.TextBox32.CanShrink = True
        Me.TextBox32.Format = "{0:N0}"
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(40.01430130004883R), Telerik.Reporting.Drawing.Unit.Mm(0.000001665479203438735R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.23504066467285R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox32.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox32.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = " Без ДДВ"
        '
        'TextBox35
        '
        Me.TextBox35.CanShrink = True
        Me.TextBox35.Format = "{0:N0}"
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(163.05970764160156R), Telerik.Reporting.Drawing.Unit.Mm(0.000001665479203438735R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.23504066467285R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox35.Style.Font.Bold = True
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox35.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "Со ДДВ"
        '
        'TextBox10
        '
        Me.TextBox10.CanShrink = True
        Me.TextBox10.Format = "{0:N2}"
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(90.66010284423828R), Telerik.Reporting.Drawing.Unit.Mm(4.557439804077148R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(39.58928298950195R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox10.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Продажен Износ Без ДДВ 5% :"
        '
        'TextBox21
        '
        Me.TextBox21.CanShrink = True
        Me.TextBox21.Format = "{0:N0}"
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.25135803222656R), Telerik.Reporting.Drawing.Unit.Mm(4.886688709259033R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.23503875732422R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox21.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox21.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox21.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "=SUM(" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.Mat_Stavki_Out_Usluga = 0, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.Mat_Stavki_Out_" & _
            "DDVStapka = 5,Fields.Mat_Stavki_Out_IznosBezDDV,0),0))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox8
        '
        Me.TextBox8.CanShrink = True
        Me.TextBox8.Format = "{0:N0}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(146.4884033203125R), Telerik.Reporting.Drawing.Unit.Mm(4.886697292327881R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.23504066467285R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox8.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "=SUM(" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.Mat_Stavki_Out_Usluga = 0, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.Mat_Stavki_Out_" & _
            "DDVStapka = 5,Fields.Mat_Stavki_Out_PresDDV,0),0))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox14
        '
        Me.TextBox14.CanShrink = True
        Me.TextBox14.Format = "{0:N0}"
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(163.05970764160156R), Telerik.Reporting.Drawing.Unit.Mm(4.886706352233887R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.23504066467285R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox14.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox14.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "=SUM(" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.Mat_Stavki_Out_Usluga = 0, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.Mat_Stavki_Out_" & _
            "DDVStapka = 5,Fields.Mat_Stavki_Out_IznosSoDDV,0),0))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'n_iznos5ddv
        '
        Me.n_iznos5ddv.CanShrink = True
        Me.n_iznos5ddv.Format = "{0:N0}"
        Me.n_iznos5ddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(72.76298522949219R), Telerik.Reporting.Drawing.Unit.Mm(4.886715412139893R))
        Me.n_iznos5ddv.Name = "n_iznos5ddv"
        Me.n_iznos5ddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.711108207702637R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.n_iznos5ddv.Style.Font.Bold = True
        Me.n_iznos5ddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.n_iznos5ddv.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.n_iznos5ddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.n_iznos5ddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.n_iznos5ddv.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.n_iznos5ddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.n_iznos5ddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.n_iznos5ddv.Value = "=SUM(" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(fields.Mat_Stavki_Out_Usluga = 0," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "II" & _
            "F(Fields.Mat_Stavki_Out_DDVStapka = 5,Fields.Mat_Stavki_Out_Nab_Cena_BezDDV * Fie" & _
            "lds.Mat_Stavki_Out_Kolicina,0),0)) * 1.05"
        '
        'n_Izn5
        '
        Me.n_Izn5.CanShrink = True
        Me.n_Izn5.Format = "{0:N0}"
        Me.n_Izn5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(40.28889465332031R), Telerik.Reporting.Drawing.Unit.Mm(4.90618371963501R))
        Me.n_Izn5.Name = "n_Izn5"
        Me.n_Izn5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.634645462036133R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.n_Izn5.Style.Font.Bold = True
        Me.n_Izn5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.n_Izn5.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.n_Izn5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.n_Izn5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.n_Izn5.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.n_Izn5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.n_Izn5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.n_Izn5.Value = "=SUM(" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(fields.Mat_Stavki_Out_Usluga = 0," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.Mat_Stavki_Out_DDVStapka = 5,Fields.Mat_Stavki_Out_Nab_Cena_BezDDV * Fields.Mat_Stavki_Out_Kolicina,0),0))"
        '
        'TextBox30
        '
        Me.TextBox30.CanShrink = True
        Me.TextBox30.Format = "{0:N0}"
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(56.251338958740234R), Telerik.Reporting.Drawing.Unit.Mm(4.886715412139893R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.909245491027832R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox30.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox30.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = resources.GetString("TextBox30.Value")
        '
        'TextBox6
        '
        Me.TextBox6.CanShrink = True
        Me.TextBox6.Format = "{0:N2}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.5239326357841492R), Telerik.Reporting.Drawing.Unit.Mm(4.90618371963501R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(39.762962341308594R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox6.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox6.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Набавен Износ Без ДДВ 5% :"
        '
        'TextBox51
        '
        Me.TextBox51.CanShrink = True
        Me.TextBox51.Format = "{0:N0}"
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(39.688499450683594R), Telerik.Reporting.Drawing.Unit.Mm(33.13248062133789R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.23504066467285R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox51.Style.Font.Bold = True
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox51.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox51.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox51.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox51.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "=SUM(" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Fields.Mat_Stavki_Out_Kolicina * Fields.Mat_Stavki_Out_C" & _
            "enaBezDDV) - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Fields.Mat_Stavki_Out_Kolicina * Fields.Mat_Stavki_" & _
            "Out_ProCenaBezDDV)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " )"
        '
        'TextBox52
        '
        Me.TextBox52.CanShrink = True
        Me.TextBox52.Format = "{0:N2}"
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010003336938098073R), Telerik.Reporting.Drawing.Unit.Mm(33.13248062133789R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(39.76295471191406R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox52.Style.Font.Bold = True
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox52.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox52.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox52.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "Попуст (Рабат) :"
        '
        'TextBox28
        '
        Me.TextBox28.CanShrink = True
        Me.TextBox28.Format = "{0:N2}"
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(105.99900817871094R), Telerik.Reporting.Drawing.Unit.Mm(0.0020024615805596113R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.996986389160156R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox28.Style.Font.Bold = False
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox28.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox28.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "=SUM(" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(fields.Mat_Stavki_Out_Usluga = 0," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fields.Art_Cmimi_Furnizues " & _
            "* Fields.Mat_Stavki_Out_Kolicina,0))"
        '
        'TextBox29
        '
        Me.TextBox29.CanShrink = True
        Me.TextBox29.Format = "{0:N2}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(164.0019989013672R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(19.997011184692383R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox29.Style.Font.Bold = False
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox29.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox29.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox29.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "=SUM(Fields.Mat_Stavki_Out_IznosSoDDV)"
        '
        'TextBox38
        '
        Me.TextBox38.CanShrink = True
        Me.TextBox38.Format = "{0:N2}"
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.000014305114746R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox38.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox38.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox38.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox38.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "=SUM(Fields.Mat_Stavki_Out_PresDDV)"
        '
        'TextBox39
        '
        Me.TextBox39.CanShrink = True
        Me.TextBox39.Format = "{0:N2}"
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(84.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.996986389160156R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox39.Style.Font.Bold = False
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox39.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox39.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox39.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "Вкупно :"
        '
        'TextBox40
        '
        Me.TextBox40.CanShrink = True
        Me.TextBox40.Format = "{0:N2}"
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.99800109863281R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox40.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox40.Style.Font.Bold = False
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox40.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox40.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = " "
        '
        'SubReport1
        '
        Me.SubReport1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.62529289722442627R))
        Me.SubReport1.Name = "SubReport1"
        instanceReportSource1.ReportDocument = Me.RpT_Normativ_Sasia_Faktura1
        Me.SubReport1.ReportSource = instanceReportSource1
        Me.SubReport1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.399900436401367R), Telerik.Reporting.Drawing.Unit.Cm(0.19999945163726807R))
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        '
        'TextBox53
        '
        Me.TextBox53.CanShrink = True
        Me.TextBox53.Format = "{0:N2}"
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(90.37324523925781R), Telerik.Reporting.Drawing.Unit.Mm(28.38942527770996R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(39.876129150390625R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox53.Style.Font.Bold = False
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox53.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox53.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox53.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox53.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "Услуги Износ Без ДДВ 18% "
        '
        'TextBox54
        '
        Me.TextBox54.CanShrink = True
        Me.TextBox54.Format = "{0:N0}"
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.25135803222656R), Telerik.Reporting.Drawing.Unit.Mm(28.38942527770996R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.23504066467285R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox54.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox54.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox54.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox54.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "=SUM(" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.Mat_Stavki_Out_Usluga = 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.M" & _
            "at_Stavki_Out_DDVStapka = 18,Fields.Mat_Stavki_Out_IznosBezDDV,0),0))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox55
        '
        Me.TextBox55.CanShrink = True
        Me.TextBox55.Format = "{0:N0}"
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(146.65554809570312R), Telerik.Reporting.Drawing.Unit.Mm(28.38942527770996R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.23504066467285R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox55.Style.Font.Bold = True
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox55.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox55.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox55.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox55.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "=SUM(" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.Mat_Stavki_Out_Usluga = 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.M" & _
            "at_Stavki_Out_DDVStapka = 18,Fields.Mat_Stavki_Out_PresDDV,0),0))"
        '
        'TextBox56
        '
        Me.TextBox56.CanShrink = True
        Me.TextBox56.Format = "{0:N0}"
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(162.3843994140625R), Telerik.Reporting.Drawing.Unit.Mm(28.38942527770996R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.23504066467285R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox56.Style.Font.Bold = True
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox56.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox56.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox56.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox56.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = "=SUM(" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.Mat_Stavki_Out_Usluga = 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IIF(Fields.M" & _
            "at_Stavki_Out_DDVStapka = 18,Fields.Mat_Stavki_Out_IznosSoDDV,0),0))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Mat_EX_Print_Faktura_Presmetka
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Mat_EX_Print_Faktura"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.499998092651367R)
        CType(Me.RpT_Normativ_Sasia_Faktura1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
