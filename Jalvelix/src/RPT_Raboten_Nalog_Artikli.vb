' Lays out an A4 subreport 18 cm wide. A header band holds a bold title and bold column captions,
' and a detail band prints one row per data row, with each text box bound to a field of RPT_SQL2.
' Each caption sits at the same x offset and width as the field it names, so moving or resizing a
' column means changing both boxes.
Option Compare Text

''' <summary>
''' Articles of a work order (mat_stavki_isprat_out lines with Mat_Isprat_Out_Rabnal = 0), the first subreport of
''' RPT_Raboten_Nalog; its rows come from the query that MatEX_Prodazba_Print sets on RPT_SQL2.
''' </summary>
Public Class RPT_Raboten_Nalog_Artikli
    Inherits Telerik.Reporting.Report
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    Friend WithEvents t_Naslov As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Only the MySQL provider is set here and no query, so the report shows rows only once its
    ''' query is assigned from outside.
    ''' </summary>
    Friend WithEvents RPT_SQL2 As Telerik.Reporting.SqlDataSource
    Friend WithEvents t_J_Rbr As Telerik.Reporting.TextBox
    Friend WithEvents txt_Rbr As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Sifra As Telerik.Reporting.TextBox
    Friend WithEvents txt_Sifra As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Naziv As Telerik.Reporting.TextBox
    Friend WithEvents txt_Naziv As Telerik.Reporting.TextBox
    Friend WithEvents t_J_EdMera As Telerik.Reporting.TextBox
    Friend WithEvents txt_EdMera As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Kolicina As Telerik.Reporting.TextBox
    Friend WithEvents txt_Kolicina As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Cena As Telerik.Reporting.TextBox
    Friend WithEvents txt_Cena As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Rabat As Telerik.Reporting.TextBox
    Friend WithEvents txt_Rabat As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Iznos As Telerik.Reporting.TextBox
    Friend WithEvents txt_Iznos As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()

        Me.t_Naslov = New Telerik.Reporting.TextBox()
        Me.RPT_SQL2 = New Telerik.Reporting.SqlDataSource()
        Me.t_J_Rbr = New Telerik.Reporting.TextBox()
        Me.txt_Rbr = New Telerik.Reporting.TextBox()
        Me.t_J_Sifra = New Telerik.Reporting.TextBox()
        Me.txt_Sifra = New Telerik.Reporting.TextBox()
        Me.t_J_Naziv = New Telerik.Reporting.TextBox()
        Me.txt_Naziv = New Telerik.Reporting.TextBox()
        Me.t_J_EdMera = New Telerik.Reporting.TextBox()
        Me.txt_EdMera = New Telerik.Reporting.TextBox()
        Me.t_J_Kolicina = New Telerik.Reporting.TextBox()
        Me.txt_Kolicina = New Telerik.Reporting.TextBox()
        Me.t_J_Cena = New Telerik.Reporting.TextBox()
        Me.txt_Cena = New Telerik.Reporting.TextBox()
        Me.t_J_Rabat = New Telerik.Reporting.TextBox()
        Me.txt_Rabat = New Telerik.Reporting.TextBox()
        Me.t_J_Iznos = New Telerik.Reporting.TextBox()
        Me.txt_Iznos = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        't_Naslov
        '
        Me.t_Naslov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.t_Naslov.Name = "t_Naslov"
        Me.t_Naslov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.t_Naslov.Style.Font.Bold = True
        Me.t_Naslov.Value = "Артикли"
        '
        't_J_Rbr
        '
        Me.t_J_Rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Rbr.Name = "t_J_Rbr"
        Me.t_J_Rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Rbr.Style.Font.Bold = True
        Me.t_J_Rbr.Value = "Рб"
        '
        'txt_Rbr
        '
        Me.txt_Rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Rbr.Name = "txt_Rbr"
        Me.txt_Rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Rbr.Style.Font.Bold = False
        Me.txt_Rbr.Value = "=Fields.Mat_Isprat_Out_Rbr"
        '
        't_J_Sifra
        '
        Me.t_J_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Sifra.Name = "t_J_Sifra"
        Me.t_J_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Sifra.Style.Font.Bold = True
        Me.t_J_Sifra.Value = "Шифра"
        '
        'txt_Sifra
        '
        Me.txt_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Sifra.Name = "txt_Sifra"
        Me.txt_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Sifra.Style.Font.Bold = False
        Me.txt_Sifra.Value = "=Fields.Mat_Isprat_Out_Sifra"
        '
        't_J_Naziv
        '
        Me.t_J_Naziv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Naziv.Name = "t_J_Naziv"
        Me.t_J_Naziv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Naziv.Style.Font.Bold = True
        Me.t_J_Naziv.Value = "Назив"
        '
        'txt_Naziv
        '
        Me.txt_Naziv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Naziv.Name = "txt_Naziv"
        Me.txt_Naziv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Naziv.Style.Font.Bold = False
        Me.txt_Naziv.Value = "=Fields.Mat_Isprat_Out_Naziv"
        '
        't_J_EdMera
        '
        Me.t_J_EdMera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_EdMera.Name = "t_J_EdMera"
        Me.t_J_EdMera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_EdMera.Style.Font.Bold = True
        Me.t_J_EdMera.Value = "Ед.м."
        '
        'txt_EdMera
        '
        Me.txt_EdMera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_EdMera.Name = "txt_EdMera"
        Me.txt_EdMera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_EdMera.Style.Font.Bold = False
        Me.txt_EdMera.Value = "=Fields.Mat_Isprat_Out_EdMera"
        '
        't_J_Kolicina
        '
        Me.t_J_Kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Kolicina.Name = "t_J_Kolicina"
        Me.t_J_Kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Kolicina.Style.Font.Bold = True
        Me.t_J_Kolicina.Value = "Количина"
        '
        'txt_Kolicina
        '
        Me.txt_Kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Kolicina.Name = "txt_Kolicina"
        Me.txt_Kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Kolicina.Style.Font.Bold = False
        Me.txt_Kolicina.Value = "=Fields.Mat_Isprat_Out_Kolicina"
        '
        't_J_Cena
        '
        Me.t_J_Cena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Cena.Name = "t_J_Cena"
        Me.t_J_Cena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Cena.Style.Font.Bold = True
        Me.t_J_Cena.Value = "Цена со ДДВ"
        '
        'txt_Cena
        '
        Me.txt_Cena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Cena.Name = "txt_Cena"
        Me.txt_Cena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Cena.Style.Font.Bold = False
        Me.txt_Cena.Value = "=Fields.Mat_Isprat_Out_ProdCenaSoDDV"
        '
        't_J_Rabat
        '
        Me.t_J_Rabat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Rabat.Name = "t_J_Rabat"
        Me.t_J_Rabat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Rabat.Style.Font.Bold = True
        Me.t_J_Rabat.Value = "Рабат %"
        '
        'txt_Rabat
        '
        Me.txt_Rabat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Rabat.Name = "txt_Rabat"
        Me.txt_Rabat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Rabat.Style.Font.Bold = False
        Me.txt_Rabat.Value = "=Fields.Mat_Isprat_Out_RabatPos"
        '
        't_J_Iznos
        '
        Me.t_J_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.6R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Iznos.Name = "t_J_Iznos"
        Me.t_J_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Iznos.Style.Font.Bold = True
        Me.t_J_Iznos.Value = "Износ со ДДВ"
        '
        'txt_Iznos
        '
        Me.txt_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.6R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Iznos.Name = "txt_Iznos"
        Me.txt_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Iznos.Style.Font.Bold = False
        Me.txt_Iznos.Value = "=Fields.Mat_Isprat_Out_ProdIznosSoDDV"


        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_Naslov, Me.t_J_Rbr, Me.t_J_Sifra, Me.t_J_Naziv, Me.t_J_EdMera, Me.t_J_Kolicina, Me.t_J_Cena, Me.t_J_Rabat, Me.t_J_Iznos})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Rbr, Me.txt_Sifra, Me.txt_Naziv, Me.txt_EdMera, Me.txt_Kolicina, Me.txt_Cena, Me.txt_Rabat, Me.txt_Iznos})
        Me.detail.Name = "detail"
        '
        'RPT_SQL2
        '
        Me.RPT_SQL2.Name = "RPT_SQL2"
        Me.RPT_SQL2.ProviderName = "MySql.Data.MySqlClient"
        '
        'RPT_Raboten_Nalog_Artikli
        '
        Me.DataSource = Me.RPT_SQL2
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail})
        Me.Name = "RPT_Raboten_Nalog_Artikli"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
