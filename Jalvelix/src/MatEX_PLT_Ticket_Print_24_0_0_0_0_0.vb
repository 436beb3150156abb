' Prints one label per art_tiket row: RPT_SQL loads the rows, and the detail band places picture,
' name, model, price and barcode. Three 70 mm columns fill A4's 210 mm width, and 8 × 37.12 =
' 296.96 mm fits its 297 mm height.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
''' <summary>
''' 24 labels on an A4 sheet, 3 columns of 70.0 mm by 8 rows of 37.12 mm, between margins of 0 mm left, 0 mm
''' right, 0 mm top and 0 mm bottom. Laid out as MatEX_PLT_Ticket_Print, its items scaled to the label.
''' </summary>
Public Class MatEX_PLT_Ticket_Print_24_0_0_0_0_0
    Inherits Telerik.Reporting.Report

    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The bars encode ArtTik_Sifra with their text hidden, and TextBox2 prints the same code in
    ''' 7-point type below them.
    ''' </summary>
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    Public Sub New()
        InitializeComponent()

    End Sub

    Private Sub InitializeComponent()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'RPT_SQL
        '
        Me.RPT_SQL.ConnectionString = "Jalvelix.My.MySettings.TEST"
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.SelectCommand = "SELECT     art_tiket.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         art_tiket"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(37.12R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.TextBox1, Me.Barcode1, Me.TextBox2, Me.TextBox3, Me.TextBox4})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(3.000R), Telerik.Reporting.Drawing.Unit.Mm(3.000R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20.000R), Telerik.Reporting.Drawing.Unit.Mm(13.000R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(23.002R), Telerik.Reporting.Drawing.Unit.Mm(3.000R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(33.998R), Telerik.Reporting.Drawing.Unit.Mm(9.000R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.ArtTik_Emri"
        '
        'Barcode1
        '
        Me.Barcode1.BarAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(3.000R), Telerik.Reporting.Drawing.Unit.Mm(25.000R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.ShowText = False
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(51.000R), Telerik.Reporting.Drawing.Unit.Mm(4.998R))
        Me.Barcode1.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code128
        Me.Barcode1.Value = "= Fields.ArtTik_Sifra"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(3.000R), Telerik.Reporting.Drawing.Unit.Mm(30.000R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.000R), Telerik.Reporting.Drawing.Unit.Mm(2.998R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Value = "= Fields.ArtTik_Sifra"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:N2}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(3.000R), Telerik.Reporting.Drawing.Unit.Mm(16.002R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(54.000R), Telerik.Reporting.Drawing.Unit.Mm(8.996R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Value = "= Fields.ArtTik_Cmimi"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(23.002R), Telerik.Reporting.Drawing.Unit.Mm(12.002R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(33.998R), Telerik.Reporting.Drawing.Unit.Mm(3.998R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.ArtTik_Model"
        '
        'Report1
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Report1"
        Me.PageSettings.ColumnCount = 3
        Me.PageSettings.ColumnSpacing = Telerik.Reporting.Drawing.Unit.Mm(0R)
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(70.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
