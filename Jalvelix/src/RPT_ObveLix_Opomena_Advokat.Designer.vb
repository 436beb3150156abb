Option Compare Text

Partial Class RPT_ObveLix_Opomena_Advokat
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RPT_ObveLix_Opomena_Advokat))
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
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
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.RPTSQL = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.199699878692627R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(17.50029945373535R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_Emri, Me.t_Ulica, Me.t_Stan, Me.t_Posta, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.t_datumdolg, Me.t_datumDolgDo, Me.t_Klientbr, Me.TextBox2, Me.TextBox3, Me.t_datumOd, Me.TextBox5, Me.t_borxh1, Me.t_borxh2, Me.t_datumdo, Me.t_klientbr2, Me.TextBox13, Me.TextBox14})
        Me.detail.Name = "detail"
        '
        't_Emri
        '
        Me.t_Emri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.8998998403549194R))
        Me.t_Emri.Name = "t_Emri"
        Me.t_Emri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.t_Emri.Style.Font.Bold = True
        Me.t_Emri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_Emri.Value = " "
        '
        't_Ulica
        '
        Me.t_Ulica.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(1.4998997449874878R))
        Me.t_Ulica.Name = "t_Ulica"
        Me.t_Ulica.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.t_Ulica.Style.Font.Bold = True
        Me.t_Ulica.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_Ulica.Value = " "
        '
        't_Stan
        '
        Me.t_Stan.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(2.0998997688293457R))
        Me.t_Stan.Name = "t_Stan"
        Me.t_Stan.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.t_Stan.Style.Font.Bold = True
        Me.t_Stan.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_Stan.Value = " "
        '
        't_Posta
        '
        Me.t_Posta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(2.699899673461914R))
        Me.t_Posta.Name = "t_Posta"
        Me.t_Posta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.t_Posta.Style.Font.Bold = True
        Me.t_Posta.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.t_Posta.Value = " "
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8000001311302185R), Telerik.Reporting.Drawing.Unit.Cm(0.2998998463153839R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox6.Value = "До :"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(3.699899911880493R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.89999771118164R), Telerik.Reporting.Drawing.Unit.Cm(1.500400424003601R))
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "О П О М Е Н А " & vbCrLf & "ПРЕД ТУЖБА ЗА НЕПЛАТЕН ДОЛГ"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(5.399900436401367R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.89999771118164R), Telerik.Reporting.Drawing.Unit.Cm(2.7001991271972656R))
        Me.TextBox8.Value = resources.GetString("TextBox8.Value")
        '
        't_datumdolg
        '
        Me.t_datumdolg.CanGrow = False
        Me.t_datumdolg.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5998003482818604R), Telerik.Reporting.Drawing.Unit.Cm(8.100300788879395R))
        Me.t_datumdolg.Name = "t_datumdolg"
        Me.t_datumdolg.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999992847442627R), Telerik.Reporting.Drawing.Unit.Cm(0.50010085105896R))
        Me.t_datumdolg.Value = "- на ден" & vbCrLf & vbCrLf & vbCrLf
        '
        't_datumDolgDo
        '
        Me.t_datumDolgDo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(9.100199699401855R))
        Me.t_datumDolgDo.Name = "t_datumDolgDo"
        Me.t_datumDolgDo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.89999771118164R), Telerik.Reporting.Drawing.Unit.Cm(1.4003000259399414R))
        Me.t_datumDolgDo.Value = resources.GetString("t_datumDolgDo.Value")
        '
        't_Klientbr
        '
        Me.t_Klientbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0999995470046997R), Telerik.Reporting.Drawing.Unit.Cm(11.671446800231934R))
        Me.t_Klientbr.Name = "t_Klientbr"
        Me.t_Klientbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.89999771118164R), Telerik.Reporting.Drawing.Unit.Cm(5.828850269317627R))
        Me.t_Klientbr.Value = resources.GetString("t_Klientbr.Value")
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5998003482818604R), Telerik.Reporting.Drawing.Unit.Cm(8.600601196289062R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000002145767212R), Telerik.Reporting.Drawing.Unit.Cm(0.4997994303703308R))
        Me.TextBox2.Value = "- изнесува" & vbCrLf & vbCrLf
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.1001996994018555R), Telerik.Reporting.Drawing.Unit.Cm(8.100300788879395R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999993562698364R), Telerik.Reporting.Drawing.Unit.Cm(0.5001007914543152R))
        Me.TextBox3.Value = "година,"
        '
        't_datumOd
        '
        Me.t_datumOd.CanGrow = False
        Me.t_datumOd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.099999904632568R), Telerik.Reporting.Drawing.Unit.Cm(8.100300788879395R))
        Me.t_datumOd.Name = "t_datumOd"
        Me.t_datumOd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.5001007914543152R))
        Me.t_datumOd.Style.Font.Bold = True
        Me.t_datumOd.Value = "88.88.8888"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.199800491333008R), Telerik.Reporting.Drawing.Unit.Cm(8.600601196289062R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7003976106643677R), Telerik.Reporting.Drawing.Unit.Cm(0.49979910254478455R))
        Me.TextBox5.Value = "денари."
        '
        't_borxh1
        '
        Me.t_borxh1.CanGrow = False
        Me.t_borxh1.Format = "{0:N0}"
        Me.t_borxh1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.600000858306885R), Telerik.Reporting.Drawing.Unit.Cm(8.600601196289062R))
        Me.t_borxh1.Name = "t_borxh1"
        Me.t_borxh1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5996003150939941R), Telerik.Reporting.Drawing.Unit.Cm(0.49979910254478455R))
        Me.t_borxh1.Style.Font.Bold = True
        Me.t_borxh1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_borxh1.Value = "888.888"
        '
        't_borxh2
        '
        Me.t_borxh2.CanGrow = False
        Me.t_borxh2.Format = "{0:N0}"
        Me.t_borxh2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(9.09999942779541R))
        Me.t_borxh2.Name = "t_borxh2"
        Me.t_borxh2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5996003150939941R), Telerik.Reporting.Drawing.Unit.Cm(0.4003009796142578R))
        Me.t_borxh2.Style.Font.Bold = True
        Me.t_borxh2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_borxh2.Value = "888.888"
        '
        't_datumdo
        '
        Me.t_datumdo.CanGrow = False
        Me.t_datumdo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(9.500300407409668R))
        Me.t_datumdo.Name = "t_datumdo"
        Me.t_datumdo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.4003009796142578R))
        Me.t_datumdo.Style.Font.Bold = True
        Me.t_datumdo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_datumdo.Value = "88.88.8888"
        '
        't_klientbr2
        '
        Me.t_klientbr2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(15.300299644470215R))
        Me.t_klientbr2.Name = "t_klientbr2"
        Me.t_klientbr2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7996015548706055R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.t_klientbr2.Style.Font.Bold = True
        Me.t_klientbr2.Value = "888888"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(10.700300216674805R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox13.Value = "Шпаркасе Банка АД Скопје"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.30019998550415R), Telerik.Reporting.Drawing.Unit.Cm(10.700300216674805R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Value = "200-0000000000-00"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.3000006675720215R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(9.958478767657652E-05R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.600000858306885R), Telerik.Reporting.Drawing.Unit.Cm(2.528256416320801R))
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Value = "Друштво за управување трговија градежништво " & vbCrLf & "проектирање и услуги " & vbCrLf & "ПРИМЕР ДООЕЛ – Пример" & vbCrLf & "Полномошник Адвокат" & vbCrLf & "Име Презиме"
        '
        'RPTSQL
        '
        Me.RPTSQL.Name = "RPTSQL"
        '
        'RPT_ObveLix_Opomena_Advokat
        '
        Me.DataSource = Me.RPTSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Report1"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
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
