Partial Class Mat_EX_Print_Faktura
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart5()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        't_Valuta_Iznos
        '
        Me.t_Valuta_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(36.99484634399414R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.t_Valuta_Iznos.Name = "t_Valuta_Iznos"
        Me.t_Valuta_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_Valuta_Iznos.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_Valuta_Iznos.Style.Font.Bold = True
        Me.t_Valuta_Iznos.Style.Font.Name = "Tahoma"
        Me.t_Valuta_Iznos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Valuta_Iznos.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_Valuta_Iznos.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_Valuta_Iznos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_Valuta_Iznos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Valuta_Iznos.TextWrap = False
        Me.t_Valuta_Iznos.Value = "=SUM(Fields.Mat_Stavki_Out_Dev_Iznos)"
        '
        't_Valuta
        '
        Me.t_Valuta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(60.99283981323242R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.t_Valuta.Name = "t_Valuta"
        Me.t_Valuta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.896585464477539R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_Valuta.Style.Font.Bold = True
        Me.t_Valuta.Style.Font.Name = "Tahoma"
        Me.t_Valuta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Valuta.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_Valuta.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.t_Valuta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_Valuta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Valuta.Value = "=Fields.Mat_Stavki_Out_Valuta"
        '
        'Panel_report_Footer
        '
        Me.Panel_report_Footer.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_F_Faktura_Opis, Me.picpotpis, Me.t_J_TekstiPosht, Me.t_J_Cen32, Me.pic_Pecat, Me.t_J_Tekst_Potpisnik, Me.t_J_Potpis, Me.t_J_Primil, Me.t_J_Fakturiral})
        Me.Panel_report_Footer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.5254931449890137R))
        Me.Panel_report_Footer.Name = "Panel_report_Footer"
        Me.Panel_report_Footer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.478124618530273R), Telerik.Reporting.Drawing.Unit.Cm(4.599897861480713R))
        '
        't_F_Faktura_Opis
        '
        Me.t_F_Faktura_Opis.CanShrink = True
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.Mat_Stavki_Out_Opis_Faktura IS Null OR Fields.Mat_Stavki_Out_Opis_Faktura =" & _
                " ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        FormattingRule1.Style.Visible = False
        Me.t_F_Faktura_Opis.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.t_F_Faktura_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0019916957244277R), Telerik.Reporting.Drawing.Unit.Mm(0.0009796989616006613R))
        Me.t_F_Faktura_Opis.Name = "t_F_Faktura_Opis"
        Me.t_F_Faktura_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(180.08111572265625R), Telerik.Reporting.Drawing.Unit.Mm(3.741055965423584R))
        Me.t_F_Faktura_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.t_F_Faktura_Opis.Value = "=Fields.Mat_Stavki_Out_Opis_Faktura"
        '
        'picpotpis
        '
        Me.picpotpis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(119.00199127197266R), Telerik.Reporting.Drawing.Unit.Mm(15.500884056091309R))
        Me.picpotpis.MimeType = ""
        Me.picpotpis.Name = "picpotpis"
        Me.picpotpis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.80717468261719R), Telerik.Reporting.Drawing.Unit.Mm(20.082157135009766R))
        Me.picpotpis.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.picpotpis.Value = CType("= Fields.potpis", Object)
        '
        't_J_TekstiPosht
        '
        Me.t_J_TekstiPosht.CanShrink = True
        Me.t_J_TekstiPosht.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0019916957244277R), Telerik.Reporting.Drawing.Unit.Mm(3.744032859802246R))
        Me.t_J_TekstiPosht.Name = "t_J_TekstiPosht"
        Me.t_J_TekstiPosht.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(180.08111572265625R), Telerik.Reporting.Drawing.Unit.Mm(3.2569339275360107R))
        Me.t_J_TekstiPosht.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.t_J_TekstiPosht.Value = " "
        '
        't_J_Cen32
        '
        Me.t_J_Cen32.CanShrink = True
        Me.t_J_Cen32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0019997702911496162R), Telerik.Reporting.Drawing.Unit.Mm(7.002974510192871R))
        Me.t_J_Cen32.Name = "t_J_Cen32"
        Me.t_J_Cen32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(180.08111572265625R), Telerik.Reporting.Drawing.Unit.Mm(3.997995615005493R))
        Me.t_J_Cen32.Style.Font.Bold = True
        Me.t_J_Cen32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Cen32.Value = " "
        '
        'pic_Pecat
        '
        Me.pic_Pecat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.100198745727539R), Telerik.Reporting.Drawing.Unit.Cm(1.1002967357635498R))
        Me.pic_Pecat.Name = "pic_Pecat"
        Me.pic_Pecat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.600001335144043R), Telerik.Reporting.Drawing.Unit.Cm(2.3589251041412354R))
        Me.pic_Pecat.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        't_J_Tekst_Potpisnik
        '
        Me.t_J_Tekst_Potpisnik.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(116.78321838378906R), Telerik.Reporting.Drawing.Unit.Mm(11.00296688079834R))
        Me.t_J_Tekst_Potpisnik.Name = "t_J_Tekst_Potpisnik"
        Me.t_J_Tekst_Potpisnik.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(67.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(20.086278915405273R))
        Me.t_J_Tekst_Potpisnik.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.t_J_Tekst_Potpisnik.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Tekst_Potpisnik.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Tekst_Potpisnik.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Tekst_Potpisnik.Value = " "
        '
        't_J_Potpis
        '
        Me.t_J_Potpis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(118.63530731201172R), Telerik.Reporting.Drawing.Unit.Mm(19.99880027770996R))
        Me.t_J_Potpis.Name = "t_J_Potpis"
        Me.t_J_Potpis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(61.22586441040039R), Telerik.Reporting.Drawing.Unit.Mm(5.085309982299805R))
        Me.t_J_Potpis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Potpis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Potpis.Value = "Потпис"
        '
        't_J_Primil
        '
        Me.t_J_Primil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(21.85088348388672R))
        Me.t_J_Primil.Name = "t_J_Primil"
        Me.t_J_Primil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42.0R), Telerik.Reporting.Drawing.Unit.Mm(8.088286399841309R))
        Me.t_J_Primil.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.t_J_Primil.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Primil.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Primil.Value = "Примил,"
        '
        't_J_Fakturiral
        '
        Me.t_J_Fakturiral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(49.8436393737793R), Telerik.Reporting.Drawing.Unit.Mm(21.85088348388672R))
        Me.t_J_Fakturiral.Name = "t_J_Fakturiral"
        Me.t_J_Fakturiral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(41.156349182128906R), Telerik.Reporting.Drawing.Unit.Mm(8.088286399841309R))
        Me.t_J_Fakturiral.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.t_J_Fakturiral.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Fakturiral.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Fakturiral.Value = "Фактурирал,"
        '
        'Panel1
        '
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2252930849790573R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.2586803734302521R))
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        '
        'PageFooterSection1
        '
        Me.PageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.000000953674316R)
        Me.PageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Footer_Panel})
        Me.PageFooterSection1.Name = "PageFooterSection1"
        '
        'Footer_Panel
        '
        Me.Footer_Panel.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.picpotpis_Footer, Me.t_F_Faktura_Opis_Footer, Me.t_J_Primil_Footer, Me.t_J_Potpis_Footer, Me.t_J_Tekst_Potpisnik_Footer, Me.pic_Pecat_Footer, Me.t_J_Cen32_Footer, Me.t_J_TekstiPosht_Footer, Me.t_J_Fakturiral_Footer})
        Me.Footer_Panel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00019916957535315305R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        Me.Footer_Panel.Name = "Footer_Panel"
        Me.Footer_Panel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.5R), Telerik.Reporting.Drawing.Unit.Cm(3.599703073501587R))
        '
        'picpotpis_Footer
        '
        Me.picpotpis_Footer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(118.42744445800781R), Telerik.Reporting.Drawing.Unit.Mm(15.346823692321777R))
        Me.picpotpis_Footer.MimeType = ""
        Me.picpotpis_Footer.Name = "picpotpis_Footer"
        Me.picpotpis_Footer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.80717468261719R), Telerik.Reporting.Drawing.Unit.Mm(20.082157135009766R))
        Me.picpotpis_Footer.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.picpotpis_Footer.Value = CType("= Fields.potpis", Object)
        '
        't_F_Faktura_Opis_Footer
        '
        Me.t_F_Faktura_Opis_Footer.CanShrink = True
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.Mat_Stavki_Out_Opis_Faktura IS Null OR Fields.Mat_Stavki_Out_Opis_Faktura =" & _
                " ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        FormattingRule2.Style.Visible = False
        Me.t_F_Faktura_Opis_Footer.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.t_F_Faktura_Opis_Footer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0.0009904649341478944R))
        Me.t_F_Faktura_Opis_Footer.Name = "t_F_Faktura_Opis_Footer"
        Me.t_F_Faktura_Opis_Footer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(180.08111572265625R), Telerik.Reporting.Drawing.Unit.Mm(3.741055965423584R))
        Me.t_F_Faktura_Opis_Footer.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.t_F_Faktura_Opis_Footer.Value = "=Fields.Mat_Stavki_Out_Opis_Faktura"
        '
        't_J_Primil_Footer
        '
        Me.t_J_Primil_Footer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(21.696823120117188R))
        Me.t_J_Primil_Footer.Name = "t_J_Primil_Footer"
        Me.t_J_Primil_Footer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(42.0R), Telerik.Reporting.Drawing.Unit.Mm(8.088286399841309R))
        Me.t_J_Primil_Footer.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.t_J_Primil_Footer.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Primil_Footer.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Primil_Footer.Value = "Примил,"
        '
        't_J_Potpis_Footer
        '
        Me.t_J_Potpis_Footer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(118.1628646850586R), Telerik.Reporting.Drawing.Unit.Mm(19.84473991394043R))
        Me.t_J_Potpis_Footer.Name = "t_J_Potpis_Footer"
        Me.t_J_Potpis_Footer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(61.22586441040039R), Telerik.Reporting.Drawing.Unit.Mm(5.085309982299805R))
        Me.t_J_Potpis_Footer.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Potpis_Footer.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Potpis_Footer.Value = "Потпис"
        '
        't_J_Tekst_Potpisnik_Footer
        '
        Me.t_J_Tekst_Potpisnik_Footer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(116.31078338623047R), Telerik.Reporting.Drawing.Unit.Mm(10.848906517028809R))
        Me.t_J_Tekst_Potpisnik_Footer.Name = "t_J_Tekst_Potpisnik_Footer"
        Me.t_J_Tekst_Potpisnik_Footer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(67.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(20.086278915405273R))
        Me.t_J_Tekst_Potpisnik_Footer.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.t_J_Tekst_Potpisnik_Footer.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Tekst_Potpisnik_Footer.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Tekst_Potpisnik_Footer.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Tekst_Potpisnik_Footer.Value = " "
        '
        'pic_Pecat_Footer
        '
        Me.pic_Pecat_Footer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.038161277770996R), Telerik.Reporting.Drawing.Unit.Cm(1.0848907232284546R))
        Me.pic_Pecat_Footer.Name = "pic_Pecat_Footer"
        Me.pic_Pecat_Footer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.600001335144043R), Telerik.Reporting.Drawing.Unit.Cm(2.3589251041412354R))
        Me.pic_Pecat_Footer.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        't_J_Cen32_Footer
        '
        Me.t_J_Cen32_Footer.CanShrink = True
        Me.t_J_Cen32_Footer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(6.880156993865967R))
        Me.t_J_Cen32_Footer.Name = "t_J_Cen32_Footer"
        Me.t_J_Cen32_Footer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(180.08111572265625R), Telerik.Reporting.Drawing.Unit.Mm(3.997995615005493R))
        Me.t_J_Cen32_Footer.Style.Font.Bold = True
        Me.t_J_Cen32_Footer.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Cen32_Footer.Value = " "
        '
        't_J_TekstiPosht_Footer
        '
        Me.t_J_TekstiPosht_Footer.CanShrink = True
        Me.t_J_TekstiPosht_Footer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(3.7051570415496826R))
        Me.t_J_TekstiPosht_Footer.Name = "t_J_TekstiPosht_Footer"
        Me.t_J_TekstiPosht_Footer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(180.08111572265625R), Telerik.Reporting.Drawing.Unit.Mm(3.2569339275360107R))
        Me.t_J_TekstiPosht_Footer.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.t_J_TekstiPosht_Footer.Value = " "
        '
        't_J_Fakturiral_Footer
        '
        Me.t_J_Fakturiral_Footer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(49.37120056152344R), Telerik.Reporting.Drawing.Unit.Mm(21.696823120117188R))
        Me.t_J_Fakturiral_Footer.Name = "t_J_Fakturiral_Footer"
        Me.t_J_Fakturiral_Footer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(41.156349182128906R), Telerik.Reporting.Drawing.Unit.Mm(8.088286399841309R))
        Me.t_J_Fakturiral_Footer.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.t_J_Fakturiral_Footer.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Fakturiral_Footer.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Fakturiral_Footer.Value = "Фактурирал,"
        '
        'Mat_EX_Print_Faktura
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1, Me.PageFooterSection1})
        Me.Name = "Mat_EX_Print_Faktura"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.500200271606445R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
