<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_EX_RPT_Finansisko_KasaIsplati
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim cssStyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.t_FEmriFirmes = New Telerik.Reporting.TextBox()
        Me.t_FAdresa = New Telerik.Reporting.TextBox()
        Me.t_Femail = New Telerik.Reporting.TextBox()
        Me.t_fZiro = New Telerik.Reporting.TextBox()
        Me.t_JZiro = New Telerik.Reporting.TextBox()
        Me.t_FDeponent = New Telerik.Reporting.TextBox()
        Me.t_JDeponent = New Telerik.Reporting.TextBox()
        Me.txt_FEDB = New Telerik.Reporting.TextBox()
        Me.t_J_EDB = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.txt_DatumOD = New Telerik.Reporting.TextBox()
        Me.t_J_Data = New Telerik.Reporting.TextBox()
        Me.t_J_NazivDok = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.t_J_Klient = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.t_J_Opis = New Telerik.Reporting.TextBox()
        Me.t_J_Iznos = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.t_J_Primil = New Telerik.Reporting.TextBox()
        Me.t_J_Kasier = New Telerik.Reporting.TextBox()
        Me.t_J_Predal = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.t_FEmriFirmes2 = New Telerik.Reporting.TextBox()
        Me.t_J_Kasier2 = New Telerik.Reporting.TextBox()
        Me.t_J_Primil2 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.t_J_iznos2 = New Telerik.Reporting.TextBox()
        Me.t_J_Opis2 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.t_J_Klient2 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.t_J_NazivDok2 = New Telerik.Reporting.TextBox()
        Me.t_J_Data2 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.t_J_EDB2 = New Telerik.Reporting.TextBox()
        Me.txt_FEDB2 = New Telerik.Reporting.TextBox()
        Me.t_JDeponent2 = New Telerik.Reporting.TextBox()
        Me.t_FDeponent2 = New Telerik.Reporting.TextBox()
        Me.t_JZiro2 = New Telerik.Reporting.TextBox()
        Me.t_fZiro2 = New Telerik.Reporting.TextBox()
        Me.t_Femail2 = New Telerik.Reporting.TextBox()
        Me.t_FAdresa2 = New Telerik.Reporting.TextBox()
        Me.t_J_Predal2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Name = "detail"
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.3000001907348633R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.t_FEmriFirmes, Me.t_FAdresa, Me.t_Femail, Me.t_fZiro, Me.t_JZiro, Me.t_FDeponent, Me.t_JDeponent, Me.txt_FEDB, Me.t_J_EDB, Me.PictureBox1, Me.Panel3, Me.txt_DatumOD, Me.t_J_Data, Me.t_J_NazivDok, Me.TextBox4, Me.t_J_Klient, Me.TextBox5, Me.t_J_Opis, Me.t_J_Iznos, Me.TextBox8, Me.t_J_Primil, Me.t_J_Kasier, Me.t_J_Predal})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel2
        '
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(3.4999997615814209R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5000009536743164R), Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R))
        Me.Panel2.Style.BackgroundColor = System.Drawing.Color.LightGray
        '
        't_FEmriFirmes
        '
        Me.t_FEmriFirmes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.002006530761719R), Telerik.Reporting.Drawing.Unit.Mm(-1.892447443196943E-07R))
        Me.t_FEmriFirmes.Name = "t_FEmriFirmes"
        Me.t_FEmriFirmes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(8.0000009536743164R))
        Me.t_FEmriFirmes.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.t_FEmriFirmes.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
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
        Me.t_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.002006530761719R), Telerik.Reporting.Drawing.Unit.Mm(7.9999995231628418R))
        Me.t_FAdresa.Name = "t_FAdresa"
        Me.t_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.9958348274230957R))
        Me.t_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FAdresa.TextWrap = False
        Me.t_FAdresa.Value = "=Fields.Mat_Stavki_Out_Rbr"
        '
        't_Femail
        '
        Me.t_Femail.CanGrow = False
        Me.t_Femail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.005020141601563R), Telerik.Reporting.Drawing.Unit.Mm(11.999999046325684R))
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
        Me.t_fZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(15.999999046325684R))
        Me.t_fZiro.Name = "t_fZiro"
        Me.t_fZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.000015258789062R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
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
        Me.t_JZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.002006530761719R), Telerik.Reporting.Drawing.Unit.Mm(15.999999046325684R))
        Me.t_JZiro.Name = "t_JZiro"
        Me.t_JZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.995986938476562R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_JZiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_JZiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JZiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JZiro.Value = "Ж-сметка:"
        '
        't_FDeponent
        '
        Me.t_FDeponent.CanGrow = False
        Me.t_FDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(19.0R))
        Me.t_FDeponent.Name = "t_FDeponent"
        Me.t_FDeponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.000015258789062R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
        Me.t_FDeponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FDeponent.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_FDeponent.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_FDeponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_FDeponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FDeponent.TextWrap = False
        Me.t_FDeponent.Value = " "
        '
        't_JDeponent
        '
        Me.t_JDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.002006530761719R), Telerik.Reporting.Drawing.Unit.Mm(19.0R))
        Me.t_JDeponent.Name = "t_JDeponent"
        Me.t_JDeponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.995998382568359R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_JDeponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_JDeponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JDeponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JDeponent.Value = "Депонент:"
        '
        'txt_FEDB
        '
        Me.txt_FEDB.CanGrow = False
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(21.999998092651367R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.000011444091797R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FEDB.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FEDB.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FEDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB.TextWrap = False
        Me.txt_FEDB.Value = " "
        '
        't_J_EDB
        '
        Me.t_J_EDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.002006530761719R), Telerik.Reporting.Drawing.Unit.Mm(21.999998092651367R))
        Me.t_J_EDB.Name = "t_J_EDB"
        Me.t_J_EDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.995998382568359R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_J_EDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_EDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_EDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_EDB.Value = "ЕДБ :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.00099988514557480812R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.999996185302734R), Telerik.Reporting.Drawing.Unit.Mm(23.996997833251953R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Panel3
        '
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(24.0R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(184.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(1.9065643548965454R))
        Me.Panel3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        '
        'txt_DatumOD
        '
        Me.txt_DatumOD.Format = "{0:d}"
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.680389404296875R), Telerik.Reporting.Drawing.Unit.Mm(28.000001907348633R))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_DatumOD.Style.Font.Bold = True
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumOD.Value = "= Fields.MatProm_DataEvd"
        '
        't_J_Data
        '
        Me.t_J_Data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(28.000001907348633R))
        Me.t_J_Data.Name = "t_J_Data"
        Me.t_J_Data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Data.Style.Font.Bold = True
        Me.t_J_Data.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Data.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Data.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Data.Value = "Датум :"
        '
        't_J_NazivDok
        '
        Me.t_J_NazivDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(60.0R), Telerik.Reporting.Drawing.Unit.Mm(26.178781509399414R))
        Me.t_J_NazivDok.Name = "t_J_NazivDok"
        Me.t_J_NazivDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(123.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(5.8192205429077148R))
        Me.t_J_NazivDok.Style.Font.Bold = True
        Me.t_J_NazivDok.Style.Font.Name = "Tahoma"
        Me.t_J_NazivDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_J_NazivDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_NazivDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NazivDok.Value = "КАСА ИСПЛАТИ"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0:d}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.680389404296875R), Telerik.Reporting.Drawing.Unit.Mm(35.0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(96.319618225097656R), Telerik.Reporting.Drawing.Unit.Mm(5.9979987144470215R))
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.Klienti"
        '
        't_J_Klient
        '
        Me.t_J_Klient.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(35.0R))
        Me.t_J_Klient.Name = "t_J_Klient"
        Me.t_J_Klient.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(5.9979987144470215R))
        Me.t_J_Klient.Style.Font.Bold = True
        Me.t_J_Klient.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Klient.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Klient.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Klient.Value = "Клиент :"
        '
        'TextBox5
        '
        Me.TextBox5.Format = "{0:d}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.680389404296875R), Telerik.Reporting.Drawing.Unit.Mm(41.000003814697266R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(96.319618225097656R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.MatProm_Opis"
        '
        't_J_Opis
        '
        Me.t_J_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(41.000003814697266R))
        Me.t_J_Opis.Name = "t_J_Opis"
        Me.t_J_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(4.999997615814209R))
        Me.t_J_Opis.Style.Font.Bold = True
        Me.t_J_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Opis.Value = "Опис :"
        '
        't_J_Iznos
        '
        Me.t_J_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(131.42813110351562R), Telerik.Reporting.Drawing.Unit.Mm(38.000003814697266R))
        Me.t_J_Iznos.Name = "t_J_Iznos"
        Me.t_J_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Iznos.Style.Font.Bold = True
        Me.t_J_Iznos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Iznos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Iznos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Iznos.Value = "Износ :"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N2}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(161.85520935058594R), Telerik.Reporting.Drawing.Unit.Mm(38.000003814697266R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143770217895508R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.Iznos"
        '
        't_J_Primil
        '
        Me.t_J_Primil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.0000004768371582R), Telerik.Reporting.Drawing.Unit.Mm(50.0R))
        Me.t_J_Primil.Name = "t_J_Primil"
        Me.t_J_Primil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.173847198486328R), Telerik.Reporting.Drawing.Unit.Mm(7.9999947547912598R))
        Me.t_J_Primil.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.t_J_Primil.Style.Font.Bold = True
        Me.t_J_Primil.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Primil.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Primil.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.t_J_Primil.Value = "Примил,"
        '
        't_J_Kasier
        '
        Me.t_J_Kasier.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(74.0R), Telerik.Reporting.Drawing.Unit.Mm(50.0R))
        Me.t_J_Kasier.Name = "t_J_Kasier"
        Me.t_J_Kasier.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.173847198486328R), Telerik.Reporting.Drawing.Unit.Mm(7.9999947547912598R))
        Me.t_J_Kasier.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.t_J_Kasier.Style.Font.Bold = True
        Me.t_J_Kasier.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Kasier.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Kasier.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.t_J_Kasier.Value = "Касиер,"
        '
        't_J_Predal
        '
        Me.t_J_Predal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(137.0R), Telerik.Reporting.Drawing.Unit.Mm(50.0R))
        Me.t_J_Predal.Name = "t_J_Predal"
        Me.t_J_Predal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.173847198486328R), Telerik.Reporting.Drawing.Unit.Mm(7.9999947547912598R))
        Me.t_J_Predal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.t_J_Predal.Style.Font.Bold = True
        Me.t_J_Predal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Predal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Predal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.t_J_Predal.Value = "Предал,"
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.0000009536743164R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel4, Me.t_FEmriFirmes2, Me.t_J_Kasier2, Me.t_J_Primil2, Me.TextBox17, Me.t_J_iznos2, Me.t_J_Opis2, Me.TextBox20, Me.t_J_Klient2, Me.TextBox22, Me.t_J_NazivDok2, Me.t_J_Data2, Me.TextBox29, Me.Panel1, Me.PictureBox2, Me.t_J_EDB2, Me.txt_FEDB2, Me.t_JDeponent2, Me.t_FDeponent2, Me.t_JZiro2, Me.t_fZiro2, Me.t_Femail2, Me.t_FAdresa2, Me.t_J_Predal2})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Panel4
        '
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.897089004516602R), Telerik.Reporting.Drawing.Unit.Cm(3.4000000953674316R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5000009536743164R), Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R))
        Me.Panel4.Style.BackgroundColor = System.Drawing.Color.LightGray
        '
        't_FEmriFirmes2
        '
        Me.t_FEmriFirmes2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.998985290527344R), Telerik.Reporting.Drawing.Unit.Mm(-6.3081579071422311E-08R))
        Me.t_FEmriFirmes2.Name = "t_FEmriFirmes2"
        Me.t_FEmriFirmes2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(8.0000009536743164R))
        Me.t_FEmriFirmes2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.t_FEmriFirmes2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.t_FEmriFirmes2.Style.Font.Bold = True
        Me.t_FEmriFirmes2.Style.Font.Name = "Tahoma"
        Me.t_FEmriFirmes2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.t_FEmriFirmes2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FEmriFirmes2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FEmriFirmes2.Value = "TextBox1"
        '
        't_J_Kasier2
        '
        Me.t_J_Kasier2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(73.994819641113281R), Telerik.Reporting.Drawing.Unit.Mm(49.997833251953125R))
        Me.t_J_Kasier2.Name = "t_J_Kasier2"
        Me.t_J_Kasier2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.173847198486328R), Telerik.Reporting.Drawing.Unit.Mm(9.0021677017211914R))
        Me.t_J_Kasier2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.t_J_Kasier2.Style.Font.Bold = True
        Me.t_J_Kasier2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Kasier2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Kasier2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.t_J_Kasier2.Value = "Касиер,"
        '
        't_J_Primil2
        '
        Me.t_J_Primil2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.0000004768371582R), Telerik.Reporting.Drawing.Unit.Mm(49.997833251953125R))
        Me.t_J_Primil2.Name = "t_J_Primil2"
        Me.t_J_Primil2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.173847198486328R), Telerik.Reporting.Drawing.Unit.Mm(9.0021677017211914R))
        Me.t_J_Primil2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.t_J_Primil2.Style.Font.Bold = True
        Me.t_J_Primil2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Primil2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Primil2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.t_J_Primil2.Value = "Примил,"
        '
        'TextBox17
        '
        Me.TextBox17.Format = "{0:N2}"
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(160.42709350585938R), Telerik.Reporting.Drawing.Unit.Mm(37.745063781738281R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143770217895508R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= Fields.Iznos"
        '
        't_J_iznos2
        '
        Me.t_J_iznos2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.0R), Telerik.Reporting.Drawing.Unit.Mm(37.542171478271484R))
        Me.t_J_iznos2.Name = "t_J_iznos2"
        Me.t_J_iznos2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_iznos2.Style.Font.Bold = True
        Me.t_J_iznos2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_iznos2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_iznos2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_iznos2.Value = "Износ :"
        '
        't_J_Opis2
        '
        Me.t_J_Opis2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.17607128620147705R), Telerik.Reporting.Drawing.Unit.Mm(41.001998901367188R))
        Me.t_J_Opis2.Name = "t_J_Opis2"
        Me.t_J_Opis2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(5.795128345489502R))
        Me.t_J_Opis2.Style.Font.Bold = True
        Me.t_J_Opis2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Opis2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Opis2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Opis2.Value = "Опис :"
        '
        'TextBox20
        '
        Me.TextBox20.Format = "{0:d}"
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.603153228759766R), Telerik.Reporting.Drawing.Unit.Mm(41.001998901367188R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(96.319618225097656R), Telerik.Reporting.Drawing.Unit.Mm(5.795128345489502R))
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "= Fields.MatProm_Opis"
        '
        't_J_Klient2
        '
        Me.t_J_Klient2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.17607128620147705R), Telerik.Reporting.Drawing.Unit.Mm(34.91657638549805R))
        Me.t_J_Klient2.Name = "t_J_Klient2"
        Me.t_J_Klient2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(6.0834183692932129R))
        Me.t_J_Klient2.Style.Font.Bold = True
        Me.t_J_Klient2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Klient2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Klient2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Klient2.Value = "Клиент :"
        '
        'TextBox22
        '
        Me.TextBox22.Format = "{0:d}"
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.603153228759766R), Telerik.Reporting.Drawing.Unit.Mm(34.91657638549805R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(96.319618225097656R), Telerik.Reporting.Drawing.Unit.Mm(6.0834183692932129R))
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "= Fields.Klienti"
        '
        't_J_NazivDok2
        '
        Me.t_J_NazivDok2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(59.971904754638672R), Telerik.Reporting.Drawing.Unit.Mm(26.185323715209961R))
        Me.t_J_NazivDok2.Name = "t_J_NazivDok2"
        Me.t_J_NazivDok2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(123.99899291992188R), Telerik.Reporting.Drawing.Unit.Mm(5.8192205429077148R))
        Me.t_J_NazivDok2.Style.Font.Bold = True
        Me.t_J_NazivDok2.Style.Font.Name = "Tahoma"
        Me.t_J_NazivDok2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_J_NazivDok2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_NazivDok2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NazivDok2.Value = "КАСА ИСПЛАТИ"
        '
        't_J_Data2
        '
        Me.t_J_Data2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.17607128620147705R), Telerik.Reporting.Drawing.Unit.Mm(28.037408828735352R))
        Me.t_J_Data2.Name = "t_J_Data2"
        Me.t_J_Data2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Data2.Style.Font.Bold = True
        Me.t_J_Data2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Data2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Data2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Data2.Value = "Датум :"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:d}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.603153228759766R), Telerik.Reporting.Drawing.Unit.Mm(28.037408828735352R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= Fields.MatProm_DataEvd"
        '
        'Panel1
        '
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.17607128620147705R), Telerik.Reporting.Drawing.Unit.Mm(24.000001907348633R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(184.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(1.9065643548965454R))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.17607128620147705R), Telerik.Reporting.Drawing.Unit.Mm(0.00099584786221385002R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.823925018310547R), Telerik.Reporting.Drawing.Unit.Mm(23.99700355529785R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        't_J_EDB2
        '
        Me.t_J_EDB2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.998985290527344R), Telerik.Reporting.Drawing.Unit.Mm(21.999994277954102R))
        Me.t_J_EDB2.Name = "t_J_EDB2"
        Me.t_J_EDB2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.995998382568359R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_J_EDB2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_EDB2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_EDB2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_EDB2.Value = "ЕДБ :"
        '
        'txt_FEDB2
        '
        Me.txt_FEDB2.CanGrow = False
        Me.txt_FEDB2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0718994140625R), Telerik.Reporting.Drawing.Unit.Mm(21.999994277954102R))
        Me.txt_FEDB2.Name = "txt_FEDB2"
        Me.txt_FEDB2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.000011444091797R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
        Me.txt_FEDB2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FEDB2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FEDB2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FEDB2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB2.TextWrap = False
        Me.txt_FEDB2.Value = " "
        '
        't_JDeponent2
        '
        Me.t_JDeponent2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.998985290527344R), Telerik.Reporting.Drawing.Unit.Mm(18.999994277954102R))
        Me.t_JDeponent2.Name = "t_JDeponent2"
        Me.t_JDeponent2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.995998382568359R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_JDeponent2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_JDeponent2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JDeponent2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JDeponent2.Value = "Депонент:"
        '
        't_FDeponent2
        '
        Me.t_FDeponent2.CanGrow = False
        Me.t_FDeponent2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0718994140625R), Telerik.Reporting.Drawing.Unit.Mm(18.999994277954102R))
        Me.t_FDeponent2.Name = "t_FDeponent2"
        Me.t_FDeponent2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.000015258789062R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
        Me.t_FDeponent2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FDeponent2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_FDeponent2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_FDeponent2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_FDeponent2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FDeponent2.TextWrap = False
        Me.t_FDeponent2.Value = " "
        '
        't_JZiro2
        '
        Me.t_JZiro2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.998985290527344R), Telerik.Reporting.Drawing.Unit.Mm(15.999996185302734R))
        Me.t_JZiro2.Name = "t_JZiro2"
        Me.t_JZiro2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.995986938476562R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_JZiro2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_JZiro2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JZiro2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JZiro2.Value = "Ж-сметка:"
        '
        't_fZiro2
        '
        Me.t_fZiro2.CanGrow = False
        Me.t_fZiro2.Format = "{0:###-##########-##}"
        Me.t_fZiro2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0718994140625R), Telerik.Reporting.Drawing.Unit.Mm(15.999996185302734R))
        Me.t_fZiro2.Name = "t_fZiro2"
        Me.t_fZiro2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.000015258789062R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
        Me.t_fZiro2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_fZiro2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_fZiro2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_fZiro2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_fZiro2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_fZiro2.TextWrap = False
        Me.t_fZiro2.Value = " "
        '
        't_Femail2
        '
        Me.t_Femail2.CanGrow = False
        Me.t_Femail2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.973907470703125R), Telerik.Reporting.Drawing.Unit.Mm(12.00001049041748R))
        Me.t_Femail2.Name = "t_Femail2"
        Me.t_Femail2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.9567337036132812R))
        Me.t_Femail2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Femail2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Femail2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Femail2.TextWrap = False
        Me.t_Femail2.Value = " "
        '
        't_FAdresa2
        '
        Me.t_FAdresa2.CanGrow = False
        Me.t_FAdresa2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.998985290527344R), Telerik.Reporting.Drawing.Unit.Mm(8.0000009536743164R))
        Me.t_FAdresa2.Name = "t_FAdresa2"
        Me.t_FAdresa2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.9958348274230957R))
        Me.t_FAdresa2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FAdresa2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FAdresa2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FAdresa2.TextWrap = False
        Me.t_FAdresa2.Value = "=Fields.Mat_Stavki_Out_Rbr"
        '
        't_J_Predal2
        '
        Me.t_J_Predal2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(136.96565246582031R), Telerik.Reporting.Drawing.Unit.Mm(49.997833251953125R))
        Me.t_J_Predal2.Name = "t_J_Predal2"
        Me.t_J_Predal2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.173847198486328R), Telerik.Reporting.Drawing.Unit.Mm(9.0021677017211914R))
        Me.t_J_Predal2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.t_J_Predal2.Style.Font.Bold = True
        Me.t_J_Predal2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Predal2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Predal2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.t_J_Predal2.Value = "Предал,"
        '
        'Mat_EX_RPT_Finansisko_KasaIsplati
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Mat_EX_Print_Faktura"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        cssStyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        cssStyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        cssStyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {cssStyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.499998092651367R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents t_FEmriFirmes As Telerik.Reporting.TextBox
    Friend WithEvents t_FAdresa As Telerik.Reporting.TextBox
    Friend WithEvents t_Femail As Telerik.Reporting.TextBox
    Friend WithEvents t_fZiro As Telerik.Reporting.TextBox
    Friend WithEvents t_JZiro As Telerik.Reporting.TextBox
    Friend WithEvents t_FDeponent As Telerik.Reporting.TextBox
    Friend WithEvents t_JDeponent As Telerik.Reporting.TextBox
    Friend WithEvents txt_FEDB As Telerik.Reporting.TextBox
    Friend WithEvents t_J_EDB As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents txt_DatumOD As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Data As Telerik.Reporting.TextBox
    Friend WithEvents t_J_NazivDok As Telerik.Reporting.TextBox
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Klient As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Opis As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Iznos As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Primil As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Kasier As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Predal As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents t_FEmriFirmes2 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Kasier2 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Primil2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_iznos2 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Opis2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Klient2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_NazivDok2 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Data2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents t_J_EDB2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FEDB2 As Telerik.Reporting.TextBox
    Friend WithEvents t_JDeponent2 As Telerik.Reporting.TextBox
    Friend WithEvents t_FDeponent2 As Telerik.Reporting.TextBox
    Friend WithEvents t_JZiro2 As Telerik.Reporting.TextBox
    Friend WithEvents t_fZiro2 As Telerik.Reporting.TextBox
    Friend WithEvents t_Femail2 As Telerik.Reporting.TextBox
    Friend WithEvents t_FAdresa2 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Predal2 As Telerik.Reporting.TextBox
End Class
