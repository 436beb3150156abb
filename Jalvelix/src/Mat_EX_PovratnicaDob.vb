' Defines a landscape A4 Telerik report bound to a MySQL SqlDataSource, which selects one
' document's lines through the @BrDok and @FID parameters. The report header binds the supplier,
' sales point and document fields. The page header repeats ten column captions, the detail section
' prints one line per row, and the footer sums the VAT and amount columns.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Return of goods to the supplier (663201): the lines of the return in mat_stavki_in with the supplier's
''' name, address and place, the sales point, and per line the quantity, VAT rate, price without and with
''' VAT, the VAT and the amount, with their totals. MatEX_Prodazba_Print.Print_PovratDobavuvac sets the
''' query (by document number and FID) and the document's title (t_J_NazivDok).
''' </summary>
Public Class Mat_EX_PovratnicaDob
    Inherits Telerik.Reporting.Report

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The supplier name comes from the analytic account whose code equals Mat_ST_IN_Dobavuvac.
    ''' IFNULL falls back to the client with that sub-account. Address and place use LIMIT 1 with no
    ''' ORDER BY, so one row is taken even when several clients match.
    ''' </summary>
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents t_J_NazivDok As Telerik.Reporting.TextBox
    Friend WithEvents t_Dobavuvac As Telerik.Reporting.TextBox
    Friend WithEvents t_DobAdresa As Telerik.Reporting.TextBox
    Friend WithEvents t_DobMesto As Telerik.Reporting.TextBox
    Friend WithEvents t_ProdMesto As Telerik.Reporting.TextBox
    Friend WithEvents t_BrDok As Telerik.Reporting.TextBox
    Friend WithEvents t_Datum As Telerik.Reporting.TextBox
    Friend WithEvents t_Faktura As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each th_n has the same X offset and width as td_n, e.g. th_6 and td_6 both sit at 113 mm and
    ''' are 20 mm wide, so a column change must be made in both.
    ''' </summary>
    Friend WithEvents th_0 As Telerik.Reporting.TextBox
    Friend WithEvents td_0 As Telerik.Reporting.TextBox
    Friend WithEvents th_1 As Telerik.Reporting.TextBox
    Friend WithEvents td_1 As Telerik.Reporting.TextBox
    Friend WithEvents th_2 As Telerik.Reporting.TextBox
    Friend WithEvents td_2 As Telerik.Reporting.TextBox
    Friend WithEvents th_3 As Telerik.Reporting.TextBox
    Friend WithEvents td_3 As Telerik.Reporting.TextBox
    Friend WithEvents th_4 As Telerik.Reporting.TextBox
    Friend WithEvents td_4 As Telerik.Reporting.TextBox
    Friend WithEvents th_5 As Telerik.Reporting.TextBox
    Friend WithEvents td_5 As Telerik.Reporting.TextBox
    Friend WithEvents th_6 As Telerik.Reporting.TextBox
    Friend WithEvents td_6 As Telerik.Reporting.TextBox
    Friend WithEvents th_7 As Telerik.Reporting.TextBox
    Friend WithEvents td_7 As Telerik.Reporting.TextBox
    Friend WithEvents th_8 As Telerik.Reporting.TextBox
    Friend WithEvents td_8 As Telerik.Reporting.TextBox
    Friend WithEvents th_9 As Telerik.Reporting.TextBox
    Friend WithEvents td_9 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' tf_0 and tf_1 sit at the X positions of td_8 and td_9 and sum those fields over all rows.
    ''' The last column ends at 171 + 22 = 193 mm, the report Width.
    ''' </summary>
    Friend WithEvents tf_0 As Telerik.Reporting.TextBox
    Friend WithEvents tf_1 As Telerik.Reporting.TextBox
    Friend WithEvents tf_Vkupno As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.t_J_NazivDok = New Telerik.Reporting.TextBox()
        Me.t_Dobavuvac = New Telerik.Reporting.TextBox()
        Me.t_DobAdresa = New Telerik.Reporting.TextBox()
        Me.t_DobMesto = New Telerik.Reporting.TextBox()
        Me.t_ProdMesto = New Telerik.Reporting.TextBox()
        Me.t_BrDok = New Telerik.Reporting.TextBox()
        Me.t_Datum = New Telerik.Reporting.TextBox()
        Me.t_Faktura = New Telerik.Reporting.TextBox()
        Me.th_0 = New Telerik.Reporting.TextBox()
        Me.td_0 = New Telerik.Reporting.TextBox()
        Me.th_1 = New Telerik.Reporting.TextBox()
        Me.td_1 = New Telerik.Reporting.TextBox()
        Me.th_2 = New Telerik.Reporting.TextBox()
        Me.td_2 = New Telerik.Reporting.TextBox()
        Me.th_3 = New Telerik.Reporting.TextBox()
        Me.td_3 = New Telerik.Reporting.TextBox()
        Me.th_4 = New Telerik.Reporting.TextBox()
        Me.td_4 = New Telerik.Reporting.TextBox()
        Me.th_5 = New Telerik.Reporting.TextBox()
        Me.td_5 = New Telerik.Reporting.TextBox()
        Me.th_6 = New Telerik.Reporting.TextBox()
        Me.td_6 = New Telerik.Reporting.TextBox()
        Me.th_7 = New Telerik.Reporting.TextBox()
        Me.td_7 = New Telerik.Reporting.TextBox()
        Me.th_8 = New Telerik.Reporting.TextBox()
        Me.td_8 = New Telerik.Reporting.TextBox()
        Me.th_9 = New Telerik.Reporting.TextBox()
        Me.td_9 = New Telerik.Reporting.TextBox()
        Me.tf_0 = New Telerik.Reporting.TextBox()
        Me.tf_1 = New Telerik.Reporting.TextBox()
        Me.tf_Vkupno = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Me.RPT_SQL.SelectCommand = "SELECT mat_stavki_in.Mat_ST_IN_BrDok, IFNULL((SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE Anal_konto = mat_stavki_in.Mat_ST_IN_Dobavuvac), (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_in.Mat_ST_IN_Dobavuvac)) AS DobavuvacEmri, (SELECT klient.Klient_Rruga FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_in.Mat_ST_IN_Dobavuvac LIMIT 1) AS DobavuvacAdresa, (SELECT klient.Klient_Vendi FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_in.Mat_ST_IN_Dobavuvac LIMIT 1) AS DobavuvacMesto, mat_stavki_in.Mat_ST_IN_Dobavuvac, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Datum, mat_stavki_in.Mat_ST_IN_Pr1, (SELECT njesia_pune.NjesiaPune_Emri FROM njesia_pune WHERE NjesiaPune_Konto = mat_stavki_in.Mat_ST_IN_Pr1) AS ImeProdMesto, mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, (SELECT art.Art_Emri FROM art WHERE Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra) AS Art_Naziv, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_KIznosSoDDV FROM mat_stavki_in WHERE Mat_ST_IN_BrDok = @BrDok AND Mat_ST_IN_FID = @FID"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Mm(78R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_NazivDok, Me.t_Dobavuvac, Me.t_DobAdresa, Me.t_DobMesto, Me.t_ProdMesto, Me.t_BrDok, Me.t_Datum, Me.t_Faktura})
        Me.reportHeader.Name = "reportHeader"
        '
        't_J_NazivDok
        '
        Me.t_J_NazivDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.t_J_NazivDok.Name = "t_J_NazivDok"
        Me.t_J_NazivDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(120R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_J_NazivDok.Style.Font.Bold = True
        Me.t_J_NazivDok.Value = "Повратница до добавувач"
        '
        't_Dobavuvac
        '
        Me.t_Dobavuvac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(8R))
        Me.t_Dobavuvac.Name = "t_Dobavuvac"
        Me.t_Dobavuvac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(120R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_Dobavuvac.Style.Font.Bold = True
        Me.t_Dobavuvac.Value = "= Fields.DobavuvacEmri"
        '
        't_DobAdresa
        '
        Me.t_DobAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(16R))
        Me.t_DobAdresa.Name = "t_DobAdresa"
        Me.t_DobAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(120R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_DobAdresa.Value = "= Fields.DobavuvacAdresa"
        '
        't_DobMesto
        '
        Me.t_DobMesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(24R))
        Me.t_DobMesto.Name = "t_DobMesto"
        Me.t_DobMesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(120R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_DobMesto.Value = "= Fields.DobavuvacMesto"
        '
        't_ProdMesto
        '
        Me.t_ProdMesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(32R))
        Me.t_ProdMesto.Name = "t_ProdMesto"
        Me.t_ProdMesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(120R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_ProdMesto.Value = "= Fields.ImeProdMesto"
        '
        't_BrDok
        '
        Me.t_BrDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(40R))
        Me.t_BrDok.Name = "t_BrDok"
        Me.t_BrDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(60R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_BrDok.Value = "= Fields.Mat_ST_IN_BrDok"
        '
        't_Datum
        '
        Me.t_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(48R))
        Me.t_Datum.Name = "t_Datum"
        Me.t_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(60R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_Datum.Value = "= Fields.Mat_ST_IN_Datum"
        '
        't_Faktura
        '
        Me.t_Faktura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(56R))
        Me.t_Faktura.Name = "t_Faktura"
        Me.t_Faktura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(60R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_Faktura.Value = "= Fields.Mat_ST_IN_BrFaktura"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Mm(8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.th_0, Me.th_1, Me.th_2, Me.th_3, Me.th_4, Me.th_5, Me.th_6, Me.th_7, Me.th_8, Me.th_9})
        Me.pageHeader.Name = "pageHeader"
        '
        'th_0
        '
        Me.th_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_0.Name = "th_0"
        Me.th_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_0.Style.Font.Bold = True
        Me.th_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_0.Value = "Р.бр."
        '
        'th_1
        '
        Me.th_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_1.Name = "th_1"
        Me.th_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_1.Style.Font.Bold = True
        Me.th_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_1.Value = "Шифра"
        '
        'th_2
        '
        Me.th_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(28R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_2.Name = "th_2"
        Me.th_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(45R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_2.Style.Font.Bold = True
        Me.th_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_2.Value = "Артикал"
        '
        'th_3
        '
        Me.th_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(73R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_3.Name = "th_3"
        Me.th_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_3.Style.Font.Bold = True
        Me.th_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_3.Value = "Ед.м."
        '
        'th_4
        '
        Me.th_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(85R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_4.Name = "th_4"
        Me.th_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_4.Style.Font.Bold = True
        Me.th_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_4.Value = "Количина"
        '
        'th_5
        '
        Me.th_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(101R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_5.Name = "th_5"
        Me.th_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_5.Style.Font.Bold = True
        Me.th_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_5.Value = "ДДВ %"
        '
        'th_6
        '
        Me.th_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(113R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_6.Name = "th_6"
        Me.th_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_6.Style.Font.Bold = True
        Me.th_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_6.Value = "Цена без ДДВ"
        '
        'th_7
        '
        Me.th_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(133R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_7.Name = "th_7"
        Me.th_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_7.Style.Font.Bold = True
        Me.th_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_7.Value = "Цена со ДДВ"
        '
        'th_8
        '
        Me.th_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(153R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_8.Name = "th_8"
        Me.th_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_8.Style.Font.Bold = True
        Me.th_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_8.Value = "ДДВ"
        '
        'th_9
        '
        Me.th_9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(171R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_9.Name = "th_9"
        Me.th_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_9.Style.Font.Bold = True
        Me.th_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_9.Value = "Износ"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.td_0, Me.td_1, Me.td_2, Me.td_3, Me.td_4, Me.td_5, Me.td_6, Me.td_7, Me.td_8, Me.td_9})
        Me.detail.Name = "detail"
        '
        'td_0
        '
        Me.td_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_0.Name = "td_0"
        Me.td_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_0.Value = "= Fields.Mat_ST_IN_Rbr"
        '
        'td_1
        '
        Me.td_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_1.Name = "td_1"
        Me.td_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_1.Value = "= Fields.Mat_ST_IN_Sifra"
        '
        'td_2
        '
        Me.td_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(28R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_2.Name = "td_2"
        Me.td_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(45R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_2.Value = "= Fields.Art_Naziv"
        '
        'td_3
        '
        Me.td_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(73R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_3.Name = "td_3"
        Me.td_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_3.Value = "= Fields.Mat_ST_IN_EdMera"
        '
        'td_4
        '
        Me.td_4.Format = "{0:N2}"
        Me.td_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(85R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_4.Name = "td_4"
        Me.td_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_4.Value = "= Fields.Mat_ST_IN_Kol"
        '
        'td_5
        '
        Me.td_5.Format = "{0:N0}"
        Me.td_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(101R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_5.Name = "td_5"
        Me.td_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_5.Value = "= Fields.Mat_ST_IN_DDVStapka"
        '
        'td_6
        '
        Me.td_6.Format = "{0:N2}"
        Me.td_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(113R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_6.Name = "td_6"
        Me.td_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_6.Value = "= Fields.Mat_ST_IN_KEdinCenBezDDV"
        '
        'td_7
        '
        Me.td_7.Format = "{0:N2}"
        Me.td_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(133R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_7.Name = "td_7"
        Me.td_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_7.Value = "= Fields.Mat_ST_IN_KEdinCenaSoDDV"
        '
        'td_8
        '
        Me.td_8.Format = "{0:N2}"
        Me.td_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(153R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_8.Name = "td_8"
        Me.td_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_8.Value = "= Fields.Mat_ST_IN_KIznosDDVVlez"
        '
        'td_9
        '
        Me.td_9.Format = "{0:N2}"
        Me.td_9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(171R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_9.Name = "td_9"
        Me.td_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_9.Value = "= Fields.Mat_ST_IN_KIznosSoDDV"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Mm(8R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tf_Vkupno, Me.tf_0, Me.tf_1})
        Me.reportFooter.Name = "reportFooter"
        '
        'tf_Vkupno
        '
        Me.tf_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(1R))
        Me.tf_Vkupno.Name = "tf_Vkupno"
        Me.tf_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.tf_Vkupno.Style.Font.Bold = True
        Me.tf_Vkupno.Value = "Вкупно :"
        '
        'tf_0
        '
        Me.tf_0.Format = "{0:N2}"
        Me.tf_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(153R), Telerik.Reporting.Drawing.Unit.Mm(1R))
        Me.tf_0.Name = "tf_0"
        Me.tf_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(18R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.tf_0.Style.Font.Bold = True
        Me.tf_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tf_0.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tf_0.Value = "= Sum(Fields.Mat_ST_IN_KIznosDDVVlez)"
        '
        'tf_1
        '
        Me.tf_1.Format = "{0:N2}"
        Me.tf_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(171R), Telerik.Reporting.Drawing.Unit.Mm(1R))
        Me.tf_1.Name = "tf_1"
        Me.tf_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(22R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.tf_1.Style.Font.Bold = True
        Me.tf_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tf_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tf_1.Value = "= Sum(Fields.Mat_ST_IN_KIznosSoDDV)"
        '
        'Mat_EX_PovratnicaDob
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.reportHeader, Me.pageHeader, Me.detail, Me.reportFooter})
        Me.Name = "Mat_EX_PovratnicaDob"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(193R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
