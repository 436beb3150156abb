Partial Public Class Mat_EX_Print_Faktura_PP30_Blanko
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'txt_ddvOsn18
        '
        Me.txt_ddvOsn18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ddvOsn18.TextWrap = False
        Me.txt_ddvOsn18.Value = " "
        '
        't_J_Vkup_Vkupno
        '
        Me.t_J_Vkup_Vkupno.CanGrow = False
        Me.t_J_Vkup_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.99199676513672R), Telerik.Reporting.Drawing.Unit.Mm(0.0040210722945630550R))
        Me.t_J_Vkup_Vkupno.Name = "t_J_Vkup_Vkupno"
        Me.t_J_Vkup_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_Vkup_Vkupno.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.t_J_Vkup_Vkupno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_Vkup_Vkupno.Style.Font.Bold = False
        Me.t_J_Vkup_Vkupno.Style.Font.Name = "Tahoma"
        Me.t_J_Vkup_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Vkup_Vkupno.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_Vkup_Vkupno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_Vkup_Vkupno.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_Vkup_Vkupno.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_Vkup_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Vkup_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Vkup_Vkupno.TextWrap = False
        Me.t_J_Vkup_Vkupno.Value = "Вкупно"
        '
        'txt_VkupnoDDV5levo
        '
        Me.txt_VkupnoDDV5levo.CanGrow = False
        Me.txt_VkupnoDDV5levo.Format = "{0:N2}"
        Me.txt_VkupnoDDV5levo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.99099731445312R), Telerik.Reporting.Drawing.Unit.Mm(10.004029273986816R))
        Me.txt_VkupnoDDV5levo.Name = "txt_VkupnoDDV5levo"
        Me.txt_VkupnoDDV5levo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_VkupnoDDV5levo.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_VkupnoDDV5levo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VkupnoDDV5levo.Style.Font.Bold = False
        Me.txt_VkupnoDDV5levo.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoDDV5levo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_VkupnoDDV5levo.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV5levo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV5levo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV5levo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV5levo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_VkupnoDDV5levo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoDDV5levo.TextWrap = False
        Me.txt_VkupnoDDV5levo.Value = " "
        '
        'txt_ddvOsn5
        '
        Me.txt_ddvOsn5.CanGrow = False
        Me.txt_ddvOsn5.Format = "{0:N2}"
        Me.txt_ddvOsn5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(41.99298858642578R), Telerik.Reporting.Drawing.Unit.Mm(10.004018783569336R))
        Me.txt_ddvOsn5.Name = "txt_ddvOsn5"
        Me.txt_ddvOsn5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_ddvOsn5.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_ddvOsn5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_ddvOsn5.Style.Font.Bold = False
        Me.txt_ddvOsn5.Style.Font.Name = "Tahoma"
        Me.txt_ddvOsn5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_ddvOsn5.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn5.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_ddvOsn5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ddvOsn5.TextWrap = False
        Me.txt_ddvOsn5.Value = " "
        '
        'txt_Osn5
        '
        Me.txt_Osn5.CanGrow = False
        Me.txt_Osn5.Format = "{0:N2}"
        Me.txt_Osn5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(17.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(10.004018783569336R))
        Me.txt_Osn5.Name = "txt_Osn5"
        Me.txt_Osn5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_Osn5.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_Osn5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Osn5.Style.Font.Bold = False
        Me.txt_Osn5.Style.Font.Name = "Tahoma"
        Me.txt_Osn5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Osn5.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn5.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Osn5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Osn5.TextWrap = False
        Me.txt_Osn5.Value = " "
        '
        'txt_Osn18
        '
        Me.txt_Osn18.CanGrow = False
        Me.txt_Osn18.Format = "{0:N2}"
        Me.txt_Osn18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(17.996000289916992R), Telerik.Reporting.Drawing.Unit.Mm(20.008026123046875R))
        Me.txt_Osn18.Name = "txt_Osn18"
        Me.txt_Osn18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_Osn18.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_Osn18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Osn18.Style.Font.Bold = False
        Me.txt_Osn18.Style.Font.Name = "Tahoma"
        Me.txt_Osn18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Osn18.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn18.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Osn18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Osn18.TextWrap = False
        Me.txt_Osn18.Value = " "
        '
        'txt_VkupnoDDV18levo
        '
        Me.txt_VkupnoDDV18levo.CanGrow = False
        Me.txt_VkupnoDDV18levo.Format = "{0:N2}"
        Me.txt_VkupnoDDV18levo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.99099731445312R), Telerik.Reporting.Drawing.Unit.Mm(20.008037567138672R))
        Me.txt_VkupnoDDV18levo.Name = "txt_VkupnoDDV18levo"
        Me.txt_VkupnoDDV18levo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_VkupnoDDV18levo.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_VkupnoDDV18levo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VkupnoDDV18levo.Style.Font.Bold = False
        Me.txt_VkupnoDDV18levo.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoDDV18levo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_VkupnoDDV18levo.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV18levo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV18levo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV18levo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV18levo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_VkupnoDDV18levo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoDDV18levo.TextWrap = False
        Me.txt_VkupnoDDV18levo.Value = " "
        '
        'txt_VkupOsn
        '
        Me.txt_VkupOsn.CanGrow = False
        Me.txt_VkupOsn.Format = "{0:N2}"
        Me.txt_VkupOsn.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(17.996000289916992R), Telerik.Reporting.Drawing.Unit.Mm(25.010046005249023R))
        Me.txt_VkupOsn.Name = "txt_VkupOsn"
        Me.txt_VkupOsn.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_VkupOsn.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_VkupOsn.Style.Font.Bold = False
        Me.txt_VkupOsn.Style.Font.Name = "Tahoma"
        Me.txt_VkupOsn.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_VkupOsn.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupOsn.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupOsn.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupOsn.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupOsn.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_VkupOsn.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupOsn.TextWrap = False
        Me.txt_VkupOsn.Value = " "
        '
        'txt_vkupOsnDDV
        '
        Me.txt_vkupOsnDDV.CanGrow = False
        Me.txt_vkupOsnDDV.Format = "{0:N2}"
        Me.txt_vkupOsnDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(41.99298858642578R), Telerik.Reporting.Drawing.Unit.Mm(25.010046005249023R))
        Me.txt_vkupOsnDDV.Name = "txt_vkupOsnDDV"
        Me.txt_vkupOsnDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_vkupOsnDDV.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_vkupOsnDDV.Style.Font.Bold = False
        Me.txt_vkupOsnDDV.Style.Font.Name = "Tahoma"
        Me.txt_vkupOsnDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_vkupOsnDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_vkupOsnDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_vkupOsnDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_vkupOsnDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_vkupOsnDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_vkupOsnDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_vkupOsnDDV.TextWrap = False
        Me.txt_vkupOsnDDV.Value = " "
        '
        'txt_VkupnoVkupnoLevo
        '
        Me.txt_VkupnoVkupnoLevo.CanGrow = False
        Me.txt_VkupnoVkupnoLevo.Format = "{0:N2}"
        Me.txt_VkupnoVkupnoLevo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.99099731445312R), Telerik.Reporting.Drawing.Unit.Mm(25.010046005249023R))
        Me.txt_VkupnoVkupnoLevo.Name = "txt_VkupnoVkupnoLevo"
        Me.txt_VkupnoVkupnoLevo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_VkupnoVkupnoLevo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_VkupnoVkupnoLevo.Style.Font.Bold = False
        Me.txt_VkupnoVkupnoLevo.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoVkupnoLevo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_VkupnoVkupnoLevo.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoVkupnoLevo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoVkupnoLevo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoVkupnoLevo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoVkupnoLevo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_VkupnoVkupnoLevo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoVkupnoLevo.TextWrap = False
        Me.txt_VkupnoVkupnoLevo.Value = " "
        '
        't_J_VkupDDV
        '
        Me.t_J_VkupDDV.CanGrow = False
        Me.t_J_VkupDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(41.99399185180664R), Telerik.Reporting.Drawing.Unit.Mm(0.0040210722945630550R))
        Me.t_J_VkupDDV.Name = "t_J_VkupDDV"
        Me.t_J_VkupDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_VkupDDV.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.t_J_VkupDDV.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_J_VkupDDV.Style.Font.Bold = False
        Me.t_J_VkupDDV.Style.Font.Name = "Tahoma"
        Me.t_J_VkupDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_VkupDDV.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_VkupDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_VkupDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_VkupDDV.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.t_J_VkupDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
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
        Me.txt_Osn10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_Osn10.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_Osn10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Osn10.Style.Font.Bold = False
        Me.txt_Osn10.Style.Font.Name = "Tahoma"
        Me.txt_Osn10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Osn10.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn10.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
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
        Me.txt_ddvOsn10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_ddvOsn10.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_ddvOsn10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_ddvOsn10.Style.Font.Bold = False
        Me.txt_ddvOsn10.Style.Font.Name = "Tahoma"
        Me.txt_ddvOsn10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_ddvOsn10.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn10.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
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
        Me.txt_VkupnoDDV10levo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_VkupnoDDV10levo.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_VkupnoDDV10levo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VkupnoDDV10levo.Style.Font.Bold = False
        Me.txt_VkupnoDDV10levo.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoDDV10levo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_VkupnoDDV10levo.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV10levo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV10levo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV10levo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV10levo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_VkupnoDDV10levo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoDDV10levo.TextWrap = False
        Me.txt_VkupnoDDV10levo.Value = " "
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = False
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(15.006017684936523R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.99399185180664R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox4.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.TextWrap = False
        Me.TextBox4.Value = "10 %"
        '
        'txt_Osn0
        '
        Me.txt_Osn0.CanGrow = False
        Me.txt_Osn0.Format = "{0:N2}"
        Me.txt_Osn0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(17.996000289916992R), Telerik.Reporting.Drawing.Unit.Mm(5.0060248374938965R))
        Me.txt_Osn0.Name = "txt_Osn0"
        Me.txt_Osn0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_Osn0.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_Osn0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_Osn0.Style.Font.Bold = False
        Me.txt_Osn0.Style.Font.Name = "Tahoma"
        Me.txt_Osn0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Osn0.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn0.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn0.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn0.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn0.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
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
        Me.txt_ddvOsn0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_ddvOsn0.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_ddvOsn0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_ddvOsn0.Style.Font.Bold = False
        Me.txt_ddvOsn0.Style.Font.Name = "Tahoma"
        Me.txt_ddvOsn0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_ddvOsn0.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn0.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn0.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn0.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn0.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_ddvOsn0.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ddvOsn0.TextWrap = False
        Me.txt_ddvOsn0.Value = " "
        '
        'txt_VkupnoDDV0levo
        '
        Me.txt_VkupnoDDV0levo.CanGrow = False
        Me.txt_VkupnoDDV0levo.Format = "{0:N2}"
        Me.txt_VkupnoDDV0levo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.88558197021484R), Telerik.Reporting.Drawing.Unit.Mm(5.0060248374938965R))
        Me.txt_VkupnoDDV0levo.Name = "txt_VkupnoDDV0levo"
        Me.txt_VkupnoDDV0levo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_VkupnoDDV0levo.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_VkupnoDDV0levo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_VkupnoDDV0levo.Style.Font.Bold = False
        Me.txt_VkupnoDDV0levo.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoDDV0levo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_VkupnoDDV0levo.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV0levo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV0levo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV0levo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV0levo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_VkupnoDDV0levo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoDDV0levo.TextWrap = False
        Me.txt_VkupnoDDV0levo.Value = " "
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0043346299789845943R), Telerik.Reporting.Drawing.Unit.Mm(5.0060248374938965R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.99399185180664R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox7.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.TextWrap = False
        Me.TextBox7.Value = "0 %"
        '
        't_J_Down_DDV10
        '
        Me.t_J_Down_DDV10.CanGrow = False
        Me.t_J_Down_DDV10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(15.007020950317383R))
        Me.t_J_Down_DDV10.Name = "t_J_Down_DDV10"
        Me.t_J_Down_DDV10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.328330993652344R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_Down_DDV10.Style.Font.Bold = True
        Me.t_J_Down_DDV10.Style.Font.Name = "Tahoma"
        Me.t_J_Down_DDV10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Down_DDV10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Down_DDV10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_DDV10.TextWrap = False
        Me.t_J_Down_DDV10.Value = "ДДВ 10 % :"
        '
        'txt_DDV10
        '
        Me.txt_DDV10.CanGrow = False
        Me.txt_DDV10.Format = "{0:N2}"
        Me.txt_DDV10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.18650436401367R), Telerik.Reporting.Drawing.Unit.Mm(15.007020950317383R))
        Me.txt_DDV10.Name = "txt_DDV10"
        Me.txt_DDV10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.txt_DDV10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_DDV10.Style.Font.Bold = True
        Me.txt_DDV10.Style.Font.Name = "Tahoma"
        Me.txt_DDV10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DDV10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_DDV10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DDV10.TextWrap = False
        Me.txt_DDV10.Value = " "
        '
        'Mat_EX_Print_Faktura
        '
        Me.DataSource = RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Mat_EX_Print_Faktura"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.49989891052246R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
