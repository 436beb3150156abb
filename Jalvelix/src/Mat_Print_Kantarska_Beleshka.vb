' Builds an A4 Telerik report: a 3.6 cm header with the title, supplier fields and column
' captions, then one 0.5 cm detail row per record. All values come from =Fields expressions over
' RPT_SQL. The report computes nothing itself, not even the net quantity from the weighed quantity
' and the shrinkage.
Option Compare Text

''' <summary>
''' Weighbridge note of one receipt (mat_stavki_in lines of one FID and number with the supplier from klient): the
''' weighed and net quantities with the shrinkage per line; MatEX_Prodazba_Print sets RPT_SQL with @FID and @BrDok.
''' </summary>
Public Class Mat_Print_Kantarska_Beleshka
    Inherits Telerik.Reporting.Report
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    Friend WithEvents t_Naslov As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Only the provider is set here, so the report has no data until the caller supplies a query
    ''' and a connection.
    ''' </summary>
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Each caption shares its left edge and width with its detail box, for example 8.1 cm and 1.9
    ''' cm for Merena, so the columns line up; move both together.
    ''' </summary>
    Friend WithEvents t_J_Rbr As Telerik.Reporting.TextBox
    Friend WithEvents txt_Rbr As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Sifra As Telerik.Reporting.TextBox
    Friend WithEvents txt_Sifra As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Naziv As Telerik.Reporting.TextBox
    Friend WithEvents txt_Naziv As Telerik.Reporting.TextBox
    Friend WithEvents t_J_EdMera As Telerik.Reporting.TextBox
    Friend WithEvents txt_EdMera As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Merena As Telerik.Reporting.TextBox
    Friend WithEvents txt_Merena As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Kalo As Telerik.Reporting.TextBox
    Friend WithEvents txt_Kalo As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Kol As Telerik.Reporting.TextBox
    Friend WithEvents txt_Kol As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Cena As Telerik.Reporting.TextBox
    Friend WithEvents txt_Cena As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Iznos As Telerik.Reporting.TextBox
    Friend WithEvents txt_Iznos As Telerik.Reporting.TextBox
    Friend WithEvents t_Klient As Telerik.Reporting.TextBox
    Friend WithEvents l_t_Klient As Telerik.Reporting.TextBox
    Friend WithEvents t_BrDok As Telerik.Reporting.TextBox
    Friend WithEvents l_t_BrDok As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows the street and the number joined by one space.
    ''' </summary>
    Friend WithEvents t_Adresa As Telerik.Reporting.TextBox
    Friend WithEvents l_t_Adresa As Telerik.Reporting.TextBox
    Friend WithEvents t_Datum As Telerik.Reporting.TextBox
    Friend WithEvents l_t_Datum As Telerik.Reporting.TextBox
    Friend WithEvents t_Mesto As Telerik.Reporting.TextBox
    Friend WithEvents l_t_Mesto As Telerik.Reporting.TextBox
    Friend WithEvents t_EDB As Telerik.Reporting.TextBox
    Friend WithEvents l_t_EDB As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()

        Me.t_Naslov = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.t_J_Rbr = New Telerik.Reporting.TextBox()
        Me.txt_Rbr = New Telerik.Reporting.TextBox()
        Me.t_J_Sifra = New Telerik.Reporting.TextBox()
        Me.txt_Sifra = New Telerik.Reporting.TextBox()
        Me.t_J_Naziv = New Telerik.Reporting.TextBox()
        Me.txt_Naziv = New Telerik.Reporting.TextBox()
        Me.t_J_EdMera = New Telerik.Reporting.TextBox()
        Me.txt_EdMera = New Telerik.Reporting.TextBox()
        Me.t_J_Merena = New Telerik.Reporting.TextBox()
        Me.txt_Merena = New Telerik.Reporting.TextBox()
        Me.t_J_Kalo = New Telerik.Reporting.TextBox()
        Me.txt_Kalo = New Telerik.Reporting.TextBox()
        Me.t_J_Kol = New Telerik.Reporting.TextBox()
        Me.txt_Kol = New Telerik.Reporting.TextBox()
        Me.t_J_Cena = New Telerik.Reporting.TextBox()
        Me.txt_Cena = New Telerik.Reporting.TextBox()
        Me.t_J_Iznos = New Telerik.Reporting.TextBox()
        Me.txt_Iznos = New Telerik.Reporting.TextBox()
        Me.t_Klient = New Telerik.Reporting.TextBox()
        Me.l_t_Klient = New Telerik.Reporting.TextBox()
        Me.t_BrDok = New Telerik.Reporting.TextBox()
        Me.l_t_BrDok = New Telerik.Reporting.TextBox()
        Me.t_Adresa = New Telerik.Reporting.TextBox()
        Me.l_t_Adresa = New Telerik.Reporting.TextBox()
        Me.t_Datum = New Telerik.Reporting.TextBox()
        Me.l_t_Datum = New Telerik.Reporting.TextBox()
        Me.t_Mesto = New Telerik.Reporting.TextBox()
        Me.l_t_Mesto = New Telerik.Reporting.TextBox()
        Me.t_EDB = New Telerik.Reporting.TextBox()
        Me.l_t_EDB = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        't_Naslov
        '
        Me.t_Naslov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.t_Naslov.Name = "t_Naslov"
        Me.t_Naslov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.t_Naslov.Style.Font.Bold = True
        Me.t_Naslov.Value = "КАНТАРСКА БЕЛЕШКА"
        '
        't_J_Rbr
        '
        Me.t_J_Rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.t_J_Rbr.Name = "t_J_Rbr"
        Me.t_J_Rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Rbr.Style.Font.Bold = True
        Me.t_J_Rbr.Value = "Рб"
        '
        'txt_Rbr
        '
        Me.txt_Rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Rbr.Name = "txt_Rbr"
        Me.txt_Rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Rbr.Style.Font.Bold = False
        Me.txt_Rbr.Value = "=Fields.Mat_ST_IN_Rbr"
        '
        't_J_Sifra
        '
        Me.t_J_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.t_J_Sifra.Name = "t_J_Sifra"
        Me.t_J_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Sifra.Style.Font.Bold = True
        Me.t_J_Sifra.Value = "Шифра"
        '
        'txt_Sifra
        '
        Me.txt_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Sifra.Name = "txt_Sifra"
        Me.txt_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Sifra.Style.Font.Bold = False
        Me.txt_Sifra.Value = "=Fields.Mat_ST_IN_Sifra"
        '
        't_J_Naziv
        '
        Me.t_J_Naziv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.t_J_Naziv.Name = "t_J_Naziv"
        Me.t_J_Naziv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Naziv.Style.Font.Bold = True
        Me.t_J_Naziv.Value = "Назив"
        '
        'txt_Naziv
        '
        Me.txt_Naziv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Naziv.Name = "txt_Naziv"
        Me.txt_Naziv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Naziv.Style.Font.Bold = False
        Me.txt_Naziv.Value = "=Fields.Mat_ST_IN_EmriArt"
        '
        't_J_EdMera
        '
        Me.t_J_EdMera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.t_J_EdMera.Name = "t_J_EdMera"
        Me.t_J_EdMera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_EdMera.Style.Font.Bold = True
        Me.t_J_EdMera.Value = "Ед.м."
        '
        'txt_EdMera
        '
        Me.txt_EdMera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_EdMera.Name = "txt_EdMera"
        Me.txt_EdMera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_EdMera.Style.Font.Bold = False
        Me.txt_EdMera.Value = "=Fields.Mat_ST_IN_EdMera"
        '
        't_J_Merena
        '
        Me.t_J_Merena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.t_J_Merena.Name = "t_J_Merena"
        Me.t_J_Merena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Merena.Style.Font.Bold = True
        Me.t_J_Merena.Value = "Измерено"
        '
        'txt_Merena
        '
        Me.txt_Merena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Merena.Name = "txt_Merena"
        Me.txt_Merena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Merena.Style.Font.Bold = False
        Me.txt_Merena.Value = "=Fields.Mat_ST_IN_Merena_Kolicina"
        '
        't_J_Kalo
        '
        Me.t_J_Kalo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.t_J_Kalo.Name = "t_J_Kalo"
        Me.t_J_Kalo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Kalo.Style.Font.Bold = True
        Me.t_J_Kalo.Value = "Кало %"
        '
        'txt_Kalo
        '
        Me.txt_Kalo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Kalo.Name = "txt_Kalo"
        Me.txt_Kalo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Kalo.Style.Font.Bold = False
        Me.txt_Kalo.Value = "=Fields.Mat_ST_IN_Proc_Kalo"
        '
        't_J_Kol
        '
        Me.t_J_Kol.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.t_J_Kol.Name = "t_J_Kol"
        Me.t_J_Kol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Kol.Style.Font.Bold = True
        Me.t_J_Kol.Value = "Нето"
        '
        'txt_Kol
        '
        Me.txt_Kol.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Kol.Name = "txt_Kol"
        Me.txt_Kol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Kol.Style.Font.Bold = False
        Me.txt_Kol.Value = "=Fields.Mat_ST_IN_Kol"
        '
        't_J_Cena
        '
        Me.t_J_Cena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.t_J_Cena.Name = "t_J_Cena"
        Me.t_J_Cena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Cena.Style.Font.Bold = True
        Me.t_J_Cena.Value = "Цена"
        '
        'txt_Cena
        '
        Me.txt_Cena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Cena.Name = "txt_Cena"
        Me.txt_Cena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Cena.Style.Font.Bold = False
        Me.txt_Cena.Value = "=Fields.Mat_ST_IN_KCenaSoDDV"
        '
        't_J_Iznos
        '
        Me.t_J_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.t_J_Iznos.Name = "t_J_Iznos"
        Me.t_J_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Iznos.Style.Font.Bold = True
        Me.t_J_Iznos.Value = "Износ"
        '
        'txt_Iznos
        '
        Me.txt_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Iznos.Name = "txt_Iznos"
        Me.txt_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Iznos.Style.Font.Bold = False
        Me.txt_Iznos.Value = "=Fields.Mat_ST_IN_KIznosSoDDV"
        '
        'l_t_Klient
        '
        Me.l_t_Klient.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.l_t_Klient.Name = "l_t_Klient"
        Me.l_t_Klient.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_Klient.Value = "Добавувач"
        '
        't_Klient
        '
        Me.t_Klient.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_Klient.Name = "t_Klient"
        Me.t_Klient.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_Klient.Value = "=Fields.Klient_Emri"
        '
        'l_t_BrDok
        '
        Me.l_t_BrDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.l_t_BrDok.Name = "l_t_BrDok"
        Me.l_t_BrDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_BrDok.Value = "Број"
        '
        't_BrDok
        '
        Me.t_BrDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_BrDok.Name = "t_BrDok"
        Me.t_BrDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_BrDok.Value = "=Fields.Mat_ST_IN_BrDok"
        '
        'l_t_Adresa
        '
        Me.l_t_Adresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.l_t_Adresa.Name = "l_t_Adresa"
        Me.l_t_Adresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_Adresa.Value = "Адреса"
        '
        't_Adresa
        '
        Me.t_Adresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.t_Adresa.Name = "t_Adresa"
        Me.t_Adresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_Adresa.Value = "=Fields.Klient_Rruga + ' ' + Fields.Klient_RrugaNr"
        '
        'l_t_Datum
        '
        Me.l_t_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.l_t_Datum.Name = "l_t_Datum"
        Me.l_t_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_Datum.Value = "Датум"
        '
        't_Datum
        '
        Me.t_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.t_Datum.Name = "t_Datum"
        Me.t_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_Datum.Value = "=Fields.Mat_ST_IN_Datum"
        '
        'l_t_Mesto
        '
        Me.l_t_Mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.l_t_Mesto.Name = "l_t_Mesto"
        Me.l_t_Mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_Mesto.Value = "Место"
        '
        't_Mesto
        '
        Me.t_Mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.t_Mesto.Name = "t_Mesto"
        Me.t_Mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_Mesto.Value = "=Fields.Klient_Vendi"
        '
        'l_t_EDB
        '
        Me.l_t_EDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.l_t_EDB.Name = "l_t_EDB"
        Me.l_t_EDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_EDB.Value = "ЕДБ"
        '
        't_EDB
        '
        Me.t_EDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.t_EDB.Name = "t_EDB"
        Me.t_EDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_EDB.Value = "=Fields.Klient_NrTatimor"

        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.6R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_Naslov, Me.t_J_Rbr, Me.t_J_Sifra, Me.t_J_Naziv, Me.t_J_EdMera, Me.t_J_Merena, Me.t_J_Kalo, Me.t_J_Kol, Me.t_J_Cena, Me.t_J_Iznos, Me.l_t_Klient, Me.t_Klient, Me.l_t_BrDok, Me.t_BrDok, Me.l_t_Adresa, Me.t_Adresa, Me.l_t_Datum, Me.t_Datum, Me.l_t_Mesto, Me.t_Mesto, Me.l_t_EDB, Me.t_EDB})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Rbr, Me.txt_Sifra, Me.txt_Naziv, Me.txt_EdMera, Me.txt_Merena, Me.txt_Kalo, Me.txt_Kol, Me.txt_Cena, Me.txt_Iznos})
        Me.detail.Name = "detail"
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        '
        'Mat_Print_Kantarska_Beleshka
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail})
        Me.Name = "Mat_Print_Kantarska_Beleshka"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' Only builds the layout; the data binding is left to the caller.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
