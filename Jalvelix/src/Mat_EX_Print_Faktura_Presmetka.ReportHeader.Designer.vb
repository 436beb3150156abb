Partial Class Mat_EX_Print_Faktura_Presmetka
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_EX_Print_Faktura_Presmetka))
        '
        't_JZiro
        '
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
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.0000035762786865R), Telerik.Reporting.Drawing.Unit.Mm(1.362447738647461R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(60.0R), Telerik.Reporting.Drawing.Unit.Mm(33.6786994934082R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Panel_Klient
        '
        Me.Panel_Klient.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_opis, Me.t_J_Opis, Me.t_JKupuvac, Me.txt_KupKonto, Me.t_J_interenBr, Me.txt_KupVendiTel, Me.txt_KupAdresa, Me.txt_KupEmri})
        Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.999999761581421R), Telerik.Reporting.Drawing.Unit.Mm(38.99899673461914R))
        Me.Panel_Klient.Name = "Panel_Klient"
        Me.Panel_Klient.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(86.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(38.000003814697266R))
        Me.Panel_Klient.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'txt_opis
        '
        Me.txt_opis.Format = "{0}"
        Me.txt_opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.001989364624023R), Telerik.Reporting.Drawing.Unit.Mm(30.078166961669922R))
        Me.txt_opis.Name = "txt_opis"
        Me.txt_opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55.99702835083008R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_opis.Value = "= Fields.Mat_Stavki_Out_Opis"
        '
        't_J_Opis
        '
        Me.t_J_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999973773956299R), Telerik.Reporting.Drawing.Unit.Mm(30.078166961669922R))
        Me.t_J_Opis.Name = "t_J_Opis"
        Me.t_J_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Opis.Value = "Опис :"
        '
        't_JKupuvac
        '
        Me.t_JKupuvac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(1.587499976158142R))
        Me.t_JKupuvac.Name = "t_JKupuvac"
        Me.t_JKupuvac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_JKupuvac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_JKupuvac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_JKupuvac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JKupuvac.Value = "Купувач:"
        '
        'txt_KupKonto
        '
        Me.txt_KupKonto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(62.001991271972656R), Telerik.Reporting.Drawing.Unit.Mm(1.587499976158142R))
        Me.txt_KupKonto.Name = "txt_KupKonto"
        Me.txt_KupKonto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.99799156188965R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.txt_KupKonto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_KupKonto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_KupKonto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupKonto.Value = "= Fields.Mat_Stavki_Out_Kupuvac"
        '
        't_J_interenBr
        '
        Me.t_J_interenBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.00198745727539R), Telerik.Reporting.Drawing.Unit.Mm(1.587499976158142R))
        Me.t_J_interenBr.Name = "t_J_interenBr"
        Me.t_J_interenBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.796466827392578R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_J_interenBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_interenBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_interenBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_interenBr.Value = "Интерен бр.:"
        '
        'txt_KupVendiTel
        '
        Me.txt_KupVendiTel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(21.41150665283203R))
        Me.txt_KupVendiTel.Name = "txt_KupVendiTel"
        Me.txt_KupVendiTel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(81.0R), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316R))
        Me.txt_KupVendiTel.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_KupVendiTel.Style.Font.Bold = True
        Me.txt_KupVendiTel.Style.Font.Name = "Tahoma"
        Me.txt_KupVendiTel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txt_KupVendiTel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupVendiTel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupVendiTel.Value = "= Fields.Mat_Stavki_Out_Klient_Mesto"
        '
        'txt_KupAdresa
        '
        Me.txt_KupAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(13.411503791809082R))
        Me.txt_KupAdresa.Name = "txt_KupAdresa"
        Me.txt_KupAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(81.0R), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316R))
        Me.txt_KupAdresa.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_KupAdresa.Style.Font.Bold = True
        Me.txt_KupAdresa.Style.Font.Name = "Tahoma"
        Me.txt_KupAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txt_KupAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupAdresa.Value = "= Fields.Mat_Stavki_Out_Klient_Adresa"
        '
        'txt_KupEmri
        '
        Me.txt_KupEmri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(6.091434955596924R))
        Me.txt_KupEmri.Name = "txt_KupEmri"
        Me.txt_KupEmri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(81.0R), Telerik.Reporting.Drawing.Unit.Mm(6.000000953674316R))
        Me.txt_KupEmri.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_KupEmri.Style.Font.Bold = True
        Me.txt_KupEmri.Style.Font.Name = "Tahoma"
        Me.txt_KupEmri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txt_KupEmri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupEmri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupEmri.Value = "= Fields.Mat_Stavki_Out_Klient_Emri"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(21.999000549316406R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.373136520385742R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "IBAN :"
        '
        't_FIban
        '
        Me.t_FIban.CanGrow = False
        Me.t_FIban.Format = "{0:###-##########-##}"
        Me.t_FIban.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(147.37713623046875R), Telerik.Reporting.Drawing.Unit.Mm(21.999000549316406R))
        Me.t_FIban.Name = "t_FIban"
        Me.t_FIban.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(36.62186050415039R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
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
        Me.t_FSwift.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(147.37713623046875R), Telerik.Reporting.Drawing.Unit.Mm(27.02406120300293R))
        Me.t_FSwift.Name = "t_FSwift"
        Me.t_FSwift.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(36.6248779296875R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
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
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.373136520385742R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "SWIFT:"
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
        Me.Panel_Info.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_NazivDok, Me.txt_DatumOD, Me.t_J_Data, Me.t_J_Rok, Me.txt_Rok, Me.t_J_Dospeva, Me.txt_DatumDO, Me.t_j_dena, Me.txt_BrDOK, Me.t_J_interBr, Me.txt_gui, Me.txt_FakturaBr, Me.t_izdadenoOd, Me.t_J_IzdadenoOd})
        Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(3.743372917175293R))
        Me.Panel_Info.Name = "Panel_Info"
        Me.Panel_Info.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(4.182123184204102R))
        '
        't_J_NazivDok
        '
        Me.t_J_NazivDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.15938949584960938R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.t_J_NazivDok.Name = "t_J_NazivDok"
        Me.t_J_NazivDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(93.92171478271484R), Telerik.Reporting.Drawing.Unit.Mm(8.565274238586426R))
        Me.t_J_NazivDok.Style.Font.Bold = True
        Me.t_J_NazivDok.Style.Font.Name = "Tahoma"
        Me.t_J_NazivDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.t_J_NazivDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_NazivDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NazivDok.Value = "Пресметка на Фактура"
        '
        'txt_DatumOD
        '
        Me.txt_DatumOD.Format = "{0:d}"
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(21.85523223876953R), Telerik.Reporting.Drawing.Unit.Mm(14.641660690307617R))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_DatumOD.Style.Font.Bold = True
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumOD.Value = "= Fields.Mat_Stavki_Out_Datum.Date.Date"
        '
        't_J_Data
        '
        Me.t_J_Data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0009904649341478944R), Telerik.Reporting.Drawing.Unit.Mm(14.641660690307617R))
        Me.t_J_Data.Name = "t_J_Data"
        Me.t_J_Data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.852237701416016R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Data.Style.Font.Bold = True
        Me.t_J_Data.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Data.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Data.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Data.Value = "Датум :"
        '
        't_J_Rok
        '
        Me.t_J_Rok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0009904649341478944R), Telerik.Reporting.Drawing.Unit.Mm(18.818647384643555R))
        Me.t_J_Rok.Name = "t_J_Rok"
        Me.t_J_Rok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.85224151611328R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Rok.Style.Font.Bold = True
        Me.t_J_Rok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.t_J_Rok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Rok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Rok.Value = "Рок на плаќање :"
        '
        'txt_Rok
        '
        Me.txt_Rok.Format = "{0:N0}"
        Me.txt_Rok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(21.85523223876953R), Telerik.Reporting.Drawing.Unit.Mm(18.64165496826172R))
        Me.txt_Rok.Name = "txt_Rok"
        Me.txt_Rok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.997997760772705R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_Rok.Style.Font.Bold = True
        Me.txt_Rok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Rok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Rok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Rok.Value = "= Fields.Mat_Stavki_Out_Rok"
        '
        't_J_Dospeva
        '
        Me.t_J_Dospeva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(22.521020889282227R))
        Me.t_J_Dospeva.Name = "t_J_Dospeva"
        Me.t_J_Dospeva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.937658309936523R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Dospeva.Style.Font.Bold = True
        Me.t_J_Dospeva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Dospeva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Dospeva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Dospeva.Value = "Доспева :"
        '
        'txt_DatumDO
        '
        Me.txt_DatumDO.Format = "{0:d}"
        Me.txt_DatumDO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(21.85523223876953R), Telerik.Reporting.Drawing.Unit.Mm(22.565265655517578R))
        Me.txt_DatumDO.Name = "txt_DatumDO"
        Me.txt_DatumDO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143770217895508R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_DatumDO.Style.Font.Bold = True
        Me.txt_DatumDO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumDO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumDO.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumDO.Value = "= Fields.Mat_Stavki_Out_DatumDO.Date.Date"
        '
        't_j_dena
        '
        Me.t_j_dena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.409738540649414R), Telerik.Reporting.Drawing.Unit.Mm(18.64165496826172R))
        Me.t_j_dena.Name = "t_j_dena"
        Me.t_j_dena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.996989250183105R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_j_dena.Style.Font.Bold = True
        Me.t_j_dena.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_j_dena.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_j_dena.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_j_dena.Value = "дена"
        '
        'txt_BrDOK
        '
        Me.txt_BrDOK.Format = "{0:N0}"
        Me.txt_BrDOK.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(71.85323333740234R), Telerik.Reporting.Drawing.Unit.Mm(14.641660690307617R))
        Me.txt_BrDOK.Name = "txt_BrDOK"
        Me.txt_BrDOK.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_BrDOK.Style.Font.Bold = False
        Me.txt_BrDOK.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_BrDOK.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_BrDOK.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_BrDOK.Value = "= Fields.Mat_Stavki_Out_BrDok"
        '
        't_J_interBr
        '
        Me.t_J_interBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(44.855228424072266R), Telerik.Reporting.Drawing.Unit.Mm(14.641660690307617R))
        Me.t_J_interBr.Name = "t_J_interBr"
        Me.t_J_interBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.99600601196289R), Telerik.Reporting.Drawing.Unit.Mm(3.909499406814575R))
        Me.t_J_interBr.Style.Font.Bold = False
        Me.t_J_interBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_interBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_interBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_interBr.Value = "Инт. бр. на док. :"
        '
        'txt_gui
        '
        Me.txt_gui.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(36.705562591552734R))
        Me.txt_gui.Name = "txt_gui"
        Me.txt_gui.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55.14799880981445R), Telerik.Reporting.Drawing.Unit.Mm(2.999002695083618R))
        Me.txt_gui.Style.Color = System.Drawing.Color.Gray
        Me.txt_gui.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_gui.Value = "= Fields.Mat_Stavki_Out_GUI"
        '
        'txt_FakturaBr
        '
        Me.txt_FakturaBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.15938949584960938R), Telerik.Reporting.Drawing.Unit.Mm(9.308324813842773R))
        Me.txt_FakturaBr.Name = "txt_FakturaBr"
        Me.txt_FakturaBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(93.92172241210938R), Telerik.Reporting.Drawing.Unit.Mm(4.93866491317749R))
        Me.txt_FakturaBr.Style.Font.Bold = True
        Me.txt_FakturaBr.Style.Font.Name = "Tahoma"
        Me.txt_FakturaBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_FakturaBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_FakturaBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FakturaBr.Value = "= Fields.Mat_Stavki_Out_BrFakt"
        '
        't_izdadenoOd
        '
        Me.t_izdadenoOd.Format = "{0:d}"
        Me.t_izdadenoOd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(33.00421905517578R), Telerik.Reporting.Drawing.Unit.Mm(29.565269470214844R))
        Me.t_izdadenoOd.Name = "t_izdadenoOd"
        Me.t_izdadenoOd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143770217895508R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_izdadenoOd.Style.Font.Bold = True
        Me.t_izdadenoOd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_izdadenoOd.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_izdadenoOd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_izdadenoOd.Value = "= Fields.Mat_Stavki_Out_ProdMesto"
        '
        't_J_IzdadenoOd
        '
        Me.t_J_IzdadenoOd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(29.565269470214844R))
        Me.t_J_IzdadenoOd.Name = "t_J_IzdadenoOd"
        Me.t_J_IzdadenoOd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.842838287353516R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_IzdadenoOd.Style.Font.Bold = True
        Me.t_J_IzdadenoOd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_IzdadenoOd.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_IzdadenoOd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_IzdadenoOd.Value = "Издадено од :"
        '
        'Panel4
        '
        Me.Panel4.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(3.599600076675415R))
        Me.Panel4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Sifra, Me.T_J_RBR, Me.t_J_imenuvanje, Me.t_J_rabat, Me.t_J_cenabezddv, Me.T_j_ddv, Me.t_J_kolicina, Me.t_J_CenasoDDV, Me.t_J_IznosSoDDV, Me.T_j_ddvvREDNOST})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001991246681427583R), Telerik.Reporting.Drawing.Unit.Cm(8.099899291992188R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.499685287475586R), Telerik.Reporting.Drawing.Unit.Cm(0.8004044890403748R))
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.925292491912842R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.TextBox28, Me.TextBox29, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.SubReport1})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox42, Me.TextBox41, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox7, Me.n_iznos18, Me.TextBox31, Me.n_iznos18ddv, Me.TextBox5, Me.TextBox9, Me.TextBox24, Me.TextBox27, Me.TextBox12, Me.TextBox20, Me.TextBox4, Me.TextBox17, Me.TextBox15, Me.TextBox18, Me.TextBox23, Me.TextBox22, Me.TextBox19, Me.TextBox11, Me.TextBox26, Me.TextBox25, Me.TextBox50, Me.TextBox48, Me.TextBox49, Me.TextBox47, Me.TextBox36, Me.TextBox33, Me.TextBox34, Me.TextBox37, Me.TextBox32, Me.TextBox35, Me.TextBox10, Me.TextBox21, Me.TextBox8, Me.TextBox14, Me.n_iznos5ddv, Me.n_Izn5, Me.TextBox30, Me.TextBox6, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00019916957535315305R), Telerik.Reporting.Drawing.Unit.Cm(0.9381398558616638R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.285123825073242R), Telerik.Reporting.Drawing.Unit.Cm(3.8871514797210693R))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox42
        '
        Me.TextBox42.CanShrink = True
        Me.TextBox42.Format = "{0:N2}"
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(28.389423370361328R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(39.76295471191406R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox42.Style.Font.Bold = True
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox42.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox42.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox42.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "Разлика на цени :"
        '
        'TextBox41
        '
        Me.TextBox41.CanShrink = True
        Me.TextBox41.Format = "{0:N0}"
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(39.688499450683594R), Telerik.Reporting.Drawing.Unit.Mm(28.389423370361328R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.23504066467285R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox41.Style.Font.Bold = True
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox41.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox41.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox41.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "=SUM(IIF(Fields.Mat_Stavki_Out_Usluga =0,Fields.Mat_Stavki_Out_IznosBezDDV,0)) " &
    "- " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SUM(IIF(fields.Mat_Stavki_Out_Usluga = 0,Fields.Mat_Stavki_Out_Nab_Cena_BezDDV * Fields.Mat" &
    "_Stavki_Out_Kolicina,0))" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox43
        '
        Me.TextBox43.CanShrink = True
        Me.TextBox43.Format = "{0:N0}"
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(55.925540924072266R), Telerik.Reporting.Drawing.Unit.Mm(9.378336906433105R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.23504066467285R), Telerik.Reporting.Drawing.Unit.Mm(4.741036415100098R))
        Me.TextBox43.Style.Font.Bold = True
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox43.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox43.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox43.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox43.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = resources.GetString("TextBox43.Value")
        '
        'TextBox44
        '
        Me.TextBox44.CanShrink = True
        Me.TextBox44.Format = "{0:N0}"
    End Sub
End Class
