' Builds a Telerik label report in which each art_tiket row fills one fixed-height detail section
' with its name, description, four images, price and barcode; text boxes cannot grow, so every
' label keeps its size.
Option Compare Text

''' <summary>
''' Each art_tiket row prints as one 64 x 37.12 mm label; three columns with zero margins fill 192
''' of A4's 210 mm width.
''' </summary>
Public Class Deklaracija_24_0_0_0_0_0
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Me.txt_cmimi = New Telerik.Reporting.TextBox()
        Me.txt_den = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'RPTSQL
        '
        Me.RPTSQL.ConnectionString = "Jalvelix.My.MySettings.Lokal_Test_Firma"
        CType(Me.RPTSQL, Telerik.Reporting.DataSource).Name = "RPTSQL"
        Me.RPTSQL.SelectCommand = "SELECT     art_tiket.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         art_tiket"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(37.119998931884766R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.T_dekla, Me.PictureBox1, Me.Barcode1, Me.PictureBox4, Me.PictureBox3, Me.PictureBox2, Me.TextBox2, Me.txt_cmimi, Me.txt_den})
        Me.detail.Name = "detail"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5622395873069763R), Telerik.Reporting.Drawing.Unit.Cm(0.32411456108093262R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9247918128967285R), Telerik.Reporting.Drawing.Unit.Cm(0.48929643630981445R))
        Me.TextBox5.Style.Font.Name = "Arial Black"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox5.Value = "= Fields.ArtTik_Emri"
        '
        'T_dekla
        '
        Me.T_dekla.CanGrow = False
        Me.T_dekla.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.52255207300186157R), Telerik.Reporting.Drawing.Unit.Cm(0.7408333420753479R))
        Me.T_dekla.Name = "T_dekla"
        Me.T_dekla.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9466142654418945R), Telerik.Reporting.Drawing.Unit.Cm(2.5282211303710938R))
        Me.T_dekla.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.T_dekla.Value = "= Fields.ArtTik_Pershkrim"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.46302083134651184R), Telerik.Reporting.Drawing.Unit.Cm(2.5929164886474609R))
        Me.PictureBox1.MimeType = ""
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899899423122406R), Telerik.Reporting.Drawing.Unit.Cm(0.69979977607727051R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox1.Value = CType("= Fields.ArtTik_Deka1", Object)
        '
        'Barcode1
        '
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0944271087646484R), Telerik.Reporting.Drawing.Unit.Cm(2.5135416984558105R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.ShowText = False
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.372760534286499R), Telerik.Reporting.Drawing.Unit.Cm(0.49999973177909851R))
        Me.Barcode1.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code39
        Me.Barcode1.Value = "= Fields.ArtTik_Sifra"
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1749999523162842R), Telerik.Reporting.Drawing.Unit.Cm(2.5863020420074463R))
        Me.PictureBox4.MimeType = ""
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89969956874847412R), Telerik.Reporting.Drawing.Unit.Cm(0.69979977607727051R))
        Me.PictureBox4.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox4.Value = CType("= Fields.ArtTik_Deka4", Object)
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2754166126251221R), Telerik.Reporting.Drawing.Unit.Cm(2.5929164886474609R))
        Me.PictureBox3.MimeType = ""
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89949935674667358R), Telerik.Reporting.Drawing.Unit.Cm(0.69979977607727051R))
        Me.PictureBox3.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox3.Value = CType("= Fields.ArtTik_Deka3", Object)
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3758332729339600R), Telerik.Reporting.Drawing.Unit.Cm(2.5995311737060547R))
        Me.PictureBox2.MimeType = ""
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89989960193634033R), Telerik.Reporting.Drawing.Unit.Cm(0.69979977607727051R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox2.Value = CType("= Fields.ArtTik_Deka2", Object)
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.1407289505004883R), Telerik.Reporting.Drawing.Unit.Cm(2.996406078338623R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3198440074920654R), Telerik.Reporting.Drawing.Unit.Cm(0.25369778275489807R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Value = "= Fields.ArtTik_Sifra"
        '
        'txt_cmimi
        '
        Me.txt_cmimi.CanGrow = False
        Me.txt_cmimi.Format = "{0:N0}"
        Me.txt_cmimi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7372393608093262R), Telerik.Reporting.Drawing.Unit.Cm(2.004218578338623R))
        Me.txt_cmimi.Name = "txt_cmimi"
        Me.txt_cmimi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3529169559478760R), Telerik.Reporting.Drawing.Unit.Cm(0.48929643630981445R))
        Me.txt_cmimi.Style.Font.Name = "Arial Black"
        Me.txt_cmimi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_cmimi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_cmimi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_cmimi.Value = "= Fields.ArtTik_Cmimi"
        '
        'txt_den
        '
        Me.txt_den.CanGrow = False
        Me.txt_den.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0854163169860840R), Telerik.Reporting.Drawing.Unit.Cm(2.2357292175292969R))
        Me.txt_den.Name = "txt_den"
        Me.txt_den.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.37515655159950256R), Telerik.Reporting.Drawing.Unit.Cm(0.25369778275489807R))
        Me.txt_den.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txt_den.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_den.Value = "den."
        '
        'Deklaracija_24_0_0_0_0_0
        '
        Me.DataSource = Me.RPTSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Rpt_Mat_KAt_Deklaracija"
        Me.PageSettings.ColumnCount = 3
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(64.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Has no WHERE clause, so every row gets a label.
    ''' </summary>
    Friend WithEvents RPTSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents T_dekla As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Encodes ArtTik_Sifra as Code39 with its text hidden; TextBox2 prints the same field beneath
    ''' it instead.
    ''' </summary>
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents PictureBox4 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox3 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Format N0 drops decimals, so 1234.6 prints as 1,235 beside the den. caption.
    ''' </summary>
    Friend WithEvents txt_cmimi As Telerik.Reporting.TextBox
    Friend WithEvents txt_den As Telerik.Reporting.TextBox
End Class
