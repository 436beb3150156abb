Partial Class Mat_EX_Print_Faktura
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()

        '
        'PictureBox1
        '
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48.997997283935547R), Telerik.Reporting.Drawing.Unit.Mm(33.678699493408203R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Panel_Klient
        '
        Me.Panel_Klient.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_opis, Me.t_J_Opis, Me.t_JKupuvac, Me.txt_KupKonto, Me.t_J_interenBr, Me.txt_KupVendiTel, Me.txt_KupAdresa, Me.txt_KupEmri})
        Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(2.999999761581421R), Telerik.Reporting.Drawing.Unit.Mm(38.998996734619141R))
        Me.Panel_Klient.Name = "Panel_Klient"
        Me.Panel_Klient.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(86.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(38.000003814697266R))
        Me.Panel_Klient.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'txt_opis
        '
        Me.txt_opis.Format = "{0}"
        Me.txt_opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.001989364624023R), Telerik.Reporting.Drawing.Unit.Mm(30.078166961669922R))
        Me.txt_opis.Name = "txt_opis"
        Me.txt_opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55.997028350830078R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.txt_opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_opis.Value = "= Fields.Mat_Stavki_Out_Opis"
        '
        't_J_Opis
        '
        Me.t_J_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999973773956299R), Telerik.Reporting.Drawing.Unit.Mm(30.078166961669922R))
        Me.t_J_Opis.Name = "t_J_Opis"
        Me.t_J_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_J_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Opis.Value = "Опис :"
        '
        't_JKupuvac
        '
        Me.t_JKupuvac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(1.587499976158142R))
        Me.t_JKupuvac.Name = "t_JKupuvac"
        Me.t_JKupuvac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.99998664855957R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132813R))
        Me.t_JKupuvac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_JKupuvac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_JKupuvac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JKupuvac.Value = "Купувач:"
        '
        'txt_KupKonto
        '
        Me.txt_KupKonto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(62.001991271972656R), Telerik.Reporting.Drawing.Unit.Mm(1.587499976158142R))
        Me.txt_KupKonto.Name = "txt_KupKonto"
        Me.txt_KupKonto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.997991561889649R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132813R))
        Me.txt_KupKonto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_KupKonto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_KupKonto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupKonto.Value = "= Fields.Mat_Stavki_Out_Kupuvac"
        '
        't_J_interenBr
        '
        Me.t_J_interenBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.001987457275391R), Telerik.Reporting.Drawing.Unit.Mm(1.587499976158142R))
        Me.t_J_interenBr.Name = "t_J_interenBr"
        Me.t_J_interenBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.796466827392578R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132813R))
        Me.t_J_interenBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_interenBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_interenBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_interenBr.Value = "Интерен бр.:"
        '
        'txt_KupVendiTel
        '
        Me.txt_KupVendiTel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(21.411506652832031R))
        Me.txt_KupVendiTel.Name = "txt_KupVendiTel"
        Me.txt_KupVendiTel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(81R), Telerik.Reporting.Drawing.Unit.Mm(6.0000009536743164R))
        Me.txt_KupVendiTel.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_KupVendiTel.Style.Font.[Bold] = True
        Me.txt_KupVendiTel.Style.Font.Name = "Tahoma"
        Me.txt_KupVendiTel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_KupVendiTel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupVendiTel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupVendiTel.Value = "= Fields.KlientSubEmri + ' / ' + Fields.Klient_NrTatimor"
        '
        'txt_KupAdresa
        '
        Me.txt_KupAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(13.411503791809082R))
        Me.txt_KupAdresa.Name = "txt_KupAdresa"
        Me.txt_KupAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(81R), Telerik.Reporting.Drawing.Unit.Mm(6.0000009536743164R))
        Me.txt_KupAdresa.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_KupAdresa.Style.Font.[Bold] = True
        Me.txt_KupAdresa.Style.Font.Name = "Tahoma"
        Me.txt_KupAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_KupAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KupAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KupAdresa.Value = "= Fields.Mat_Stavki_Out_Klient_Adresa + ',' + Fields.Mat_Stavki_Out_Klient_Mesto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txt_KupEmri
        '
        Me.txt_KupEmri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Mm(6.0914349555969238R))
        Me.txt_KupEmri.Name = "txt_KupEmri"
        Me.txt_KupEmri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(81R), Telerik.Reporting.Drawing.Unit.Mm(6.0000009536743164R))
        Me.txt_KupEmri.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txt_KupEmri.Style.Font.[Bold] = True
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
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.373136520385742R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132813R))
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
        Me.t_FIban.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(36.621860504150391R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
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
        Me.t_FSwift.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(147.37713623046875R), Telerik.Reporting.Drawing.Unit.Mm(27.024061203002929R))
        Me.t_FSwift.Name = "t_FSwift"
        Me.t_FSwift.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(36.6248779296875R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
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
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(27.024061203002929R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(17.373136520385742R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132813R))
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
        Me.t_depo1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.000015258789063R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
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
        Me.t_depo2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(28.999002456665039R))
        Me.t_depo2.Name = "t_depo2"
        Me.t_depo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.000015258789063R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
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
        Me.Panel_Info.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_NazivDok, Me.txt_DatumOD, Me.t_J_Data, Me.t_J_Rok, Me.txt_Rok, Me.t_J_Dospeva, Me.txt_DatumDO, Me.t_j_dena, Me.txt_BrDOK, Me.t_J_interBr, Me.t_J_Mesec, Me.t_J_Godina, Me.t_MesecData, Me.t_GodinaData, Me.txt_gui, Me.txt_FakturaBr, Me.t_izdadenoOd, Me.t_J_IzdadenoOd, Me.t_komerc, Me.t_j_komerc})
        Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.9999990463256836R), Telerik.Reporting.Drawing.Unit.Cm(3.7433729171752929R))
        Me.Panel_Info.Name = "Panel_Info"
        Me.Panel_Info.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4999990463256836R), Telerik.Reporting.Drawing.Unit.Cm(4.1821231842041016R))
        '
        't_J_NazivDok
        '
        Me.t_J_NazivDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.15938949584960938R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.t_J_NazivDok.Name = "t_J_NazivDok"
        Me.t_J_NazivDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(93.921714782714844R), Telerik.Reporting.Drawing.Unit.Mm(8.5652742385864258R))
        Me.t_J_NazivDok.Style.Font.[Bold] = True
        Me.t_J_NazivDok.Style.Font.Name = "Tahoma"
        Me.t_J_NazivDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.t_J_NazivDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_NazivDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NazivDok.Value = "Испратница" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Фактура Бр.:"
        '
        'txt_DatumOD
        '
        Me.txt_DatumOD.Format = "{0:d}"
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(21.855232238769531R), Telerik.Reporting.Drawing.Unit.Mm(14.641660690307617R))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.txt_DatumOD.Style.Font.[Bold] = True
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumOD.Value = "= Fields.Mat_Stavki_Out_Datum.Date.Date"
        '
        't_J_Data
        '
        Me.t_J_Data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.00099046493414789438R), Telerik.Reporting.Drawing.Unit.Mm(14.641660690307617R))
        Me.t_J_Data.Name = "t_J_Data"
        Me.t_J_Data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.852237701416016R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_J_Data.Style.Font.[Bold] = True
        Me.t_J_Data.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Data.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Data.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Data.Value = "Датум :"
        '
        't_J_Rok
        '
        Me.t_J_Rok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.00099046493414789438R), Telerik.Reporting.Drawing.Unit.Mm(19.974990844726562R))
        Me.t_J_Rok.Name = "t_J_Rok"
        Me.t_J_Rok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.852241516113281R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_J_Rok.Style.Font.[Bold] = True
        Me.t_J_Rok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.t_J_Rok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Rok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Rok.Value = "Рок на плаќање :"
        '
        'txt_Rok
        '
        Me.txt_Rok.Format = "{0:N0}"
        Me.txt_Rok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(21.855232238769531R), Telerik.Reporting.Drawing.Unit.Mm(19.753747940063477R))
        Me.txt_Rok.Name = "txt_Rok"
        Me.txt_Rok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.997997760772705R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.txt_Rok.Style.Font.[Bold] = True
        Me.txt_Rok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Rok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Rok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Rok.Value = "= Fields.Mat_Stavki_Out_Rok"
        '
        't_J_Dospeva
        '
        Me.t_J_Dospeva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(45.99900817871094R), Telerik.Reporting.Drawing.Unit.Mm(19.797996520996094R))
        Me.t_J_Dospeva.Name = "t_J_Dospeva"
        Me.t_J_Dospeva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.937658309936523R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_J_Dospeva.Style.Font.[Bold] = True
        Me.t_J_Dospeva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Dospeva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Dospeva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Dospeva.Value = "Доспева :"
        '
        'txt_DatumDO
        '
        Me.txt_DatumDO.Format = "{0:d}"
        Me.txt_DatumDO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(67.938674926757813R), Telerik.Reporting.Drawing.Unit.Mm(19.753747940063477R))
        Me.txt_DatumDO.Name = "txt_DatumDO"
        Me.txt_DatumDO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143770217895508R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.txt_DatumDO.Style.Font.[Bold] = True
        Me.txt_DatumDO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumDO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumDO.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumDO.Value = "= Fields.Mat_Stavki_Out_DatumDO.Date.Date"
        '
        't_j_dena
        '
        Me.t_j_dena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.000009536743164R), Telerik.Reporting.Drawing.Unit.Mm(19.753747940063477R))
        Me.t_j_dena.Name = "t_j_dena"
        Me.t_j_dena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.996989250183105R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_j_dena.Style.Font.[Bold] = True
        Me.t_j_dena.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_j_dena.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_j_dena.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_j_dena.Value = "дена"
        '
        'txt_BrDOK
        '
        Me.txt_BrDOK.Format = "{0:N0}"
        Me.txt_BrDOK.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(71.853233337402344R), Telerik.Reporting.Drawing.Unit.Mm(14.641660690307617R))
        Me.txt_BrDOK.Name = "txt_BrDOK"
        Me.txt_BrDOK.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.txt_BrDOK.Style.Font.[Bold] = False
        Me.txt_BrDOK.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_BrDOK.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_BrDOK.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_BrDOK.Value = "= Fields.Mat_Stavki_Out_BrDok"
        '
        't_J_interBr
        '
        Me.t_J_interBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(44.855228424072266R), Telerik.Reporting.Drawing.Unit.Mm(14.641660690307617R))
        Me.t_J_interBr.Name = "t_J_interBr"
        Me.t_J_interBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.99600601196289R), Telerik.Reporting.Drawing.Unit.Mm(3.9094994068145752R))
        Me.t_J_interBr.Style.Font.[Bold] = False
        Me.t_J_interBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_interBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_interBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_interBr.Value = "Инт. бр. на док. :"
        '
        't_J_Mesec
        '
        Me.t_J_Mesec.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(24.425983428955078R))
        Me.t_J_Mesec.Name = "t_J_Mesec"
        Me.t_J_Mesec.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(21.937658309936523R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_J_Mesec.Style.Font.[Bold] = True
        Me.t_J_Mesec.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Mesec.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Mesec.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Mesec.Value = "Месец :"
        '
        't_J_Godina
        '
        Me.t_J_Godina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(44.855228424072266R), Telerik.Reporting.Drawing.Unit.Mm(24.42599105834961R))
        Me.t_J_Godina.Name = "t_J_Godina"
        Me.t_J_Godina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(25.852252960205078R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_J_Godina.Style.Font.[Bold] = True
        Me.t_J_Godina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Godina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Godina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Godina.Value = "Година :"
        '
        't_MesecData
        '
        Me.t_MesecData.Format = "{0:d}"
        Me.t_MesecData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(21.855232238769531R), Telerik.Reporting.Drawing.Unit.Mm(24.42599105834961R))
        Me.t_MesecData.Name = "t_MesecData"
        Me.t_MesecData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143770217895508R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_MesecData.Style.Font.[Bold] = True
        Me.t_MesecData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_MesecData.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_MesecData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_MesecData.Value = "= Fields.Mat_Stavki_Out_Mesec"
        '
        't_GodinaData
        '
        Me.t_GodinaData.Format = "{0:d}"
        Me.t_GodinaData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(70.709465026855469R), Telerik.Reporting.Drawing.Unit.Mm(24.42599105834961R))
        Me.t_GodinaData.Name = "t_GodinaData"
        Me.t_GodinaData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_GodinaData.Style.Font.[Bold] = True
        Me.t_GodinaData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_GodinaData.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_GodinaData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_GodinaData.Value = "= Fields.Mat_Stavki_Out_Godina"
        '
        'txt_gui
        '
        Me.txt_gui.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.15938949584960938R), Telerik.Reporting.Drawing.Unit.Mm(38.82122802734375R))
        Me.txt_gui.Name = "txt_gui"
        Me.txt_gui.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55.147998809814453R), Telerik.Reporting.Drawing.Unit.Mm(2.9990026950836182R))
        Me.txt_gui.Style.Color = System.Drawing.Color.Gray
        Me.txt_gui.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_gui.Value = "= Fields.Mat_Stavki_Out_GUI"
        '
        'txt_FakturaBr
        '
        Me.txt_FakturaBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.15938949584960938R), Telerik.Reporting.Drawing.Unit.Mm(9.308324813842773R))
        Me.txt_FakturaBr.Name = "txt_FakturaBr"
        Me.txt_FakturaBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(93.921722412109375R), Telerik.Reporting.Drawing.Unit.Mm(4.9386649131774902R))
        Me.txt_FakturaBr.Style.Font.[Bold] = True
        Me.txt_FakturaBr.Style.Font.Name = "Tahoma"
        Me.txt_FakturaBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_FakturaBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_FakturaBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FakturaBr.Value = "= Fields.Mat_Stavki_Out_BrFakt"
        '
        't_izdadenoOd
        '
        Me.t_izdadenoOd.Format = "{0:d}"
        Me.t_izdadenoOd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(33.004219055175781R), Telerik.Reporting.Drawing.Unit.Mm(29.565269470214844R))
        Me.t_izdadenoOd.Name = "t_izdadenoOd"
        Me.t_izdadenoOd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143770217895508R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_izdadenoOd.Style.Font.[Bold] = True
        Me.t_izdadenoOd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_izdadenoOd.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_izdadenoOd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_izdadenoOd.Value = "= Fields.Mat_Stavki_Out_ProdMesto"
        '
        't_J_IzdadenoOd
        '
        Me.t_J_IzdadenoOd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.15938949584960938R), Telerik.Reporting.Drawing.Unit.Mm(29.565269470214844R))
        Me.t_J_IzdadenoOd.Name = "t_J_IzdadenoOd"
        Me.t_J_IzdadenoOd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.842838287353516R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_J_IzdadenoOd.Style.Font.[Bold] = True
        Me.t_J_IzdadenoOd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_IzdadenoOd.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_IzdadenoOd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_IzdadenoOd.Value = "Издадено од :"
        '
        't_komerc
        '
        Me.t_komerc.CanGrow = False
        Me.t_komerc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(33.004226684570313R), Telerik.Reporting.Drawing.Unit.Mm(33.565265655517578R))
        Me.t_komerc.Name = "t_komerc"
        Me.t_komerc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(61.777046203613281R), Telerik.Reporting.Drawing.Unit.Mm(3.7591335773468018R))
        Me.t_komerc.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.t_komerc.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_komerc.Style.Font.[Bold] = False
        Me.t_komerc.Style.Font.Name = "Tahoma"
        Me.t_komerc.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_komerc.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_komerc.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_komerc.TextWrap = False
        Me.t_komerc.Value = "=Fields.komercialist"
        '
        't_j_komerc
        '
        Me.t_j_komerc.CanGrow = False
        Me.t_j_komerc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.15938949584960938R), Telerik.Reporting.Drawing.Unit.Mm(33.565265655517578R))
        Me.t_j_komerc.Name = "t_j_komerc"
        Me.t_j_komerc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.842826843261719R), Telerik.Reporting.Drawing.Unit.Mm(3.7591335773468018R))
        Me.t_j_komerc.Style.BorderColor.Bottom = System.Drawing.SystemColors.GrayText
        Me.t_j_komerc.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.t_j_komerc.Style.Font.[Bold] = False
        Me.t_j_komerc.Style.Font.Name = "Tahoma"
        Me.t_j_komerc.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_j_komerc.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_j_komerc.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_j_komerc.TextWrap = False
        Me.t_j_komerc.Value = "Комерциалист :"
        '
        'Panel4
        '
        Me.Panel4.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.9988508736714721E-05R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.500200271606445R), Telerik.Reporting.Drawing.Unit.Cm(3.5996000766754151R))
        Me.Panel4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Sifra, Me.T_J_RBR, Me.t_J_imenuvanje, Me.t_J_rabat, Me.t_J_cenabezddv, Me.t_J_edmera, Me.T_j_ddv, Me.t_J_kolicina, Me.t_J_CenasoDDV, Me.t_J_IznosSoDDV, Me.T_j_ddvvREDNOST})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00019912466814275829R), Telerik.Reporting.Drawing.Unit.Cm(8.0998992919921875R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.499685287475586R), Telerik.Reporting.Drawing.Unit.Cm(0.80040448904037476R))
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(8.1254920959472656R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.p_gjithsejt, Me.t_J_ZaostanatDolg, Me.t_ZaostanatDolgData, Me.Panel_Deviza, Me.P_ddvkalk, Me.Panel_report_Footer, Me.Panel1})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        't_J_ZaostanatDolg
        '
        Me.t_J_ZaostanatDolg.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10000021755695343R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.t_J_ZaostanatDolg.Name = "t_J_ZaostanatDolg"
        Me.t_J_ZaostanatDolg.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.t_J_ZaostanatDolg.Style.Font.[Bold] = True
        Me.t_J_ZaostanatDolg.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_ZaostanatDolg.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_ZaostanatDolg.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_ZaostanatDolg.Value = "Заостанат долг :"
        '
        't_ZaostanatDolgData
        '
        Me.t_ZaostanatDolgData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.1000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.00010119967919308692R))
        Me.t_ZaostanatDolgData.Name = "t_ZaostanatDolgData"
        Me.t_ZaostanatDolgData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.t_ZaostanatDolgData.Style.Font.[Bold] = True
        Me.t_ZaostanatDolgData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_ZaostanatDolgData.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_ZaostanatDolgData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_ZaostanatDolgData.Value = " "
        '
        'Panel_Deviza
        '
        Me.Panel_Deviza.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Dev_Iznos, Me.t_Valuta_Iznos, Me.t_Valuta})
        Me.Panel_Deviza.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.019165992736816R), Telerik.Reporting.Drawing.Unit.Cm(3.0252933502197266R))
        Me.Panel_Deviza.Name = "Panel_Deviza"
        Me.Panel_Deviza.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.3889427185058594R), Telerik.Reporting.Drawing.Unit.Cm(0.50000071525573731R))
        '
        'j_Dev_Iznos
        '
        Me.j_Dev_Iznos.CanGrow = False
        Me.j_Dev_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.j_Dev_Iznos.Name = "j_Dev_Iznos"
        Me.j_Dev_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.182491302490234R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.j_Dev_Iznos.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.j_Dev_Iznos.Style.Font.[Bold] = True
        Me.j_Dev_Iznos.Style.Font.Name = "Tahoma"
        Me.j_Dev_Iznos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Dev_Iznos.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.j_Dev_Iznos.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.j_Dev_Iznos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Dev_Iznos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Dev_Iznos.TextWrap = False
        Me.j_Dev_Iznos.Value = "Девизен Износ :"
        '
        't_Valuta_Iznos
        '
        Me.t_Valuta_Iznos.CanGrow = False
        Me.t_Valuta_Iznos.Format = "{0:N2}"
        Me.t_Valuta_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(36.994846343994141R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.t_Valuta_Iznos.Name = "t_Valuta_Iznos"
    End Sub
End Class
