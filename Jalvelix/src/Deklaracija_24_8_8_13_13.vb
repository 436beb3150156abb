''' <summary>
''' Three 64 mm columns take 192 of the 194 mm between the 8 mm side margins on A4, so widening past
''' about 64.6 mm no longer fits three. 33.7 mm rows fit eight per page, 24 labels.
''' </summary>
Public Class Deklaracija_24_8_8_13_13
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The constructor builds every label item and binds the report to RPTSQL, so each art_tiket
    ''' row prints as one label.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Telerik Reporting Designer.
        InitializeComponent()

        'Add any constructor code after InitializeComponent call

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
        Me.txt_cmimi = New Telerik.Reporting.TextBox()
        Me.txt_den = New Telerik.Reporting.TextBox()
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
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(33.700000762939453R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.T_dekla, Me.PictureBox1, Me.Barcode1, Me.PictureBox4, Me.PictureBox3, Me.PictureBox2, Me.TextBox2, Me.txt_cmimi, Me.txt_den})
        Me.detail.Name = "detail"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = False
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2711979150772095R), Telerik.Reporting.Drawing.Unit.Cm(0.15213541686534882R))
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
        Me.T_dekla.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.23151041567325592R), Telerik.Reporting.Drawing.Unit.Cm(0.5688541531562805R))
        Me.T_dekla.Name = "T_dekla"
        Me.T_dekla.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9466142654418945R), Telerik.Reporting.Drawing.Unit.Cm(2.5282211303710938R))
        Me.T_dekla.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.T_dekla.Value = "= Fields.ArtTik_Pershkrim"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.171979159116745R), Telerik.Reporting.Drawing.Unit.Cm(2.4209375381469727R))
        Me.PictureBox1.MimeType = ""
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.899899423122406R), Telerik.Reporting.Drawing.Unit.Cm(0.69979977607727051R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox1.Value = "= Fields.ArtTik_Deka1"
        '
        'Barcode1
        '
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8033852577209473R), Telerik.Reporting.Drawing.Unit.Cm(2.341562509536743R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.ShowText = False
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.372760534286499R), Telerik.Reporting.Drawing.Unit.Cm(0.49999973177909851R))
        Me.Barcode1.Symbology = Telerik.Reporting.Barcode.SymbologyType.Code93
        Me.Barcode1.Value = "= Fields.ArtTik_Sifra"
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8839583396911621R), Telerik.Reporting.Drawing.Unit.Cm(2.4143228530883789R))
        Me.PictureBox4.MimeType = ""
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89969956874847412R), Telerik.Reporting.Drawing.Unit.Cm(0.69979977607727051R))
        Me.PictureBox4.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox4.Value = "= Fields.ArtTik_Deka4"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.984375R), Telerik.Reporting.Drawing.Unit.Cm(2.4209375381469727R))
        Me.PictureBox3.MimeType = ""
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89949935674667358R), Telerik.Reporting.Drawing.Unit.Cm(0.69979977607727051R))
        Me.PictureBox3.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox3.Value = "= Fields.ArtTik_Deka3"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.084791660308838R), Telerik.Reporting.Drawing.Unit.Cm(2.4275519847869873R))
        Me.PictureBox2.MimeType = ""
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89989960193634033R), Telerik.Reporting.Drawing.Unit.Cm(0.69979977607727051R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.PictureBox2.Value = "= Fields.ArtTik_Deka2"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.849687337875366R), Telerik.Reporting.Drawing.Unit.Cm(2.8244268894195557R))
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
        Me.txt_cmimi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.446197748184204R), Telerik.Reporting.Drawing.Unit.Cm(1.8322395086288452R))
        Me.txt_cmimi.Name = "txt_cmimi"
        Me.txt_cmimi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.352916955947876R), Telerik.Reporting.Drawing.Unit.Cm(0.48929643630981445R))
        Me.txt_cmimi.Style.Font.Name = "Arial Black"
        Me.txt_cmimi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_cmimi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_cmimi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_cmimi.Value = "= Fields.ArtTik_Cmimi"
        '
        'txt_den
        '
        Me.txt_den.CanGrow = False
        Me.txt_den.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.794374942779541R), Telerik.Reporting.Drawing.Unit.Cm(2.0637500286102295R))
        Me.txt_den.Name = "txt_den"
        Me.txt_den.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.37515655159950256R), Telerik.Reporting.Drawing.Unit.Cm(0.25369778275489807R))
        Me.txt_den.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txt_den.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_den.Value = "den."
        '
        'Deklaracija_24_8_8_13_13
        '
        Me.DataSource = Me.RPTSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Rpt_Mat_KAt_Deklaracija"
        Me.PageSettings.ColumnCount = 3
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Mm(13.0R), Telerik.Reporting.Drawing.Unit.Mm(13.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(64.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents RPTSQL As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' CanGrow is False on every text box in this section, so long text is clipped rather than
    ''' pushing a label past 33.7 mm.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents T_dekla As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode
    Friend WithEvents PictureBox4 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox3 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The N0 format drops decimals, so a price of 1234.6 prints as 1,235, with the separator set
    ''' by culture.
    ''' </summary>
    Friend WithEvents txt_cmimi As Telerik.Reporting.TextBox
    Friend WithEvents txt_den As Telerik.Reporting.TextBox
End Class
