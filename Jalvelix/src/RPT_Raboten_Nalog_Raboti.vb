''' <summary>
''' Telerik report that prints one detail band per row of RPT_SQL3. Each band has a left column,
''' stacked in three lines, holding the from/to dates and times, the row number, the location and
''' the workers. A wide right column holds the Rabota text. The constructor runs InitializeComponent
''' first and then collapses the detail height, so each band's height comes from its shrinkable
''' boxes.
''' </summary>
Public Class RPT_Raboten_Nalog_Raboti
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txt_rbrShifra As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to the Rabota field; fills the right column under TextBox5.
    ''' </summary>
    Friend WithEvents txt_kolicina As Telerik.Reporting.TextBox
    Friend WithEvents txt_nazivArt As Telerik.Reporting.TextBox
    Friend WithEvents txt_edmera As Telerik.Reporting.TextBox
    Friend WithEvents RPT_SQL3 As Telerik.Reporting.SqlDataSource
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Third line of the left column: its top at 11.49 mm plus its 5.74 mm height equals the 1.72
    ''' cm detail height set in InitializeComponent.
    ''' </summary>
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to the Rbr field; it sits in the narrow gap between the CasDO box and the right
    ''' column's left border.
    ''' </summary>
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txt_rbrShifra = New Telerik.Reporting.TextBox()
        Me.txt_kolicina = New Telerik.Reporting.TextBox()
        Me.txt_nazivArt = New Telerik.Reporting.TextBox()
        Me.txt_edmera = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.RPT_SQL3 = New Telerik.Reporting.SqlDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7227115631103516R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_rbrShifra, Me.txt_kolicina, Me.txt_nazivArt, Me.txt_edmera, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox6})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txt_rbrShifra
        '
        Me.txt_rbrShifra.CanShrink = True
        Me.txt_rbrShifra.Format = "{0:d}"
        Me.txt_rbrShifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0009992122650146484R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_rbrShifra.Name = "txt_rbrShifra"
        Me.txt_rbrShifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.999000549316406R), Telerik.Reporting.Drawing.Unit.Mm(5.741039752960205R))
        Me.txt_rbrShifra.Style.Font.Bold = False
        Me.txt_rbrShifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.txt_rbrShifra.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rbrShifra.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rbrShifra.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rbrShifra.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_rbrShifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_rbrShifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_rbrShifra.Value = "=Fields.Mat_Isprat_Out_Rabnal_DataOD"
        '
        'txt_kolicina
        '
        Me.txt_kolicina.CanShrink = True
        Me.txt_kolicina.Format = "{0:N2}"
        Me.txt_kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(53.999996185302734R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.txt_kolicina.Name = "txt_kolicina"
        Me.txt_kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(127.99897766113281R), Telerik.Reporting.Drawing.Unit.Mm(5.255964756011963R))
        Me.txt_kolicina.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_kolicina.Style.Font.Bold = False
        Me.txt_kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_kolicina.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_kolicina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_kolicina.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_kolicina.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txt_kolicina.Value = "=Fields.Mat_Isprat_Out_Rabnal_Rabota"
        '
        'txt_nazivArt
        '
        Me.txt_nazivArt.CanGrow = False
        Me.txt_nazivArt.CanShrink = False
        Me.txt_nazivArt.Format = "{0}"
        Me.txt_nazivArt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(16.00200080871582R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.txt_nazivArt.Name = "txt_nazivArt"
        Me.txt_nazivArt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.998002529144287R), Telerik.Reporting.Drawing.Unit.Mm(5.741039752960205R))
        Me.txt_nazivArt.Style.Font.Bold = False
        Me.txt_nazivArt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.txt_nazivArt.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_nazivArt.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_nazivArt.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_nazivArt.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_nazivArt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_nazivArt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_nazivArt.Value = "=Fields.Mat_Isprat_Out_Rabnal_CasOD"
        '
        'txt_edmera
        '
        Me.txt_edmera.CanShrink = True
        Me.txt_edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0009992122650146484R), Telerik.Reporting.Drawing.Unit.Mm(5.743037700653076R))
        Me.txt_edmera.Name = "txt_edmera"
        Me.txt_edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(52.87200164794922R), Telerik.Reporting.Drawing.Unit.Mm(5.741039752960205R))
        Me.txt_edmera.Style.Font.Bold = False
        Me.txt_edmera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_edmera.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_edmera.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_edmera.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_edmera.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.txt_edmera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_edmera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txt_edmera.Value = "=Fields.Mat_Isprat_Out_Rabnal_Lokacija"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.CanShrink = False
        Me.TextBox1.Format = "{0}"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(40.00300598144531R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.998002529144287R), Telerik.Reporting.Drawing.Unit.Mm(5.741039752960205R))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "=Fields.Mat_Isprat_Out_Rabnal_CasDO"
        '
        'TextBox2
        '
        Me.TextBox2.CanShrink = True
        Me.TextBox2.Format = "{0:d}"
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(24.00200653076172R), Telerik.Reporting.Drawing.Unit.Mm(0.0019943872466683388R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(15.999000549316406R), Telerik.Reporting.Drawing.Unit.Mm(5.741039752960205R))
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.TextBox2.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox2.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=Fields.Mat_Isprat_Out_Rabnal_DataDO"
        '
        'TextBox3
        '
        Me.TextBox3.CanShrink = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0009992122650146484R), Telerik.Reporting.Drawing.Unit.Mm(11.486075401306152R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(52.87200164794922R), Telerik.Reporting.Drawing.Unit.Mm(5.741039752960205R))
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox3.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox3.Value = "=Fields.Mat_Isprat_Out_Rabnal_Rabotnici"
        '
        'RPT_SQL3
        '
        Me.RPT_SQL3.Name = "RPT_SQL3"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5742040872573853R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox5})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox4
        '
        Me.TextBox4.CanShrink = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(53.999000549316406R), Telerik.Reporting.Drawing.Unit.Mm(5.740042209625244R))
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox4.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox4.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Време, Работници , Локација"
        '
        'TextBox5
        '
        Me.TextBox5.CanShrink = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(54.00199890136719R), Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(127.9969711303711R), Telerik.Reporting.Drawing.Unit.Mm(5.741039752960205R))
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox5.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Опис на Работа"
        '
        'TextBox6
        '
        Me.TextBox6.CanShrink = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(48.003013610839844R), Telerik.Reporting.Drawing.Unit.Mm(0.001998424530029297R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(4.869987964630127R), Telerik.Reporting.Drawing.Unit.Mm(5.741039752960205R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox6.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox6.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(1R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "=Fields.Mat_Isprat_Out_Rbr"
        '
        'RPT_Raboten_Nalog_Raboti
        '
        Me.DataSource = Me.RPT_SQL3
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.ReportHeaderSection1})
        Me.Name = "RPT_Raboten_Nalog_Raboti"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.19999885559082R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Must run after InitializeComponent, which sets the detail height to 1.72 cm; set any
    ''' earlier, that value would overwrite this one.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        ' Collapse the detail section height
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.01)

    End Sub

End Class
