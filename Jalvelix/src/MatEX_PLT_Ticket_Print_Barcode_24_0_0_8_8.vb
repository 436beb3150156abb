''' <summary>
''' Adds a fixed currency label beside the price; zero side margins leave 30 mm spare across A4
''' after three 60 mm columns.
''' </summary>
Public Class MatEX_PLT_Ticket_Print_Barcode_24_0_0_8_8
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Each art_tiket row fills one borderless 60 by 35 mm label, three columns per page, read
    ''' through the developtestfirma3 settings connection.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

    End Sub

    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox4 holds fixed two-line text that is not bound to a field, placed beside the price,
    ''' while TextBox5 carries ArtTik_Model.
    ''' </summary>
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource
        Me.detail = New Telerik.Reporting.DetailSection
        Me.PictureBox1 = New Telerik.Reporting.PictureBox
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.Barcode1 = New Telerik.Reporting.Barcode
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.TextBox4 = New Telerik.Reporting.TextBox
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
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(35)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.TextBox1, Me.Barcode1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5})
        Me.detail.Name = "detail"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.3543306887149811R), Telerik.Reporting.Drawing.Unit.Inch(0.11811022460460663R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20), Telerik.Reporting.Drawing.Unit.Mm(13))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(29.002002716064453R), Telerik.Reporting.Drawing.Unit.Mm(2.999999523162842R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(33.99800109863281R), Telerik.Reporting.Drawing.Unit.Mm(9.000000953674316R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.ArtTik_Emri"
        '
        'Barcode1
        '
        Me.Barcode1.BarAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(4.000000476837158R), Telerik.Reporting.Drawing.Unit.Mm(25.0R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.ShowText = False
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(56), Telerik.Reporting.Drawing.Unit.Mm(4.99799919128418R))
        Me.Barcode1.Symbology = Telerik.Reporting.Barcode.SymbologyType.EAN13
        Me.Barcode1.Value = "= Fields.ArtTik_Barcode"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(9.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(30.000001907348633R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(2.9979939460754395R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox2.Value = "= Fields.ArtTik_Barcode"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:N2}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(4.000000476837158R), Telerik.Reporting.Drawing.Unit.Mm(16.001998901367188R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(55), Telerik.Reporting.Drawing.Unit.Mm(8.99599838256836R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(20)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Value = "= Fields.ArtTik_Cmimi"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(60.000003814697266R), Telerik.Reporting.Drawing.Unit.Mm(16.002002716064453R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.000000476837158R), Telerik.Reporting.Drawing.Unit.Mm(8.995996475219727R))
        Me.TextBox4.Value = "ден" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "den"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(29.00200080871582R), Telerik.Reporting.Drawing.Unit.Mm(12.00200080871582R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(33.99800109863281R), Telerik.Reporting.Drawing.Unit.Mm(3.9980051517486572R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.ArtTik_Model"
        '
        'MatEX_PLT_Ticket_Print_Barcode_24_0_0_8_8
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Report1"
        Me.PageSettings.ColumnCount = 3
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(0), Telerik.Reporting.Drawing.Unit.Mm(0), Telerik.Reporting.Drawing.Unit.Mm(8), Telerik.Reporting.Drawing.Unit.Mm(8))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(60)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
