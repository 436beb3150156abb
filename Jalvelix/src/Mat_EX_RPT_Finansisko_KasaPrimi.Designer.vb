Partial Class Mat_EX_RPT_Finansisko_KasaPrimi

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.t_J_Iznos = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.t_FEmriFirmes = New Telerik.Reporting.TextBox()
        Me.t_FAdresa = New Telerik.Reporting.TextBox()
        Me.t_Femail = New Telerik.Reporting.TextBox()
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
        Me.t_J_Primil = New Telerik.Reporting.TextBox()
        Me.t_J_Kasier = New Telerik.Reporting.TextBox()
        Me.t_J_Predal = New Telerik.Reporting.TextBox()
        Me.txt_KasaBr = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txt_KasaBr1 = New Telerik.Reporting.TextBox()
        Me.t_J_Predal2 = New Telerik.Reporting.TextBox()
        Me.t_J_Kasier2 = New Telerik.Reporting.TextBox()
        Me.t_J_Primil2 = New Telerik.Reporting.TextBox()
        Me.t_J_Opis2 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.t_J_Klient2 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.t_J_NazivDok2 = New Telerik.Reporting.TextBox()
        Me.t_J_Data2 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.t_J_EDB2 = New Telerik.Reporting.TextBox()
        Me.txt_FEDB2 = New Telerik.Reporting.TextBox()
        Me.t_JDeponent2 = New Telerik.Reporting.TextBox()
        Me.t_FDeponent2 = New Telerik.Reporting.TextBox()
        Me.t_Femail2 = New Telerik.Reporting.TextBox()
        Me.t_FAdresa2 = New Telerik.Reporting.TextBox()
        Me.t_FEmriFirmes2 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.t_J_Iznos2 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.49999907612800598R)
        Me.detail.Name = "detail"
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.3000001907348633R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.t_FEmriFirmes, Me.t_FAdresa, Me.t_Femail, Me.t_FDeponent, Me.t_JDeponent, Me.txt_FEDB, Me.t_J_EDB, Me.PictureBox1, Me.Panel3, Me.txt_DatumOD, Me.t_J_Data, Me.t_J_NazivDok, Me.TextBox4, Me.t_J_Klient, Me.TextBox5, Me.t_J_Opis, Me.t_J_Primil, Me.t_J_Kasier, Me.t_J_Predal, Me.txt_KasaBr})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Iznos, Me.TextBox8, Me.TextBox2})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.700200080871582R), Telerik.Reporting.Drawing.Unit.Cm(3.4000000953674316R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.7998008728027344R), Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R))
        Me.Panel2.Style.BackgroundColor = System.Drawing.Color.LightGray
        '
        't_J_Iznos
        '
        Me.t_J_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9688935279846191R), Telerik.Reporting.Drawing.Unit.Mm(2.9999997615814209R))
        Me.t_J_Iznos.Name = "t_J_Iznos"
        Me.t_J_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.029108047485352R), Telerik.Reporting.Drawing.Unit.Mm(6.0009999275207525R))
        Me.t_J_Iznos.Style.Font.Bold = True
        Me.t_J_Iznos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Iznos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Iznos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Iznos.Value = "Износ :"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N0}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.000005722045898R), Telerik.Reporting.Drawing.Unit.Mm(3.8245079517364502R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.996028900146484R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.Iznos"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(50.998004913330078R), Telerik.Reporting.Drawing.Unit.Mm(6.0000052452087402R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9989681243896484R), Telerik.Reporting.Drawing.Unit.Mm(3.9697446823120117R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "den."
        '
        't_FEmriFirmes
        '
        Me.t_FEmriFirmes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.0020065307617R), Telerik.Reporting.Drawing.Unit.Mm(-1.6821755366436264E-07R))
        Me.t_FEmriFirmes.Name = "t_FEmriFirmes"
        Me.t_FEmriFirmes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(8.0000009536743164R))
        Me.t_FEmriFirmes.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_FEmriFirmes.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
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
        Me.t_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.0020065307617R), Telerik.Reporting.Drawing.Unit.Mm(8.9989986419677734R))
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
        Me.t_Femail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.005020141601562R), Telerik.Reporting.Drawing.Unit.Mm(12.998998641967773R))
        Me.t_Femail.Name = "t_Femail"
        Me.t_Femail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.9567337036132812R))
        Me.t_Femail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Femail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Femail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_Femail.TextWrap = False
        Me.t_Femail.Value = " "
        '
        't_FDeponent
        '
        Me.t_FDeponent.CanGrow = False
        Me.t_FDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(98.0R), Telerik.Reporting.Drawing.Unit.Mm(17.0R))
        Me.t_FDeponent.Name = "t_FDeponent"
        Me.t_FDeponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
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
        Me.t_JDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(65.0020065307617R), Telerik.Reporting.Drawing.Unit.Mm(17.0R))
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
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.99800109863281R), Telerik.Reporting.Drawing.Unit.Mm(17.002016067504883R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001144409179R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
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
        Me.t_J_EDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(131.42813110351562R), Telerik.Reporting.Drawing.Unit.Mm(17.002016067504883R))
        Me.t_J_EDB.Name = "t_J_EDB"
        Me.t_J_EDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.567874908447266R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_J_EDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_EDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_EDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_EDB.Value = "ЕДБ :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0009998851455748081R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.000003814697266R), Telerik.Reporting.Drawing.Unit.Mm(19.98800277709961R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Panel3
        '
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(20.0R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(184.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(1.9065643548965454R))
        Me.Panel3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        '
        'txt_DatumOD
        '
        Me.txt_DatumOD.Format = "{0:d}"
        Me.txt_DatumOD.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.603153228759766R), Telerik.Reporting.Drawing.Unit.Mm(25.82122230529785R))
        Me.txt_DatumOD.Name = "txt_DatumOD"
        Me.txt_DatumOD.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.txt_DatumOD.Style.Font.Bold = True
        Me.txt_DatumOD.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_DatumOD.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DatumOD.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DatumOD.Value = "= Fields.MatProm_DataEvd"
        '
        't_J_Data
        '
        Me.t_J_Data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(25.82122230529785R))
        Me.t_J_Data.Name = "t_J_Data"
        Me.t_J_Data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_J_Data.Style.Font.Bold = True
        Me.t_J_Data.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Data.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Data.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Data.Value = "Датум :"
        '
        't_J_NazivDok
        '
        Me.t_J_NazivDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(60.179080963134766R), Telerik.Reporting.Drawing.Unit.Mm(23.999998092651367R))
        Me.t_J_NazivDok.Name = "t_J_NazivDok"
        Me.t_J_NazivDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(89.816917419433594R), Telerik.Reporting.Drawing.Unit.Mm(5.8192205429077148R))
        Me.t_J_NazivDok.Style.Font.Bold = True
        Me.t_J_NazivDok.Style.Font.Name = "Tahoma"
        Me.t_J_NazivDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_J_NazivDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_NazivDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NazivDok.Value = "КАСА ПРИМИ"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0:d}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.603153228759766R), Telerik.Reporting.Drawing.Unit.Mm(32.0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(96.319618225097656R), Telerik.Reporting.Drawing.Unit.Mm(8.0000028610229492R))
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.Klienti"
        '
        't_J_Klient
        '
        Me.t_J_Klient.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(32.0R))
        Me.t_J_Klient.Name = "t_J_Klient"
        Me.t_J_Klient.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(9.9970006942749023R))
        Me.t_J_Klient.Style.Font.Bold = True
        Me.t_J_Klient.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Klient.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Klient.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Klient.Value = "Клиент :"
        '
        'TextBox5
        '
        Me.TextBox5.Format = "{0:d}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.680389404296875R), Telerik.Reporting.Drawing.Unit.Mm(40.002002716064453R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(96.319618225097656R), Telerik.Reporting.Drawing.Unit.Mm(6.9969954490661621R))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.MatProm_Opis"
        '
        't_J_Opis
        '
        Me.t_J_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(40.002002716064453R))
        Me.t_J_Opis.Name = "t_J_Opis"
        Me.t_J_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(6.9969954490661621R))
        Me.t_J_Opis.Style.Font.Bold = True
        Me.t_J_Opis.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Opis.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Opis.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Opis.Value = "Опис :"
        '
        't_J_Primil
        '
        Me.t_J_Primil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(7.0000004768371582R), Telerik.Reporting.Drawing.Unit.Mm(50.999000549316406R))
        Me.t_J_Primil.Name = "t_J_Primil"
        Me.t_J_Primil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.173847198486328R), Telerik.Reporting.Drawing.Unit.Mm(9.0009994506835938R))
        Me.t_J_Primil.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Primil.Style.Font.Bold = True
        Me.t_J_Primil.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Primil.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Primil.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.t_J_Primil.Value = "Примил,"
        '
        't_J_Kasier
        '
        Me.t_J_Kasier.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(74.0R), Telerik.Reporting.Drawing.Unit.Mm(50.999000549316406R))
        Me.t_J_Kasier.Name = "t_J_Kasier"
        Me.t_J_Kasier.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.173847198486328R), Telerik.Reporting.Drawing.Unit.Mm(9.0009994506835938R))
        Me.t_J_Kasier.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Kasier.Style.Font.Bold = True
        Me.t_J_Kasier.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Kasier.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Kasier.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.t_J_Kasier.Value = "Касиер,"
        '
        't_J_Predal
        '
        Me.t_J_Predal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(137.0R), Telerik.Reporting.Drawing.Unit.Mm(50.999000549316406R))
        Me.t_J_Predal.Name = "t_J_Predal"
        Me.t_J_Predal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.173847198486328R), Telerik.Reporting.Drawing.Unit.Mm(9.0009994506835938R))
        Me.t_J_Predal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Predal.Style.Font.Bold = True
        Me.t_J_Predal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Predal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Predal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.t_J_Predal.Value = "Предал,"
        '
        'txt_KasaBr
        '
        Me.txt_KasaBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.99798583984375R), Telerik.Reporting.Drawing.Unit.Mm(23.999998092651367R))
        Me.txt_KasaBr.Name = "txt_KasaBr"
        Me.txt_KasaBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.822921752929688R), Telerik.Reporting.Drawing.Unit.Mm(5.8192205429077148R))
        Me.txt_KasaBr.Style.Font.Bold = True
        Me.txt_KasaBr.Style.Font.Name = "Tahoma"
        Me.txt_KasaBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txt_KasaBr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KasaBr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KasaBr.Value = " "
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.1000018119812012R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_KasaBr1, Me.t_J_Predal2, Me.t_J_Kasier2, Me.t_J_Primil2, Me.t_J_Opis2, Me.TextBox10, Me.t_J_Klient2, Me.TextBox12, Me.t_J_NazivDok2, Me.t_J_Data2, Me.TextBox15, Me.Panel1, Me.PictureBox2, Me.t_J_EDB2, Me.txt_FEDB2, Me.t_JDeponent2, Me.t_FDeponent2, Me.t_Femail2, Me.t_FAdresa2, Me.t_FEmriFirmes2, Me.Panel4})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txt_KasaBr1
        '
        Me.txt_KasaBr1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.07814025878906R), Telerik.Reporting.Drawing.Unit.Mm(23.813501358032227R))
        Me.txt_KasaBr1.Name = "txt_KasaBr1"
        Me.txt_KasaBr1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.822921752929688R), Telerik.Reporting.Drawing.Unit.Mm(5.8192205429077148R))
        Me.txt_KasaBr1.Style.Font.Bold = True
        Me.txt_KasaBr1.Style.Font.Name = "Tahoma"
        Me.txt_KasaBr1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txt_KasaBr1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_KasaBr1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_KasaBr1.Value = " "
        '
        't_J_Predal2
        '
        Me.t_J_Predal2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(136.11355590820312R), Telerik.Reporting.Drawing.Unit.Mm(50.800998687744141R))
        Me.t_J_Predal2.Name = "t_J_Predal2"
        Me.t_J_Predal2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.173847198486328R), Telerik.Reporting.Drawing.Unit.Mm(9.0009994506835938R))
        Me.t_J_Predal2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Predal2.Style.Font.Bold = True
        Me.t_J_Predal2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Predal2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Predal2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.t_J_Predal2.Value = "Предал,"
        '
        't_J_Kasier2
        '
        Me.t_J_Kasier2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(73.1427230834961R), Telerik.Reporting.Drawing.Unit.Mm(50.800998687744141R))
        Me.t_J_Kasier2.Name = "t_J_Kasier2"
        Me.t_J_Kasier2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.173847198486328R), Telerik.Reporting.Drawing.Unit.Mm(9.0009994506835938R))
        Me.t_J_Kasier2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Kasier2.Style.Font.Bold = True
        Me.t_J_Kasier2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Kasier2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Kasier2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.t_J_Kasier2.Value = "Касиер,"
        '
        't_J_Primil2
        '
        Me.t_J_Primil2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(6.2031416893005371R), Telerik.Reporting.Drawing.Unit.Mm(50.800998687744141R))
        Me.t_J_Primil2.Name = "t_J_Primil2"
        Me.t_J_Primil2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.173847198486328R), Telerik.Reporting.Drawing.Unit.Mm(9.0009994506835938R))
        Me.t_J_Primil2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_J_Primil2.Style.Font.Bold = True
        Me.t_J_Primil2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Primil2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Primil2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.t_J_Primil2.Value = "Примил,"
        '
        't_J_Opis2
        '
        Me.t_J_Opis2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(39.953083038330078R))
        Me.t_J_Opis2.Name = "t_J_Opis2"
        Me.t_J_Opis2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(6.9969954490661621R))
        Me.t_J_Opis2.Style.Font.Bold = True
        Me.t_J_Opis2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Opis2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Opis2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Opis2.Value = "Опис :"
        '
        'TextBox10
        '
        Me.TextBox10.Format = "{0:d}"
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(29.751058578491211R), Telerik.Reporting.Drawing.Unit.Mm(39.953083038330078R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(96.319618225097656R), Telerik.Reporting.Drawing.Unit.Mm(6.9969954490661621R))
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= Fields.MatProm_Opis"
        '
        't_J_Klient2
        '
        Me.t_J_Klient2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(31.750999450683594R))
        Me.t_J_Klient2.Name = "t_J_Klient2"
        Me.t_J_Klient2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(9.9970006942749023R))
        Me.t_J_Klient2.Style.Font.Bold = True
        Me.t_J_Klient2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Klient2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Klient2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Klient2.Value = "Клиент :"
        '
        'TextBox12
        '
        Me.TextBox12.Format = "{0:d}"
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(29.751058578491211R), Telerik.Reporting.Drawing.Unit.Mm(31.750999450683594R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(96.319618225097656R), Telerik.Reporting.Drawing.Unit.Mm(8.0000028610229492R))
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= Fields.Klienti"
        '
        't_J_NazivDok2
        '
        Me.t_J_NazivDok2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(59.384391784667969R), Telerik.Reporting.Drawing.Unit.Mm(23.813501358032227R))
        Me.t_J_NazivDok2.Name = "t_J_NazivDok2"
        Me.t_J_NazivDok2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(89.816917419433594R), Telerik.Reporting.Drawing.Unit.Mm(5.8192205429077148R))
        Me.t_J_NazivDok2.Style.Font.Bold = True
        Me.t_J_NazivDok2.Style.Font.Name = "Tahoma"
        Me.t_J_NazivDok2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_J_NazivDok2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_NazivDok2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NazivDok2.Value = "КАСА ПРИМИ"
        '
        't_J_Data2
        '
        Me.t_J_Data2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(25.665584564208984R))
        Me.t_J_Data2.Name = "t_J_Data2"
        Me.t_J_Data2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(28.998001098632812R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.t_J_Data2.Style.Font.Bold = True
        Me.t_J_Data2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Data2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Data2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Data2.Value = "Датум :"
        '
        'TextBox15
        '
        Me.TextBox15.Format = "{0:d}"
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(29.751058578491211R), Telerik.Reporting.Drawing.Unit.Mm(25.665584564208984R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.143762588500977R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= Fields.MatProm_DataEvd"
        '
        'Panel1
        '
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(19.844751358032227R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(184.00201416015625R), Telerik.Reporting.Drawing.Unit.Mm(1.9065643548965454R))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.000003814697266R), Telerik.Reporting.Drawing.Unit.Mm(19.98800277709961R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        't_J_EDB2
        '
        Me.t_J_EDB2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(130.55731201171875R), Telerik.Reporting.Drawing.Unit.Mm(16.934333801269531R))
        Me.t_J_EDB2.Name = "t_J_EDB2"
        Me.t_J_EDB2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18.567874908447266R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_J_EDB2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_EDB2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_EDB2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_EDB2.Value = "ЕДБ :"
        '
        'txt_FEDB2
        '
        Me.txt_FEDB2.CanGrow = False
        Me.txt_FEDB2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(149.07814025878906R), Telerik.Reporting.Drawing.Unit.Mm(16.934333801269531R))
        Me.txt_FEDB2.Name = "txt_FEDB2"
        Me.txt_FEDB2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001144409179R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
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
        Me.t_JDeponent2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.146888732910156R), Telerik.Reporting.Drawing.Unit.Mm(16.934333801269531R))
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
        Me.t_FDeponent2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(97.219802856445312R), Telerik.Reporting.Drawing.Unit.Mm(16.934333801269531R))
        Me.t_FDeponent2.Name = "t_FDeponent2"
        Me.t_FDeponent2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
        Me.t_FDeponent2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FDeponent2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_FDeponent2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_FDeponent2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_FDeponent2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FDeponent2.TextWrap = False
        Me.t_FDeponent2.Value = " "
        '
        't_Femail2
        '
        Me.t_Femail2.CanGrow = False
        Me.t_Femail2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.146888732910156R), Telerik.Reporting.Drawing.Unit.Mm(12.965583801269531R))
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
        Me.t_FAdresa2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.146888732910156R), Telerik.Reporting.Drawing.Unit.Mm(8.996834754943848R))
        Me.t_FAdresa2.Name = "t_FAdresa2"
        Me.t_FAdresa2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.9958348274230957R))
        Me.t_FAdresa2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FAdresa2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FAdresa2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FAdresa2.TextWrap = False
        Me.t_FAdresa2.Value = "=Fields.Mat_Stavki_Out_Rbr"
        '
        't_FEmriFirmes2
        '
        Me.t_FEmriFirmes2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.146888732910156R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.t_FEmriFirmes2.Name = "t_FEmriFirmes2"
        Me.t_FEmriFirmes2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(8.0000009536743164R))
        Me.t_FEmriFirmes2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_FEmriFirmes2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.t_FEmriFirmes2.Style.Font.Bold = True
        Me.t_FEmriFirmes2.Style.Font.Name = "Tahoma"
        Me.t_FEmriFirmes2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(13.0R)
        Me.t_FEmriFirmes2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FEmriFirmes2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FEmriFirmes2.Value = "TextBox1"
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Iznos2, Me.TextBox24, Me.TextBox25})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.632397651672363R), Telerik.Reporting.Drawing.Unit.Cm(3.3867666721343994R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.7998008728027344R), Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R))
        Me.Panel4.Style.BackgroundColor = System.Drawing.Color.LightGray
        '
        't_J_Iznos2
        '
        Me.t_J_Iznos2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.9688935279846191R), Telerik.Reporting.Drawing.Unit.Mm(2.9999997615814209R))
        Me.t_J_Iznos2.Name = "t_J_Iznos2"
        Me.t_J_Iznos2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.029108047485352R), Telerik.Reporting.Drawing.Unit.Mm(6.0009999275207525R))
        Me.t_J_Iznos2.Style.Font.Bold = True
        Me.t_J_Iznos2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Iznos2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Iznos2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Iznos2.Value = "Износ :"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N0}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(26.000005722045898R), Telerik.Reporting.Drawing.Unit.Mm(3.8245079517364502R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.996028900146484R), Telerik.Reporting.Drawing.Unit.Mm(3.9979994297027588R))
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "= Fields.Iznos"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(50.998004913330078R), Telerik.Reporting.Drawing.Unit.Mm(6.0000052452087402R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(6.9989681243896484R), Telerik.Reporting.Drawing.Unit.Mm(3.9697446823120117R))
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "den."
        '
        'Mat_EX_RPT_Finansisko_KasaPrimi
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Mat_EX_Print_Faktura"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.500001907348633R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents t_FEmriFirmes As Telerik.Reporting.TextBox
    Friend WithEvents t_FAdresa As Telerik.Reporting.TextBox
    Friend WithEvents t_Femail As Telerik.Reporting.TextBox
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
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_KasaBr As Telerik.Reporting.TextBox
    Friend WithEvents txt_KasaBr1 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Predal2 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Kasier2 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Primil2 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Opis2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Klient2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_NazivDok2 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Data2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents t_J_EDB2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FEDB2 As Telerik.Reporting.TextBox
    Friend WithEvents t_JDeponent2 As Telerik.Reporting.TextBox
    Friend WithEvents t_FDeponent2 As Telerik.Reporting.TextBox
    Friend WithEvents t_Femail2 As Telerik.Reporting.TextBox
    Friend WithEvents t_FAdresa2 As Telerik.Reporting.TextBox
    Friend WithEvents t_FEmriFirmes2 As Telerik.Reporting.TextBox
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents t_J_Iznos2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
End Class
