' Prints one label per art_tiket row through RPT_SQL, four across with no margins or gaps. Four
' columns of 52.5 mm make 210 mm and ten rows of 29.7 mm make 297 mm, so the labels fill the A4
' sheet exactly. Each label shows the name, the model, a price without decimals with fixed text
' beside it, and a Code39 barcode.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
''' <summary>
''' 40 labels on an A4 sheet, 4 columns of 52.5 mm by 10 rows of 29.7 mm, between margins of 0 mm left, 0 mm
''' right, 0 mm top and 0 mm bottom. Laid out as MatEX_PLT_Ticket_Print_44_7_9_10_10, its items scaled to the label.
''' </summary>
Public Class MatEX_PLT_Ticket_Print_40_0_0_0_0_0
    Inherits Telerik.Reporting.Report
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' CanGrow is off, so a long name cannot make the box taller than its 7 mm.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its own text is hidden; TextBox2 prints the same code underneath.
    ''' </summary>
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource
        Me.detail = New Telerik.Reporting.DetailSection
        Me.TextBox4 = New Telerik.Reporting.TextBox
        Me.PictureBox1 = New Telerik.Reporting.PictureBox
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.Barcode1 = New Telerik.Reporting.Barcode
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.TextBox5 = New Telerik.Reporting.TextBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'RPT_SQL
        '
        Me.RPT_SQL.ConnectionString = "Jalvelix.My.MySettings.developtestfirma3"
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.SelectCommand = "SELECT     art_tiket.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         art_tiket"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(29.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.PictureBox1, Me.TextBox1, Me.Barcode1, Me.TextBox2, Me.TextBox3, Me.TextBox5})
        Me.detail.Name = "detail"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(43.499R), Telerik.Reporting.Drawing.Unit.Mm(13.000R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(3.501R), Telerik.Reporting.Drawing.Unit.Mm(5.000R))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox4.Value = "ден" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "den"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(3.000R), Telerik.Reporting.Drawing.Unit.Mm(13.000R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(13.000R), Telerik.Reporting.Drawing.Unit.Mm(10.000R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(3.000R), Telerik.Reporting.Drawing.Unit.Mm(2.000R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.000R), Telerik.Reporting.Drawing.Unit.Mm(7.000R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.ArtTik_Emri"
        '
        'Barcode1
        '
        Me.Barcode1.BarAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(16.002R), Telerik.Reporting.Drawing.Unit.Mm(17.002R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.ShowText = False
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(29.998R), Telerik.Reporting.Drawing.Unit.Mm(3.998R))
        Me.Barcode1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode1.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code39
        Me.Barcode1.Value = "= Fields.ArtTik_Sifra"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(18.000R), Telerik.Reporting.Drawing.Unit.Mm(21.002R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.000R), Telerik.Reporting.Drawing.Unit.Mm(2.998R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Value = "= Fields.ArtTik_Sifra"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:N0}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(16.002R), Telerik.Reporting.Drawing.Unit.Mm(12.002R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.998R), Telerik.Reporting.Drawing.Unit.Mm(4.998R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Value = "= Fields.ArtTik_Cmimi"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(3.000R), Telerik.Reporting.Drawing.Unit.Mm(8.000R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.000R), Telerik.Reporting.Drawing.Unit.Mm(4.000R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.ArtTik_Model"
        '
        'MatEX_PLT_Ticket_Print_40_0_0_0_0_0
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Report1"
        Me.PageSettings.ColumnCount = 4
        Me.PageSettings.ColumnSpacing = Telerik.Reporting.Drawing.Unit.Mm(0R)
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(52.5R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
