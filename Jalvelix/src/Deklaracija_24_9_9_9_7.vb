' Prints one product label per row of art_tiket, showing the name, the description, four images
' and a Code 39 barcode of ArtTik_Sifra, in three label columns per A4 page.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Each 64 mm label fills one of three columns: 3 × 64 = 192 mm, the 210 mm A4 width less both 9 mm
''' side margins.
''' </summary>
Public Class Deklaracija_24_9_9_9_7
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.RPTSQL = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.T_dekla = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.PictureBox4 = New Telerik.Reporting.PictureBox()
        Me.PictureBox3 = New Telerik.Reporting.PictureBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'RPTSQL
        '
        Me.RPTSQL.ConnectionString = "Jalvelix.My.MySettings.Lokal_Test_Firma"
        Me.RPTSQL.Name = "RPTSQL"
        Me.RPTSQL.SelectCommand = "SELECT     art_tiket.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         art_tiket"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(35.119998931884766R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.T_dekla, Me.PictureBox1, Me.Barcode1, Me.PictureBox4, Me.PictureBox3, Me.PictureBox2, Me.TextBox2})
        Me.detail.Name = "detail"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1785937398672104R), Telerik.Reporting.Drawing.Unit.Cm(0.09921874850988388R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0835418701171875R), Telerik.Reporting.Drawing.Unit.Cm(0.48929643630981445R))
        Me.TextBox5.Style.Font.Name = "Arial Black"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox5.Value = "= Fields.ArtTik_Emri"
        '
        'T_dekla
        '
        Me.T_dekla.CanGrow = False
        Me.T_dekla.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.23151041567325592R), Telerik.Reporting.Drawing.Unit.Cm(0.5688541531562805R))
        Me.T_dekla.Name = "T_dekla"
        Me.T_dekla.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9466142654418945R), Telerik.Reporting.Drawing.Unit.Cm(2.792804479598999R))
        Me.T_dekla.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.T_dekla.Value = "= Fields.ArtTik_Pershkrim"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.171979159116745R), Telerik.Reporting.Drawing.Unit.Cm(2.659062385559082R))
        Me.PictureBox1.MimeType = ""
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899899423122406R), Telerik.Reporting.Drawing.Unit.Cm(0.6997997760772705R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox1.Value = "= Fields.ArtTik_Deka1"
        '
        'Barcode1
        '
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.737239360809326R), Telerik.Reporting.Drawing.Unit.Cm(2.5532290935516357R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.ShowText = False
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.43890643119812R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997317790985R))
        Me.Barcode1.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code39
        Me.Barcode1.Value = "= Fields.ArtTik_Sifra"
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.883958339691162R), Telerik.Reporting.Drawing.Unit.Cm(2.6524479389190674R))
        Me.PictureBox4.MimeType = ""
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8996995687484741R), Telerik.Reporting.Drawing.Unit.Cm(0.6997997760772705R))
        Me.PictureBox4.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox4.Value = "= Fields.ArtTik_Deka4"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.984375R), Telerik.Reporting.Drawing.Unit.Cm(2.659062385559082R))
        Me.PictureBox3.MimeType = ""
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8994993567466736R), Telerik.Reporting.Drawing.Unit.Cm(0.6997997760772705R))
        Me.PictureBox3.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox3.Value = "= Fields.ArtTik_Deka3"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.084791660308838R), Telerik.Reporting.Drawing.Unit.Cm(2.665677070617676R))
        Me.PictureBox2.MimeType = ""
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8998996019363403R), Telerik.Reporting.Drawing.Unit.Cm(0.6997997760772705R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox2.Value = "= Fields.ArtTik_Deka2"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.790156126022339R), Telerik.Reporting.Drawing.Unit.Cm(3.062551975250244R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.445521116256714R), Telerik.Reporting.Drawing.Unit.Cm(0.299999862909317R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Value = "= Fields.ArtTik_Sifra"
        '
        'Deklaracija_24_9_9_9_7
        '
        Me.DataSource = Me.RPTSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Rpt_Mat_KAt_Deklaracija"
        Me.PageSettings.ColumnCount = 3
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(9.0R), Telerik.Reporting.Drawing.Unit.Mm(9.0R), Telerik.Reporting.Drawing.Unit.Mm(9.0R), Telerik.Reporting.Drawing.Unit.Mm(7.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(64.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents RPTSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents T_dekla As Telerik.Reporting.TextBox
    ''' <summary>
    ''' PictureBox1 to PictureBox4 show ArtTik_Deka1 to ArtTik_Deka4 left to right, each about 0.9
    ''' cm wide (left edges at 0.17, 1.08, 1.98 and 2.88 cm), ending just before the barcode at 3.74
    ''' cm.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Its own text is off; TextBox2 prints the code underneath.
    ''' </summary>
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents PictureBox4 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox3 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Its top at 3.06 cm sits just under the barcode's bottom edge (2.55 + 0.50 = 3.05 cm).
    ''' </summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
End Class
