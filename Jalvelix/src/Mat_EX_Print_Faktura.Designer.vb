Partial Class Mat_EX_Print_Faktura
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart2()
        '
        'txt_ddvOsn0
        '
        Me.txt_ddvOsn0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_ddvOsn0.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_ddvOsn0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_ddvOsn0.Style.Font.Bold = False
        Me.txt_ddvOsn0.Style.Font.Name = "Tahoma"
        Me.txt_ddvOsn0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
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
        Me.txt_VkupnoDDV0levo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_VkupnoDDV0levo.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_VkupnoDDV0levo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VkupnoDDV0levo.Style.Font.Bold = False
        Me.txt_VkupnoDDV0levo.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoDDV0levo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_VkupnoDDV0levo.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV0levo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV0levo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV0levo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV0levo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_VkupnoDDV0levo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoDDV0levo.TextWrap = False
        Me.txt_VkupnoDDV0levo.Value = " "
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.004334629978984594R), Telerik.Reporting.Drawing.Unit.Mm(5.0060248374938965R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.99399185180664R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.TextBox8.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.TextWrap = False
        Me.TextBox8.Value = "0 %"
        '
        'txt_Osn8
        '
        Me.txt_Osn8.CanGrow = False
        Me.txt_Osn8.Format = "{0:N2}"
        Me.txt_Osn8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(17.999998092651367R), Telerik.Reporting.Drawing.Unit.Mm(11.762161254882812R))
        Me.txt_Osn8.Name = "txt_Osn8"
        Me.txt_Osn8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_Osn8.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_Osn8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_Osn8.Style.Font.Bold = False
        Me.txt_Osn8.Style.Font.Name = "Tahoma"
        Me.txt_Osn8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_Osn8.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn8.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_Osn8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Osn8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Osn8.TextWrap = False
        Me.txt_Osn8.Value = " "
        '
        'txt_ddvOsn8
        '
        Me.txt_ddvOsn8.CanGrow = False
        Me.txt_ddvOsn8.Format = "{0:N2}"
        Me.txt_ddvOsn8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(41.8125R), Telerik.Reporting.Drawing.Unit.Mm(11.762161254882812R))
        Me.txt_ddvOsn8.Name = "txt_ddvOsn8"
        Me.txt_ddvOsn8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_ddvOsn8.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_ddvOsn8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_ddvOsn8.Style.Font.Bold = False
        Me.txt_ddvOsn8.Style.Font.Name = "Tahoma"
        Me.txt_ddvOsn8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_ddvOsn8.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn8.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_ddvOsn8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_ddvOsn8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ddvOsn8.TextWrap = False
        Me.txt_ddvOsn8.Value = " "
        '
        'txt_VkupnoDDV8levo
        '
        Me.txt_VkupnoDDV8levo.CanGrow = False
        Me.txt_VkupnoDDV8levo.Format = "{0:N2}"
        Me.txt_VkupnoDDV8levo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.88957977294922R), Telerik.Reporting.Drawing.Unit.Mm(11.762161254882812R))
        Me.txt_VkupnoDDV8levo.Name = "txt_VkupnoDDV8levo"
        Me.txt_VkupnoDDV8levo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.995994567871094R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.txt_VkupnoDDV8levo.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.txt_VkupnoDDV8levo.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_VkupnoDDV8levo.Style.Font.Bold = False
        Me.txt_VkupnoDDV8levo.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoDDV8levo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_VkupnoDDV8levo.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV8levo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV8levo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV8levo.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.txt_VkupnoDDV8levo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_VkupnoDDV8levo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoDDV8levo.TextWrap = False
        Me.txt_VkupnoDDV8levo.Value = " "
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.00833282433450222R), Telerik.Reporting.Drawing.Unit.Mm(11.762161254882812R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.99399185180664R), Telerik.Reporting.Drawing.Unit.Mm(3.2418792247772217R))
        Me.TextBox9.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.TextWrap = False
        Me.TextBox9.Value = "8 %"
        '
        'p_gjithsejt
        '
        Me.p_gjithsejt.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_down_Vkupno, Me.txt_VkupnoPlat, Me.t_J_ZaNaplata, Me.txt_Vkupno, Me.t_J_Down_rabat, Me.txt_rabat_Vkupno, Me.t_J_Down_DDV5, Me.txt_DDV5, Me.t_J_Down_DDV18, Me.txt_DDV18, Me.t_J_Down_Den, Me.txt_DDV10, Me.t_J_Down_DDV10, Me.txt_DDV8, Me.t_J_Down_DDV8})
        Me.p_gjithsejt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(5.403989007390919E-07R))
        Me.p_gjithsejt.Name = "p_gjithsejt"
        Me.p_gjithsejt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.408109188079834R), Telerik.Reporting.Drawing.Unit.Cm(3.0407729148864746R))
        '
        't_J_down_Vkupno
        '
        Me.t_J_down_Vkupno.CanGrow = False
        Me.t_J_down_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.t_J_down_Vkupno.Name = "t_J_down_Vkupno"
        Me.t_J_down_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383R), Telerik.Reporting.Drawing.Unit.Mm(4.838718891143799R))
        Me.t_J_down_Vkupno.Style.Font.Bold = True
        Me.t_J_down_Vkupno.Style.Font.Name = "Tahoma"
        Me.t_J_down_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_down_Vkupno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_down_Vkupno.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_down_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_down_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_down_Vkupno.TextWrap = False
        Me.t_J_down_Vkupno.Value = "Вкупно :"
        '
        'txt_VkupnoPlat
        '
        Me.txt_VkupnoPlat.CanGrow = False
        Me.txt_VkupnoPlat.Format = "{0:N2}"
        Me.txt_VkupnoPlat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.186500549316406R), Telerik.Reporting.Drawing.Unit.Mm(26.234411239624023R))
        Me.txt_VkupnoPlat.Name = "txt_VkupnoPlat"
        Me.txt_VkupnoPlat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.018500804901123R))
        Me.txt_VkupnoPlat.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_VkupnoPlat.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_VkupnoPlat.Style.Font.Bold = True
        Me.txt_VkupnoPlat.Style.Font.Name = "Tahoma"
        Me.txt_VkupnoPlat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_VkupnoPlat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_VkupnoPlat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_VkupnoPlat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_VkupnoPlat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkupnoPlat.TextWrap = False
        Me.txt_VkupnoPlat.Value = " "
        '
        't_J_ZaNaplata
        '
        Me.t_J_ZaNaplata.CanGrow = False
        Me.t_J_ZaNaplata.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(26.23439598083496R))
        Me.t_J_ZaNaplata.Name = "t_J_ZaNaplata"
        Me.t_J_ZaNaplata.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383R), Telerik.Reporting.Drawing.Unit.Mm(4.018500804901123R))
        Me.t_J_ZaNaplata.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_ZaNaplata.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_ZaNaplata.Style.Font.Bold = True
        Me.t_J_ZaNaplata.Style.Font.Name = "Tahoma"
        Me.t_J_ZaNaplata.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_ZaNaplata.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_ZaNaplata.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_ZaNaplata.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_ZaNaplata.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_ZaNaplata.TextWrap = False
        Me.t_J_ZaNaplata.Value = "За наплата :"
        '
        'txt_Vkupno
        '
        Me.txt_Vkupno.CanGrow = False
        Me.txt_Vkupno.Format = "{0:N2}"
        Me.txt_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.186500549316406R), Telerik.Reporting.Drawing.Unit.Mm(0.0020105361472815275R))
        Me.txt_Vkupno.Name = "txt_Vkupno"
        Me.txt_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.837717533111572R))
        Me.txt_Vkupno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_Vkupno.Style.Font.Bold = True
        Me.txt_Vkupno.Style.Font.Name = "Tahoma"
        Me.txt_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Vkupno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_Vkupno.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Vkupno.TextWrap = False
        Me.txt_Vkupno.Value = "= Sum(Fields.Mat_Stavki_Out_IznosBezDDV) + Sum(Fields.Mat_Stavki_Out_RabatDen)"
        '
        't_J_Down_rabat
        '
        Me.t_J_Down_rabat.CanGrow = False
        Me.t_J_Down_rabat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(5.003005027770996R))
        Me.t_J_Down_rabat.Name = "t_J_Down_rabat"
        Me.t_J_Down_rabat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383R), Telerik.Reporting.Drawing.Unit.Mm(4.23786735534668R))
        Me.t_J_Down_rabat.Style.Font.Bold = True
        Me.t_J_Down_rabat.Style.Font.Name = "Tahoma"
        Me.t_J_Down_rabat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Down_rabat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_rabat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_rabat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Down_rabat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_rabat.TextWrap = False
        Me.t_J_Down_rabat.Value = "Рабат :"
        '
        'txt_rabat_Vkupno
        '
        Me.txt_rabat_Vkupno.CanGrow = False
        Me.txt_rabat_Vkupno.Format = "{0:N2}"
        Me.txt_rabat_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.186500549316406R), Telerik.Reporting.Drawing.Unit.Mm(4.994995594024658R))
        Me.txt_rabat_Vkupno.Name = "txt_rabat_Vkupno"
        Me.txt_rabat_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.245876789093018R))
        Me.txt_rabat_Vkupno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_rabat_Vkupno.Style.Font.Bold = True
        Me.txt_rabat_Vkupno.Style.Font.Name = "Tahoma"
        Me.txt_rabat_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_rabat_Vkupno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_rabat_Vkupno.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_rabat_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_rabat_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rabat_Vkupno.TextWrap = False
        Me.txt_rabat_Vkupno.Value = "= Sum(Fields.Mat_Stavki_Out_RabatDen)"
        '
        't_J_Down_DDV5
        '
        Me.t_J_Down_DDV5.CanGrow = False
        Me.t_J_Down_DDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(9.242862701416016R))
        Me.t_J_Down_DDV5.Name = "t_J_Down_DDV5"
        Me.t_J_Down_DDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383R), Telerik.Reporting.Drawing.Unit.Mm(4.245876789093018R))
        Me.t_J_Down_DDV5.Style.Font.Bold = True
        Me.t_J_Down_DDV5.Style.Font.Name = "Tahoma"
        Me.t_J_Down_DDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Down_DDV5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Down_DDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_DDV5.TextWrap = False
        Me.t_J_Down_DDV5.Value = "ДДВ 5 % :"
        '
        'txt_DDV5
        '
        Me.txt_DDV5.CanGrow = False
        Me.txt_DDV5.Format = "{0:N2}"
        Me.txt_DDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.186500549316406R), Telerik.Reporting.Drawing.Unit.Mm(9.242878913879395R))
        Me.txt_DDV5.Name = "txt_DDV5"
        Me.txt_DDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.245876789093018R))
        Me.txt_DDV5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_DDV5.Style.Font.Bold = True
        Me.txt_DDV5.Style.Font.Name = "Tahoma"
        Me.txt_DDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_DDV5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_DDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DDV5.TextWrap = False
        Me.txt_DDV5.Value = " "
        '
        't_J_Down_DDV18
        '
        Me.t_J_Down_DDV18.CanGrow = False
        Me.t_J_Down_DDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(21.986528396606445R))
        Me.t_J_Down_DDV18.Name = "t_J_Down_DDV18"
        Me.t_J_Down_DDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.37512969970703R), Telerik.Reporting.Drawing.Unit.Mm(4.245876789093018R))
        Me.t_J_Down_DDV18.Style.Font.Bold = True
        Me.t_J_Down_DDV18.Style.Font.Name = "Tahoma"
        Me.t_J_Down_DDV18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Down_DDV18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Down_DDV18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_DDV18.TextWrap = False
        Me.t_J_Down_DDV18.Value = "ДДВ 18 % :"
        '
        'txt_DDV18
        '
        Me.txt_DDV18.CanGrow = False
        Me.txt_DDV18.Format = "{0:N2}"
        Me.txt_DDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.18650436401367R), Telerik.Reporting.Drawing.Unit.Mm(22.248931884765625R))
        Me.txt_DDV18.Name = "txt_DDV18"
        Me.txt_DDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(3.983473777770996R))
        Me.txt_DDV18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_DDV18.Style.Font.Bold = True
        Me.txt_DDV18.Style.Font.Name = "Tahoma"
        Me.txt_DDV18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_DDV18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_DDV18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DDV18.TextWrap = False
        Me.txt_DDV18.Value = " "
        '
        't_J_Down_Den
        '
        Me.t_J_Down_Den.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(61.184505462646484R), Telerik.Reporting.Drawing.Unit.Mm(26.23439598083496R))
        Me.t_J_Down_Den.Name = "t_J_Down_Den"
        Me.t_J_Down_Den.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.896585464477539R), Telerik.Reporting.Drawing.Unit.Mm(3.854234218597412R))
        Me.t_J_Down_Den.Style.Font.Bold = True
        Me.t_J_Down_Den.Style.Font.Name = "Tahoma"
        Me.t_J_Down_Den.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Down_Den.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_Den.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_Den.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_J_Down_Den.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_Den.Value = "ден."
        '
        'txt_DDV10
        '
        Me.txt_DDV10.CanGrow = False
        Me.txt_DDV10.Format = "{0:N2}"
        Me.txt_DDV10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.37714385986328R), Telerik.Reporting.Drawing.Unit.Mm(17.738645553588867R))
        Me.txt_DDV10.Name = "txt_DDV10"
        Me.txt_DDV10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.245876789093018R))
        Me.txt_DDV10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_DDV10.Style.Font.Bold = True
        Me.txt_DDV10.Style.Font.Name = "Tahoma"
        Me.txt_DDV10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_DDV10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_DDV10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DDV10.TextWrap = False
        Me.txt_DDV10.Value = " "
        '
        't_J_Down_DDV10
        '
        Me.t_J_Down_DDV10.CanGrow = False
        Me.t_J_Down_DDV10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(17.738645553588867R))
        Me.t_J_Down_DDV10.Name = "t_J_Down_DDV10"
        Me.t_J_Down_DDV10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.328330993652344R), Telerik.Reporting.Drawing.Unit.Mm(4.245876789093018R))
        Me.t_J_Down_DDV10.Style.Font.Bold = True
        Me.t_J_Down_DDV10.Style.Font.Name = "Tahoma"
        Me.t_J_Down_DDV10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Down_DDV10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Down_DDV10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_DDV10.TextWrap = False
        Me.t_J_Down_DDV10.Value = "ДДВ 10 % :"
        '
        'txt_DDV8
        '
        Me.txt_DDV8.CanGrow = False
        Me.txt_DDV8.Format = "{0:N2}"
        Me.txt_DDV8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(37.18650436401367R), Telerik.Reporting.Drawing.Unit.Mm(13.490761756896973R))
        Me.txt_DDV8.Name = "txt_DDV8"
        Me.txt_DDV8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.245876789093018R))
        Me.txt_DDV8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_DDV8.Style.Font.Bold = True
        Me.txt_DDV8.Style.Font.Name = "Tahoma"
        Me.txt_DDV8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_DDV8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txt_DDV8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_DDV8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DDV8.TextWrap = False
        Me.txt_DDV8.Value = " "
        '
        't_J_Down_DDV8
        '
        Me.t_J_Down_DDV8.CanGrow = False
        Me.t_J_Down_DDV8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.04883422702550888R), Telerik.Reporting.Drawing.Unit.Mm(13.490761756896973R))
        Me.t_J_Down_DDV8.Name = "t_J_Down_DDV8"
        Me.t_J_Down_DDV8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.18349075317383R), Telerik.Reporting.Drawing.Unit.Mm(4.245876789093018R))
        Me.t_J_Down_DDV8.Style.Font.Bold = True
        Me.t_J_Down_DDV8.Style.Font.Name = "Tahoma"
        Me.t_J_Down_DDV8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Down_DDV8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_Down_DDV8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Down_DDV8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Down_DDV8.TextWrap = False
        Me.t_J_Down_DDV8.Value = "ДДВ 8 % :"
        '
        't_J_IznosSoDDV
        '
        Me.t_J_IznosSoDDV.CanShrink = True
        Me.t_J_IznosSoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(164.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(0.003025224432349205R))
        Me.t_J_IznosSoDDV.Name = "t_J_IznosSoDDV"
        Me.t_J_IznosSoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20.000017166137695R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_IznosSoDDV.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_IznosSoDDV.Style.Font.Bold = True
        Me.t_J_IznosSoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_IznosSoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_IznosSoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_IznosSoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_IznosSoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_IznosSoDDV.Value = "Износ со ДДВ"
        '
        't_J_CenasoDDV
        '
        Me.t_J_CenasoDDV.CanShrink = True
        Me.t_J_CenasoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(148.99798583984375R), Telerik.Reporting.Drawing.Unit.Mm(0.0040372209623456R))
        Me.t_J_CenasoDDV.Name = "t_J_CenasoDDV"
        Me.t_J_CenasoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.000014305114746R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_CenasoDDV.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_CenasoDDV.Style.Font.Bold = True
        Me.t_J_CenasoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_CenasoDDV.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_CenasoDDV.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_CenasoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_CenasoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_CenasoDDV.Value = "Цена со ДДВ"
        '
        'T_j_ddvvREDNOST
        '
        Me.T_j_ddvvREDNOST.CanShrink = True
        Me.T_j_ddvvREDNOST.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(133.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(0.003025224432349205R))
        Me.T_j_ddvvREDNOST.Name = "T_j_ddvvREDNOST"
        Me.T_j_ddvvREDNOST.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14.996993064880371R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.T_j_ddvvREDNOST.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.T_j_ddvvREDNOST.Style.Font.Bold = True
        Me.T_j_ddvvREDNOST.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.T_j_ddvvREDNOST.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_j_ddvvREDNOST.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_j_ddvvREDNOST.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_j_ddvvREDNOST.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_j_ddvvREDNOST.Value = "Вред. на ДДВ"
        '
        'T_j_ddv
        '
        Me.T_j_ddv.CanShrink = True
        Me.T_j_ddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(127.9959945678711R), Telerik.Reporting.Drawing.Unit.Mm(0.003025224432349205R))
        Me.T_j_ddv.Name = "T_j_ddv"
        Me.T_j_ddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.0009894371032715R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.T_j_ddv.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.T_j_ddv.Style.Font.Bold = True
        Me.T_j_ddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.T_j_ddv.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_j_ddv.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.T_j_ddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T_j_ddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T_j_ddv.Value = "ДДВ %"
        '
        't_J_rabat
        '
        Me.t_J_rabat.CanShrink = True
        Me.t_J_rabat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(116.99700927734375R), Telerik.Reporting.Drawing.Unit.Mm(0.003025224432349205R))
        Me.t_J_rabat.Name = "t_J_rabat"
        Me.t_J_rabat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10.996994972229004R), Telerik.Reporting.Drawing.Unit.Mm(8.000007629394531R))
        Me.t_J_rabat.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_rabat.Style.Font.Bold = True
        Me.t_J_rabat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_rabat.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_rabat.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_J_rabat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_rabat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_rabat.Value = "Рабат %"
        '
        't_J_cenabezddv
        '
        Me.t_J_cenabezddv.CanShrink = True
        Me.t_J_cenabezddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.99498748779297R), Telerik.Reporting.Drawing.Unit.Mm(0.003025224432349205R))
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
        Me.t_J_edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75.9949951171875R), Telerik.Reporting.Drawing.Unit.Mm(0.003025224432349205R))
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
        Me.t_J_imenuvanje.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.998004913330078R), Telerik.Reporting.Drawing.Unit.Mm(0.0020132276695221663R))
        Me.t_J_imenuvanje.Name = "t_J_imenuvanje"
    End Sub
End Class
