Partial Class Koop_Poedinecno
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart5()

        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()

        'Panel7
        '
        Me.Panel7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox170
        '
        Me.TextBox170.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0999998152256012R), Telerik.Reporting.Drawing.Unit.Cm(0.0999998152256012R))
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.49999988079071045R))
        Me.TextBox170.Value = "Кооперант / Kooperanti :"
        '
        'TextBox171
        '
        Me.TextBox171.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.0999998152256012R))
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.49999988079071045R))
        Me.TextBox171.Value = "Место / Vendi :"
        '
        'TextBox172
        '
        Me.TextBox172.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0999998152256012R), Telerik.Reporting.Drawing.Unit.Cm(0.60019993782043457R))
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5997999906539917R))
        Me.TextBox172.Style.Font.Bold = True
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox172.Value = "=Fields.EMRI"
        '
        'TextBox173
        '
        Me.TextBox173.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.60019993782043457R))
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5997999906539917R))
        Me.TextBox173.Style.Font.Bold = True
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox173.Value = "=Fields.Klient_Vendi"
        '
        'TextBox174
        '
        Me.TextBox174.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.577917098999023R), Telerik.Reporting.Drawing.Unit.Cm(3.6945838928222656R))
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.799699783325195R), Telerik.Reporting.Drawing.Unit.Cm(0.5002003908157349R))
        Me.TextBox174.Value = "=Fields.Art_Emri"
        '
        'TextBox175
        '
        Me.TextBox175.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.979583263397217R), Telerik.Reporting.Drawing.Unit.Cm(3.6945838928222656R))
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5002003908157349R))
        Me.TextBox175.Value = "Artikulli / Артикал :"
        '
        'TextBox176
        '
        Me.TextBox176.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.783541679382324R), Telerik.Reporting.Drawing.Unit.Cm(4.197292327880859R))
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6645210981369019R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox176.Style.Font.Bold = True
        Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.Value = "=Fields.Koop_Godina"
        '
        'TextBox177
        '
        Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.783541679382324R), Telerik.Reporting.Drawing.Unit.Cm(3.6945838928222656R))
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6645210981369019R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox177.Style.Font.Bold = True
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "=Fields.Koop_Mesec"
        '
        'TextBox178
        '
        Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R), Telerik.Reporting.Drawing.Unit.Cm(3.6945838928222656R))
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(1.0002003908157349R))
        Me.TextBox178.Value = "Raport për muajin :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Извештај за месец :"
        '
        'TextBox179
        '
        Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(123.29583740234375R), Telerik.Reporting.Drawing.Unit.Mm(15.508338928222656R))
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.978269577026367R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "SWIFT:"
        '
        't_FSwift2
        '
        Me.t_FSwift2.CanGrow = False
        Me.t_FSwift2.Format = "{0:###-##########-##}"
        Me.t_FSwift2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(146.31459045410156R), Telerik.Reporting.Drawing.Unit.Mm(15.508338928222656R))
        Me.t_FSwift2.Name = "t_FSwift2"
        Me.t_FSwift2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.998992919921875R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
        Me.t_FSwift2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FSwift2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_FSwift2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_FSwift2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_FSwift2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FSwift2.TextWrap = False
        Me.t_FSwift2.Value = " "
        '
        't_FIban2
        '
        Me.t_FIban2.CanGrow = False
        Me.t_FIban2.Format = "{0:###-##########-##}"
        Me.t_FIban2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(146.31459045410156R), Telerik.Reporting.Drawing.Unit.Mm(12.597922325134277R))
        Me.t_FIban2.Name = "t_FIban2"
        Me.t_FIban2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.998992919921875R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
        Me.t_FIban2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FIban2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_FIban2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_FIban2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_FIban2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FIban2.TextWrap = False
        Me.t_FIban2.Value = " "
        '
        'TextBox182
        '
        Me.TextBox182.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(123.29583740234375R), Telerik.Reporting.Drawing.Unit.Mm(12.597922325134277R))
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.996000289916992R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.Value = "IBAN :"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(6.3499999046325684R), Telerik.Reporting.Drawing.Unit.Mm(0.69167286157608032R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(36.999996185302734R), Telerik.Reporting.Drawing.Unit.Mm(20.974849700927734R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox183
        '
        Me.TextBox183.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(58.208332061767578R), Telerik.Reporting.Drawing.Unit.Mm(18.418756484985352R))
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "ЕДБ :"
        '
        'txt_FEDB2
        '
        Me.txt_FEDB2.CanGrow = False
        Me.txt_FEDB2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(91.28125R), Telerik.Reporting.Drawing.Unit.Mm(18.418756484985352R))
        Me.txt_FEDB2.Name = "txt_FEDB2"
        Me.txt_FEDB2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.0000114440918R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
        Me.txt_FEDB2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FEDB2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FEDB2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FEDB2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB2.TextWrap = False
        Me.txt_FEDB2.Value = " "
        '
        'TextBox185
        '
        Me.TextBox185.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(58.208332061767578R), Telerik.Reporting.Drawing.Unit.Mm(15.508338928222656R))
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "Депонент:"
        '
        't_FDeponent2
        '
        Me.t_FDeponent2.CanGrow = False
        Me.t_FDeponent2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(91.28125R), Telerik.Reporting.Drawing.Unit.Mm(15.508338928222656R))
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
        'TextBox187
        '
        Me.TextBox187.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(58.208332061767578R), Telerik.Reporting.Drawing.Unit.Mm(12.597922325134277R))
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99598693847656R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.Value = "Ж-сметка:"
        '
        't_fZiro2
        '
        Me.t_fZiro2.CanGrow = False
        Me.t_fZiro2.Format = "{0:###-##########-##}"
        Me.t_fZiro2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(91.28125R), Telerik.Reporting.Drawing.Unit.Mm(12.597922325134277R))
        Me.t_fZiro2.Name = "t_fZiro2"
        Me.t_fZiro2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
        Me.t_fZiro2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_fZiro2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.t_fZiro2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.t_fZiro2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.t_fZiro2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_fZiro2.TextWrap = False
        Me.t_fZiro2.Value = " "
        '
        't_FAdresa2
        '
        Me.t_FAdresa2.CanGrow = False
        Me.t_FAdresa2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(58.208332061767578R), Telerik.Reporting.Drawing.Unit.Mm(8.6291723251342773R))
        Me.t_FAdresa2.Name = "t_FAdresa2"
        Me.t_FAdresa2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.9958348274230957R))
        Me.t_FAdresa2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FAdresa2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FAdresa2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FAdresa2.TextWrap = False
        Me.t_FAdresa2.Value = "t_FAdresa"
        '
        't_FEmriFirmes2
        '
        Me.t_FEmriFirmes2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(58.208332061767578R), Telerik.Reporting.Drawing.Unit.Mm(0.69167286157608032R))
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
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(1.8520833253860474R), Telerik.Reporting.Drawing.Unit.Mm(0.00099988514557480812R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(36.999996185302734R), Telerik.Reporting.Drawing.Unit.Mm(20.974849700927734R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        't_FAdresa
        '
        Me.t_FAdresa.CanGrow = False
        Me.t_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(53.854087829589844R), Telerik.Reporting.Drawing.Unit.Mm(8.0019979476928711R))
        Me.t_FAdresa.Name = "t_FAdresa"
        Me.t_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(3.9958348274230957R))
        Me.t_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_FAdresa.TextWrap = False
        Me.t_FAdresa.Value = " "
        '
        't_fZiro
        '
        Me.t_fZiro.CanGrow = False
        Me.t_fZiro.Format = "{0:###-##########-##}"
        Me.t_fZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.852081298828125R), Telerik.Reporting.Drawing.Unit.Mm(11.99982738494873R))
        Me.t_fZiro.Name = "t_fZiro"
        Me.t_fZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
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
        Me.t_JZiro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(53.854087829589844R), Telerik.Reporting.Drawing.Unit.Mm(11.99982738494873R))
        Me.t_JZiro.Name = "t_JZiro"
        Me.t_JZiro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99598693847656R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_JZiro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_JZiro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_JZiro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_JZiro.Value = "Ж-сметка:"
        '
        't_FDeponent
        '
        Me.t_FDeponent.CanGrow = False
        Me.t_FDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.852081298828125R), Telerik.Reporting.Drawing.Unit.Mm(14.993851661682129R))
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
        Me.t_JDeponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(53.854087829589844R), Telerik.Reporting.Drawing.Unit.Mm(14.993851661682129R))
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
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(86.852081298828125R), Telerik.Reporting.Drawing.Unit.Mm(17.985849380493164R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.0000114440918R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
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
        Me.t_J_EDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(53.854087829589844R), Telerik.Reporting.Drawing.Unit.Mm(17.985849380493164R))
        Me.t_J_EDB.Name = "t_J_EDB"
        Me.t_J_EDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(32.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_J_EDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_EDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_EDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_EDB.Value = "ЕДБ :"
        '
        't_FEmriFirmes
        '
        Me.t_FEmriFirmes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(53.854087829589844R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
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
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(118.8541030883789R), Telerik.Reporting.Drawing.Unit.Mm(11.999832153320312R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.996000289916992R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "IBAN :"
        '
        't_FIban
        '
        Me.t_FIban.CanGrow = False
        Me.t_FIban.Format = "{0:###-##########-##}"
        Me.t_FIban.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(141.85208129882812R), Telerik.Reporting.Drawing.Unit.Mm(11.999832153320312R))
        Me.t_FIban.Name = "t_FIban"
        Me.t_FIban.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.998992919921875R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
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
        Me.t_FSwift.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(141.8551025390625R), Telerik.Reporting.Drawing.Unit.Mm(14.991832733154297R))
        Me.t_FSwift.Name = "t_FSwift"
        Me.t_FSwift.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.998992919921875R), Telerik.Reporting.Drawing.Unit.Mm(2.9900000095367432R))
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
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(118.8541030883789R), Telerik.Reporting.Drawing.Unit.Mm(14.991832733154297R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22.978269577026367R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "SWIFT:"
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        '
        'Koop_Poedinecno
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Mat_EX_Print_Faktura"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.521459579467773R)
        CType(Me.Koop_Detal_Odbitoci1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
