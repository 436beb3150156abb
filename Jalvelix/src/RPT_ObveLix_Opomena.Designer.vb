Partial Class RPT_ObveLix_Opomena
    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RPT_ObveLix_Opomena))
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.t_Emri = New Telerik.Reporting.TextBox()
        Me.t_Ulica = New Telerik.Reporting.TextBox()
        Me.t_Stan = New Telerik.Reporting.TextBox()
        Me.t_Posta = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.t_datumdolg = New Telerik.Reporting.TextBox()
        Me.t_datumDolgDo = New Telerik.Reporting.TextBox()
        Me.t_Klientbr = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.t_datumOd = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.t_borxh1 = New Telerik.Reporting.TextBox()
        Me.t_borxh2 = New Telerik.Reporting.TextBox()
        Me.t_datumdo = New Telerik.Reporting.TextBox()
        Me.t_klientbr2 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.potpis = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.pecat = New Telerik.Reporting.PictureBox()
        Me.RPTSQL = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.1996998786926267R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(1.5995995998382568R))
        Me.PictureBox1.MimeType = "image/png"
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1999988555908203R), Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox1.Value = CType(resources.GetObject("PictureBox1.Value"), Object)
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(16.171846389770508R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_Emri, Me.t_Ulica, Me.t_Stan, Me.t_Posta, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.t_datumdolg, Me.t_datumDolgDo, Me.t_Klientbr, Me.TextBox2, Me.TextBox3, Me.t_datumOd, Me.TextBox5, Me.t_borxh1, Me.t_borxh2, Me.t_datumdo, Me.t_klientbr2, Me.TextBox13, Me.TextBox14})
        Me.detail.Name = "detail"
        '
        't_Emri
        '
        Me.t_Emri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.89989984035491943R))
        Me.t_Emri.Name = "t_Emri"
        Me.t_Emri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.900000572204588R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.t_Emri.Style.Font.Bold = True
        Me.t_Emri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_Emri.Value = " "
        '
        't_Ulica
        '
        Me.t_Ulica.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(1.4998997449874878R))
        Me.t_Ulica.Name = "t_Ulica"
        Me.t_Ulica.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.900000572204588R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.t_Ulica.Style.Font.Bold = True
        Me.t_Ulica.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_Ulica.Value = " "
        '
        't_Stan
        '
        Me.t_Stan.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(2.0998997688293457R))
        Me.t_Stan.Name = "t_Stan"
        Me.t_Stan.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.900000572204588R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.t_Stan.Style.Font.Bold = True
        Me.t_Stan.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_Stan.Value = " "
        '
        't_Posta
        '
        Me.t_Posta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(2.699899673461914R))
        Me.t_Posta.Name = "t_Posta"
        Me.t_Posta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.900000572204588R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.t_Posta.Style.Font.Bold = True
        Me.t_Posta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_Posta.Value = " "
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8000001311302185R), Telerik.Reporting.Drawing.Unit.Cm(0.29989984631538391R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.50030052661895752R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox6.Value = "ДО :"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(3.6998999118804932R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899997711181641R), Telerik.Reporting.Drawing.Unit.Cm(0.59999996423721313R))
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "ОПОМЕНА ЗА ДОЛГ"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(5.3999004364013672R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899997711181641R), Telerik.Reporting.Drawing.Unit.Cm(2.2000002861022949R))
        Me.TextBox8.Value = resources.GetString("TextBox8.Value")
        '
        't_datumdolg
        '
        Me.t_datumdolg.CanGrow = False
        Me.t_datumdolg.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(7.6001005172729492R))
        Me.t_datumdolg.Name = "t_datumdolg"
        Me.t_datumdolg.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999992847442627R), Telerik.Reporting.Drawing.Unit.Cm(0.50010085105896R))
        Me.t_datumdolg.Value = "- на ден" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        't_datumDolgDo
        '
        Me.t_datumDolgDo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(8.699899673461914R))
        Me.t_datumDolgDo.Name = "t_datumDolgDo"
        Me.t_datumDolgDo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899997711181641R), Telerik.Reporting.Drawing.Unit.Cm(1.4003000259399414R))
        Me.t_datumDolgDo.Value = resources.GetString("t_datumDolgDo.Value")
        '
        't_Klientbr
        '
        Me.t_Klientbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(11.199899673461914R))
        Me.t_Klientbr.Name = "t_Klientbr"
        Me.t_Klientbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.899997711181641R), Telerik.Reporting.Drawing.Unit.Cm(4.5002989768981934R))
        Me.t_Klientbr.Value = resources.GetString("t_Klientbr.Value")
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(8.1004018783569336R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000002145767212R), Telerik.Reporting.Drawing.Unit.Cm(0.49979943037033081R))
        Me.TextBox2.Value = "- изнесува" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.1003994941711426R), Telerik.Reporting.Drawing.Unit.Cm(7.6001005172729492R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999993562698364R), Telerik.Reporting.Drawing.Unit.Cm(0.50010079145431519R))
        Me.TextBox3.Value = "година,"
        '
        't_datumOd
        '
        Me.t_datumOd.CanGrow = False
        Me.t_datumOd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.1001992225646973R), Telerik.Reporting.Drawing.Unit.Cm(7.6001005172729492R))
        Me.t_datumOd.Name = "t_datumOd"
        Me.t_datumOd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.50010079145431519R))
        Me.t_datumOd.Style.Font.Bold = True
        Me.t_datumOd.Value = "88.88.8888"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.2000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(8.1004018783569336R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7003976106643677R), Telerik.Reporting.Drawing.Unit.Cm(0.49979910254478455R))
        Me.TextBox5.Value = "денари."
        '
        't_borxh1
        '
        Me.t_borxh1.CanGrow = False
        Me.t_borxh1.Format = "{0:N0}"
        Me.t_borxh1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.6002001762390137R), Telerik.Reporting.Drawing.Unit.Cm(8.1004018783569336R))
        Me.t_borxh1.Name = "t_borxh1"
        Me.t_borxh1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5996003150939941R), Telerik.Reporting.Drawing.Unit.Cm(0.49979910254478455R))
        Me.t_borxh1.Style.Font.Bold = True
        Me.t_borxh1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_borxh1.Value = "888.888"
        '
        't_borxh2
        '
        Me.t_borxh2.CanGrow = False
        Me.t_borxh2.Format = "{0:N0}"
        Me.t_borxh2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(8.699899673461914R))
        Me.t_borxh2.Name = "t_borxh2"
        Me.t_borxh2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5996003150939941R), Telerik.Reporting.Drawing.Unit.Cm(0.40030097961425781R))
        Me.t_borxh2.Style.Font.Bold = True
        Me.t_borxh2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_borxh2.Value = "888.888"
        '
        't_datumdo
        '
        Me.t_datumdo.CanGrow = False
        Me.t_datumdo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(9.1001996994018555R))
        Me.t_datumdo.Name = "t_datumdo"
        Me.t_datumdo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.40030097961425781R))
        Me.t_datumdo.Style.Font.Bold = True
        Me.t_datumdo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_datumdo.Value = "88.88.8888"
        '
        't_klientbr2
        '
        Me.t_klientbr2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(13.200201034545898R))
        Me.t_klientbr2.Name = "t_klientbr2"
        Me.t_klientbr2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7996015548706055R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.t_klientbr2.Style.Font.Bold = True
        Me.t_klientbr2.Value = "888888"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(10.300200462341309R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox13.Value = "Шпаркасе Банка АД Скопје"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.30019998550415R), Telerik.Reporting.Drawing.Unit.Cm(10.300200462341309R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Value = "250-0000000001-01"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.6283540725708008R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.potpis, Me.TextBox1, Me.pecat})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'potpis
        '
        Me.potpis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.72835344076156616R))
        Me.potpis.MimeType = ""
        Me.potpis.Name = "potpis"
        Me.potpis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(1.8000010251998901R))
        Me.potpis.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.potpis.Value = "= Fields.User_Potpis"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(9.958478767657652E-05R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(1.9998003244400024R))
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Value = "Друштво за управување трговија градежништво " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "проектирање и услуги " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ПРИМЕР ФИРМА – Град"
        '
        'pecat
        '
        Me.pecat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.7999997138977051R), Telerik.Reporting.Drawing.Unit.Cm(9.9046490404406381E-05R))
        Me.pecat.MimeType = ""
        Me.pecat.Name = "pecat"
        Me.pecat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.pecat.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pecat.Value = "=Fields.Firma_Logo_Pecat"
        '
        'RPTSQL
        '
        Me.RPTSQL.Name = "RPTSQL"
        '
        'Report1
        '
        Me.DataSource = Me.RPTSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Report1"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.999898910522461R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents potpis As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents pecat As Telerik.Reporting.PictureBox
    Friend WithEvents t_Emri As Telerik.Reporting.TextBox
    Friend WithEvents t_Ulica As Telerik.Reporting.TextBox
    Friend WithEvents t_Stan As Telerik.Reporting.TextBox
    Friend WithEvents t_Posta As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents t_datumdolg As Telerik.Reporting.TextBox
    Friend WithEvents t_datumDolgDo As Telerik.Reporting.TextBox
    Friend WithEvents t_Klientbr As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents t_datumOd As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents t_borxh1 As Telerik.Reporting.TextBox
    Friend WithEvents t_borxh2 As Telerik.Reporting.TextBox
    Friend WithEvents t_datumdo As Telerik.Reporting.TextBox
    Friend WithEvents t_klientbr2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents RPTSQL As Telerik.Reporting.SqlDataSource
End Class
