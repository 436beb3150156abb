' A Telerik report whose only data source has a provider but no query. The caller has to give
' RptSQL_Presmetka a command and connection that return the ten fields the detail boxes bind to.
' Column titles in the header sit 1 cm down, directly above detail boxes of the same x position
' and width. The footer holds five label-and-value rows, with the 18% rate on the left and 5% on
' the right. Its value boxes start empty and have no format, so whatever text the caller writes
' appears exactly as given.
Option Compare Text

''' <summary>
''' Costing of a production calculation (mat_stavki_in lines of one FID), the first subreport of
''' Prt_Mat_Proizvod_Presm_Rabnal: purchase and sales values per line from RptSQL_Presmetka, and the totals per VAT
''' rate and margins that MatEX_Prodazba_Print works out and writes into the footer boxes.
''' </summary>
Public Class Rpt_Mat_Proizvod_Presmetka
    Inherits Telerik.Reporting.Report
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents t_Naslov As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Only ProviderName is set here. The query must return Mat_ST_IN_Rbr, Mat_ST_IN_Sifra,
    ''' Art_Emri, Mat_ST_IN_EdMera, Mat_ST_IN_Kol, Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_KIznosBezDDV,
    ''' Mat_ST_IN_MarzaPer, Mat_ST_IN_PCenaSoDDV and Mat_ST_IN_PIznosSoDDV.
    ''' </summary>
    Friend WithEvents RptSQL_Presmetka As Telerik.Reporting.SqlDataSource
    Friend WithEvents t_J_Rbr As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The detail boxes show raw field values with no Format, so numbers print as the query returns
    ''' them.
    ''' </summary>
    Friend WithEvents txt_Rbr As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Sifra As Telerik.Reporting.TextBox
    Friend WithEvents txt_Sifra As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Naziv As Telerik.Reporting.TextBox
    Friend WithEvents txt_Naziv As Telerik.Reporting.TextBox
    Friend WithEvents t_J_EdMera As Telerik.Reporting.TextBox
    Friend WithEvents txt_EdMera As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Kol As Telerik.Reporting.TextBox
    Friend WithEvents txt_Kol As Telerik.Reporting.TextBox
    Friend WithEvents t_nabcena As Telerik.Reporting.TextBox
    Friend WithEvents txt_NabCena As Telerik.Reporting.TextBox
    Friend WithEvents t_nabiznos As Telerik.Reporting.TextBox
    Friend WithEvents txt_NabIznos As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Marza As Telerik.Reporting.TextBox
    Friend WithEvents txt_Marza As Telerik.Reporting.TextBox
    Friend WithEvents t_J_ProdCena As Telerik.Reporting.TextBox
    Friend WithEvents txt_ProdCena As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This box holds the column title above txt_ProdIznos.
    ''' </summary>
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox
    Friend WithEvents txt_ProdIznos As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each t_ value box is paired with an l_t_ label on the same row 0.6 cm apart. The labels sit
    ''' at 0 and 9 cm, and the values at 3.5 and 12.5 cm.
    ''' </summary>
    Friend WithEvents t_nab_Iznos_18 As Telerik.Reporting.TextBox
    Friend WithEvents l_t_nab_Iznos_18 As Telerik.Reporting.TextBox
    Friend WithEvents t_nab_Iznos_5 As Telerik.Reporting.TextBox
    Friend WithEvents l_t_nab_Iznos_5 As Telerik.Reporting.TextBox
    Friend WithEvents t_nab_DDV18 As Telerik.Reporting.TextBox
    Friend WithEvents l_t_nab_DDV18 As Telerik.Reporting.TextBox
    Friend WithEvents t_nab_DDV5 As Telerik.Reporting.TextBox
    Friend WithEvents l_t_nab_DDV5 As Telerik.Reporting.TextBox
    Friend WithEvents t_marza18 As Telerik.Reporting.TextBox
    Friend WithEvents l_t_marza18 As Telerik.Reporting.TextBox
    Friend WithEvents t_marza5 As Telerik.Reporting.TextBox
    Friend WithEvents l_t_marza5 As Telerik.Reporting.TextBox
    Friend WithEvents t_prodDDV_18 As Telerik.Reporting.TextBox
    Friend WithEvents l_t_prodDDV_18 As Telerik.Reporting.TextBox
    Friend WithEvents t_prodDDV_5 As Telerik.Reporting.TextBox
    Friend WithEvents l_t_prodDDV_5 As Telerik.Reporting.TextBox
    Friend WithEvents t_prod_18 As Telerik.Reporting.TextBox
    Friend WithEvents l_t_prod_18 As Telerik.Reporting.TextBox
    Friend WithEvents t_prod_5 As Telerik.Reporting.TextBox
    Friend WithEvents l_t_prod_5 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.t_Naslov = New Telerik.Reporting.TextBox()
        Me.RptSQL_Presmetka = New Telerik.Reporting.SqlDataSource()
        Me.t_J_Rbr = New Telerik.Reporting.TextBox()
        Me.txt_Rbr = New Telerik.Reporting.TextBox()
        Me.t_J_Sifra = New Telerik.Reporting.TextBox()
        Me.txt_Sifra = New Telerik.Reporting.TextBox()
        Me.t_J_Naziv = New Telerik.Reporting.TextBox()
        Me.txt_Naziv = New Telerik.Reporting.TextBox()
        Me.t_J_EdMera = New Telerik.Reporting.TextBox()
        Me.txt_EdMera = New Telerik.Reporting.TextBox()
        Me.t_J_Kol = New Telerik.Reporting.TextBox()
        Me.txt_Kol = New Telerik.Reporting.TextBox()
        Me.t_nabcena = New Telerik.Reporting.TextBox()
        Me.txt_NabCena = New Telerik.Reporting.TextBox()
        Me.t_nabiznos = New Telerik.Reporting.TextBox()
        Me.txt_NabIznos = New Telerik.Reporting.TextBox()
        Me.t_J_Marza = New Telerik.Reporting.TextBox()
        Me.txt_Marza = New Telerik.Reporting.TextBox()
        Me.t_J_ProdCena = New Telerik.Reporting.TextBox()
        Me.txt_ProdCena = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.txt_ProdIznos = New Telerik.Reporting.TextBox()
        Me.t_nab_Iznos_18 = New Telerik.Reporting.TextBox()
        Me.l_t_nab_Iznos_18 = New Telerik.Reporting.TextBox()
        Me.t_nab_Iznos_5 = New Telerik.Reporting.TextBox()
        Me.l_t_nab_Iznos_5 = New Telerik.Reporting.TextBox()
        Me.t_nab_DDV18 = New Telerik.Reporting.TextBox()
        Me.l_t_nab_DDV18 = New Telerik.Reporting.TextBox()
        Me.t_nab_DDV5 = New Telerik.Reporting.TextBox()
        Me.l_t_nab_DDV5 = New Telerik.Reporting.TextBox()
        Me.t_marza18 = New Telerik.Reporting.TextBox()
        Me.l_t_marza18 = New Telerik.Reporting.TextBox()
        Me.t_marza5 = New Telerik.Reporting.TextBox()
        Me.l_t_marza5 = New Telerik.Reporting.TextBox()
        Me.t_prodDDV_18 = New Telerik.Reporting.TextBox()
        Me.l_t_prodDDV_18 = New Telerik.Reporting.TextBox()
        Me.t_prodDDV_5 = New Telerik.Reporting.TextBox()
        Me.l_t_prodDDV_5 = New Telerik.Reporting.TextBox()
        Me.t_prod_18 = New Telerik.Reporting.TextBox()
        Me.l_t_prod_18 = New Telerik.Reporting.TextBox()
        Me.t_prod_5 = New Telerik.Reporting.TextBox()
        Me.l_t_prod_5 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        't_Naslov
        '
        Me.t_Naslov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.t_Naslov.Name = "t_Naslov"
        Me.t_Naslov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.t_Naslov.Style.Font.Bold = True
        Me.t_Naslov.Value = "КАЛКУЛАЦИЈА"
        '
        't_J_Rbr
        '
        Me.t_J_Rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Rbr.Name = "t_J_Rbr"
        Me.t_J_Rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Rbr.Style.Font.Bold = True
        Me.t_J_Rbr.Value = "Рб"
        '
        'txt_Rbr
        '
        Me.txt_Rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Rbr.Name = "txt_Rbr"
        Me.txt_Rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Rbr.Style.Font.Bold = False
        Me.txt_Rbr.Value = "=Fields.Mat_ST_IN_Rbr"
        '
        't_J_Sifra
        '
        Me.t_J_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Sifra.Name = "t_J_Sifra"
        Me.t_J_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Sifra.Style.Font.Bold = True
        Me.t_J_Sifra.Value = "Шифра"
        '
        'txt_Sifra
        '
        Me.txt_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Sifra.Name = "txt_Sifra"
        Me.txt_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Sifra.Style.Font.Bold = False
        Me.txt_Sifra.Value = "=Fields.Mat_ST_IN_Sifra"
        '
        't_J_Naziv
        '
        Me.t_J_Naziv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Naziv.Name = "t_J_Naziv"
        Me.t_J_Naziv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Naziv.Style.Font.Bold = True
        Me.t_J_Naziv.Value = "Назив"
        '
        'txt_Naziv
        '
        Me.txt_Naziv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Naziv.Name = "txt_Naziv"
        Me.txt_Naziv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Naziv.Style.Font.Bold = False
        Me.txt_Naziv.Value = "=Fields.Art_Emri"
        '
        't_J_EdMera
        '
        Me.t_J_EdMera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_EdMera.Name = "t_J_EdMera"
        Me.t_J_EdMera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_EdMera.Style.Font.Bold = True
        Me.t_J_EdMera.Value = "Ед.м."
        '
        'txt_EdMera
        '
        Me.txt_EdMera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_EdMera.Name = "txt_EdMera"
        Me.txt_EdMera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_EdMera.Style.Font.Bold = False
        Me.txt_EdMera.Value = "=Fields.Mat_ST_IN_EdMera"
        '
        't_J_Kol
        '
        Me.t_J_Kol.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Kol.Name = "t_J_Kol"
        Me.t_J_Kol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Kol.Style.Font.Bold = True
        Me.t_J_Kol.Value = "Количина"
        '
        'txt_Kol
        '
        Me.txt_Kol.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Kol.Name = "txt_Kol"
        Me.txt_Kol.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Kol.Style.Font.Bold = False
        Me.txt_Kol.Value = "=Fields.Mat_ST_IN_Kol"
        '
        't_nabcena
        '
        Me.t_nabcena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_nabcena.Name = "t_nabcena"
        Me.t_nabcena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_nabcena.Style.Font.Bold = True
        Me.t_nabcena.Value = "Наб. цена"
        '
        'txt_NabCena
        '
        Me.txt_NabCena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_NabCena.Name = "txt_NabCena"
        Me.txt_NabCena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_NabCena.Style.Font.Bold = False
        Me.txt_NabCena.Value = "=Fields.Mat_ST_IN_KEdinCenBezDDV"
        '
        't_nabiznos
        '
        Me.t_nabiznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.4R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_nabiznos.Name = "t_nabiznos"
        Me.t_nabiznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_nabiznos.Style.Font.Bold = True
        Me.t_nabiznos.Value = "Наб. износ"
        '
        'txt_NabIznos
        '
        Me.txt_NabIznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_NabIznos.Name = "txt_NabIznos"
        Me.txt_NabIznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_NabIznos.Style.Font.Bold = False
        Me.txt_NabIznos.Value = "=Fields.Mat_ST_IN_KIznosBezDDV"
        '
        't_J_Marza
        '
        Me.t_J_Marza.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.4R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Marza.Name = "t_J_Marza"
        Me.t_J_Marza.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Marza.Style.Font.Bold = True
        Me.t_J_Marza.Value = "Маржа %"
        '
        'txt_Marza
        '
        Me.txt_Marza.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Marza.Name = "txt_Marza"
        Me.txt_Marza.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Marza.Style.Font.Bold = False
        Me.txt_Marza.Value = "=Fields.Mat_ST_IN_MarzaPer"
        '
        't_J_ProdCena
        '
        Me.t_J_ProdCena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.8R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_ProdCena.Name = "t_J_ProdCena"
        Me.t_J_ProdCena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_ProdCena.Style.Font.Bold = True
        Me.t_J_ProdCena.Value = "Прод. цена"
        '
        'txt_ProdCena
        '
        Me.txt_ProdCena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.8R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_ProdCena.Name = "txt_ProdCena"
        Me.txt_ProdCena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_ProdCena.Style.Font.Bold = False
        Me.txt_ProdCena.Value = "=Fields.Mat_ST_IN_PCenaSoDDV"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox59.Style.Font.Bold = True
        Me.TextBox59.Value = "Прод. износ"
        '
        'txt_ProdIznos
        '
        Me.txt_ProdIznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_ProdIznos.Name = "txt_ProdIznos"
        Me.txt_ProdIznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_ProdIznos.Style.Font.Bold = False
        Me.txt_ProdIznos.Value = "=Fields.Mat_ST_IN_PIznosSoDDV"
        '
        'l_t_nab_Iznos_18
        '
        Me.l_t_nab_Iznos_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.l_t_nab_Iznos_18.Name = "l_t_nab_Iznos_18"
        Me.l_t_nab_Iznos_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_nab_Iznos_18.Value = "Наб. износ 18%"
        '
        't_nab_Iznos_18
        '
        Me.t_nab_Iznos_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.t_nab_Iznos_18.Name = "t_nab_Iznos_18"
        Me.t_nab_Iznos_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_nab_Iznos_18.Value = ""
        '
        'l_t_nab_Iznos_5
        '
        Me.l_t_nab_Iznos_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.l_t_nab_Iznos_5.Name = "l_t_nab_Iznos_5"
        Me.l_t_nab_Iznos_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_nab_Iznos_5.Value = "Наб. износ 5%"
        '
        't_nab_Iznos_5
        '
        Me.t_nab_Iznos_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.t_nab_Iznos_5.Name = "t_nab_Iznos_5"
        Me.t_nab_Iznos_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_nab_Iznos_5.Value = ""
        '
        'l_t_nab_DDV18
        '
        Me.l_t_nab_DDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.l_t_nab_DDV18.Name = "l_t_nab_DDV18"
        Me.l_t_nab_DDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_nab_DDV18.Value = "Наб. ДДВ 18%"
        '
        't_nab_DDV18
        '
        Me.t_nab_DDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.t_nab_DDV18.Name = "t_nab_DDV18"
        Me.t_nab_DDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_nab_DDV18.Value = ""
        '
        'l_t_nab_DDV5
        '
        Me.l_t_nab_DDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.l_t_nab_DDV5.Name = "l_t_nab_DDV5"
        Me.l_t_nab_DDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_nab_DDV5.Value = "Наб. ДДВ 5%"
        '
        't_nab_DDV5
        '
        Me.t_nab_DDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.t_nab_DDV5.Name = "t_nab_DDV5"
        Me.t_nab_DDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_nab_DDV5.Value = ""
        '
        'l_t_marza18
        '
        Me.l_t_marza18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.l_t_marza18.Name = "l_t_marza18"
        Me.l_t_marza18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_marza18.Value = "Маржа 18%"
        '
        't_marza18
        '
        Me.t_marza18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.t_marza18.Name = "t_marza18"
        Me.t_marza18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_marza18.Value = ""
        '
        'l_t_marza5
        '
        Me.l_t_marza5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.l_t_marza5.Name = "l_t_marza5"
        Me.l_t_marza5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_marza5.Value = "Маржа 5%"
        '
        't_marza5
        '
        Me.t_marza5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.t_marza5.Name = "t_marza5"
        Me.t_marza5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_marza5.Value = ""
        '
        'l_t_prodDDV_18
        '
        Me.l_t_prodDDV_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.l_t_prodDDV_18.Name = "l_t_prodDDV_18"
        Me.l_t_prodDDV_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_prodDDV_18.Value = "Прод. ДДВ 18%"
        '
        't_prodDDV_18
        '
        Me.t_prodDDV_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.t_prodDDV_18.Name = "t_prodDDV_18"
        Me.t_prodDDV_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_prodDDV_18.Value = ""
        '
        'l_t_prodDDV_5
        '
        Me.l_t_prodDDV_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.l_t_prodDDV_5.Name = "l_t_prodDDV_5"
        Me.l_t_prodDDV_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_prodDDV_5.Value = "Прод. ДДВ 5%"
        '
        't_prodDDV_5
        '
        Me.t_prodDDV_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.t_prodDDV_5.Name = "t_prodDDV_5"
        Me.t_prodDDV_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_prodDDV_5.Value = ""
        '
        'l_t_prod_18
        '
        Me.l_t_prod_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.l_t_prod_18.Name = "l_t_prod_18"
        Me.l_t_prod_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_prod_18.Value = "Прод. износ 18%"
        '
        't_prod_18
        '
        Me.t_prod_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.t_prod_18.Name = "t_prod_18"
        Me.t_prod_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_prod_18.Value = ""
        '
        'l_t_prod_5
        '
        Me.l_t_prod_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.l_t_prod_5.Name = "l_t_prod_5"
        Me.l_t_prod_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.l_t_prod_5.Value = "Прод. износ 5%"
        '
        't_prod_5
        '
        Me.t_prod_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.t_prod_5.Name = "t_prod_5"
        Me.t_prod_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_prod_5.Value = ""

        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_Naslov, Me.t_J_Rbr, Me.t_J_Sifra, Me.t_J_Naziv, Me.t_J_EdMera, Me.t_J_Kol, Me.t_nabcena, Me.t_nabiznos, Me.t_J_Marza, Me.t_J_ProdCena, Me.TextBox59})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Rbr, Me.txt_Sifra, Me.txt_Naziv, Me.txt_EdMera, Me.txt_Kol, Me.txt_NabCena, Me.txt_NabIznos, Me.txt_Marza, Me.txt_ProdCena, Me.txt_ProdIznos})
        Me.detail.Name = "detail"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.4R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.l_t_nab_Iznos_18, Me.t_nab_Iznos_18, Me.l_t_nab_Iznos_5, Me.t_nab_Iznos_5, Me.l_t_nab_DDV18, Me.t_nab_DDV18, Me.l_t_nab_DDV5, Me.t_nab_DDV5, Me.l_t_marza18, Me.t_marza18, Me.l_t_marza5, Me.t_marza5, Me.l_t_prodDDV_18, Me.t_prodDDV_18, Me.l_t_prodDDV_5, Me.t_prodDDV_5, Me.l_t_prod_18, Me.t_prod_18, Me.l_t_prod_5, Me.t_prod_5})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'RptSQL_Presmetka
        '
        Me.RptSQL_Presmetka.Name = "RptSQL_Presmetka"
        Me.RptSQL_Presmetka.ProviderName = "MySql.Data.MySqlClient"
        '
        'Rpt_Mat_Proizvod_Presmetka
        '
        Me.DataSource = Me.RptSQL_Presmetka
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.Name = "Rpt_Mat_Proizvod_Presmetka"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' Calling InitializeComponent also assigns RptSQL_Presmetka as the report's DataSource.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
