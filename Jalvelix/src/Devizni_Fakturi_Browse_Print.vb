' Lays out a landscape A4 list bound to RPTSql, a MySQL query of mat_findok rows of type '000007'
' ordered by date and number. The supplier name comes from konplan_anal by account code, falling
' back to the klient row whose sub-account matches. The page header repeats the nine column
' captions, and the footer totals the last three columns.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' List of the foreign-currency purchase calculations (mat_findok, type 000007) as Vlezni_Devizni_Kal_Browse
''' shows them: date, number, supplier, invoice, currency and rate, the foreign amount and the amounts in denars
''' without and with VAT, with their totals, under the firm's name and the period. MatEX_Prodazba_Print.Print_Devizna_List
''' sets the query (Par_RPT_SQL) and the header.
''' </summary>
Public Class Devizni_Fakturi_Browse_Print
    Inherits Telerik.Reporting.Report

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Detail and footer boxes bind by column name, so any query put here must still return every
    ''' Fields name they use, DobavuvacEmri included.
    ''' </summary>
    Friend WithEvents RPTSql As Telerik.Reporting.SqlDataSource
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents txt_EmriFirme As Telerik.Reporting.TextBox
    Friend WithEvents t_Naslov As Telerik.Reporting.TextBox
    Friend WithEvents txt_Od_Datum As Telerik.Reporting.TextBox
    Friend WithEvents txt_Do_Datum As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each th_ caption shares its X offset and width with the td_ cell of the same number, so a
    ''' column must be moved or resized in both.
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
    ''' <summary>
    ''' Footer sums run over all rows. tf_0, tf_1 and tf_2 line up with columns 6, 7 and 8, at 136,
    ''' 156 and 180 mm.
    ''' </summary>
    Friend WithEvents tf_0 As Telerik.Reporting.TextBox
    Friend WithEvents tf_1 As Telerik.Reporting.TextBox
    Friend WithEvents tf_2 As Telerik.Reporting.TextBox
    Friend WithEvents tf_Vkupno As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.RPTSql = New Telerik.Reporting.SqlDataSource()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.t_Naslov = New Telerik.Reporting.TextBox()
        Me.txt_Od_Datum = New Telerik.Reporting.TextBox()
        Me.txt_Do_Datum = New Telerik.Reporting.TextBox()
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
        Me.tf_0 = New Telerik.Reporting.TextBox()
        Me.tf_1 = New Telerik.Reporting.TextBox()
        Me.tf_2 = New Telerik.Reporting.TextBox()
        Me.tf_Vkupno = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'RPTSql
        '
        Me.RPTSql.Name = "RPTSql"
        Me.RPTSql.ProviderName = "MySql.Data.MySqlClient"
        Me.RPTSql.SelectCommand = "SELECT mat_findok.Mat_FinDok_DataDok, mat_findok.Mat_FinDok_BrDok, mat_findok.Mat_FinDok_Dobavuvac, IFNULL((SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = mat_findok.Mat_FinDok_Dobavuvac LIMIT 1), (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_findok.Mat_FinDok_Dobavuvac LIMIT 1)) AS DobavuvacEmri, mat_findok.Mat_FinDok_BrFakturaVlez, mat_findok.Mat_FinDok_DevValuta, mat_findok.Mat_FinDok_DevKurs, mat_findok.Mat_FinDok_Marza, mat_findok.Mat_FinDok_IznosBezDDV, mat_findok.Mat_FinDok_IznosSoDDV FROM mat_findok WHERE mat_findok.Mat_FinDok_TipDok = '000007' ORDER BY mat_findok.Mat_FinDok_DataDok, mat_findok.Mat_FinDok_BrDok"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Mm(46R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_EmriFirme, Me.t_Naslov, Me.txt_Od_Datum, Me.txt_Do_Datum})
        Me.reportHeader.Name = "reportHeader"
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(120R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.txt_EmriFirme.Value = ""
        '
        't_Naslov
        '
        Me.t_Naslov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(8R))
        Me.t_Naslov.Name = "t_Naslov"
        Me.t_Naslov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(120R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.t_Naslov.Style.Font.Bold = True
        Me.t_Naslov.Value = "Девизни калкулации"
        '
        'txt_Od_Datum
        '
        Me.txt_Od_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(16R))
        Me.txt_Od_Datum.Name = "txt_Od_Datum"
        Me.txt_Od_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.txt_Od_Datum.Value = ""
        '
        'txt_Do_Datum
        '
        Me.txt_Do_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(24R))
        Me.txt_Do_Datum.Name = "txt_Do_Datum"
        Me.txt_Do_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.txt_Do_Datum.Value = ""
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Mm(8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.th_0, Me.th_1, Me.th_2, Me.th_3, Me.th_4, Me.th_5, Me.th_6, Me.th_7, Me.th_8})
        Me.pageHeader.Name = "pageHeader"
        '
        'th_0
        '
        Me.th_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_0.Name = "th_0"
        Me.th_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_0.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_0.Style.Font.Bold = True
        Me.th_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_0.Value = "Датум"
        '
        'th_1
        '
        Me.th_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_1.Name = "th_1"
        Me.th_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_1.Style.Font.Bold = True
        Me.th_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_1.Value = "Број"
        '
        'th_2
        '
        Me.th_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(34R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_2.Name = "th_2"
        Me.th_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_2.Style.Font.Bold = True
        Me.th_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_2.Value = "Добавувач"
        '
        'th_3
        '
        Me.th_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(82R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_3.Name = "th_3"
        Me.th_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_3.Style.Font.Bold = True
        Me.th_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_3.Value = "Фактура"
        '
        'th_4
        '
        Me.th_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(106R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_4.Name = "th_4"
        Me.th_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_4.Style.Font.Bold = True
        Me.th_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_4.Value = "Валута"
        '
        'th_5
        '
        Me.th_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(120R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_5.Name = "th_5"
        Me.th_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_5.Style.Font.Bold = True
        Me.th_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_5.Value = "Курс"
        '
        'th_6
        '
        Me.th_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(136R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_6.Name = "th_6"
        Me.th_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_6.Style.Font.Bold = True
        Me.th_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_6.Value = "Маржа"
        '
        'th_7
        '
        Me.th_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(156R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_7.Name = "th_7"
        Me.th_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_7.Style.Font.Bold = True
        Me.th_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_7.Value = "Износ без ДДВ"
        '
        'th_8
        '
        Me.th_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(180R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.th_8.Name = "th_8"
        Me.th_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24R), Telerik.Reporting.Drawing.Unit.Mm(7R))
        Me.th_8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.th_8.Style.Font.Bold = True
        Me.th_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.th_8.Value = "Износ со ДДВ"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.td_0, Me.td_1, Me.td_2, Me.td_3, Me.td_4, Me.td_5, Me.td_6, Me.td_7, Me.td_8})
        Me.detail.Name = "detail"
        '
        'td_0
        '
        Me.td_0.Format = "{0:dd.MM.yyyy}"
        Me.td_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_0.Name = "td_0"
        Me.td_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_0.Value = "= Fields.Mat_FinDok_DataDok"
        '
        'td_1
        '
        Me.td_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_1.Name = "td_1"
        Me.td_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_1.Value = "= Fields.Mat_FinDok_BrDok"
        '
        'td_2
        '
        Me.td_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(34R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_2.Name = "td_2"
        Me.td_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(48R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_2.Value = "= Fields.DobavuvacEmri"
        '
        'td_3
        '
        Me.td_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(82R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_3.Name = "td_3"
        Me.td_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_3.Value = "= Fields.Mat_FinDok_BrFakturaVlez"
        '
        'td_4
        '
        Me.td_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(106R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_4.Name = "td_4"
        Me.td_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(14R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_4.Value = "= Fields.Mat_FinDok_DevValuta"
        '
        'td_5
        '
        Me.td_5.Format = "{0:N4}"
        Me.td_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(120R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_5.Name = "td_5"
        Me.td_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_5.Value = "= Fields.Mat_FinDok_DevKurs"
        '
        'td_6
        '
        Me.td_6.Format = "{0:N2}"
        Me.td_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(136R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_6.Name = "td_6"
        Me.td_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_6.Value = "= Fields.Mat_FinDok_Marza"
        '
        'td_7
        '
        Me.td_7.Format = "{0:N2}"
        Me.td_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(156R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_7.Name = "td_7"
        Me.td_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_7.Value = "= Fields.Mat_FinDok_IznosBezDDV"
        '
        'td_8
        '
        Me.td_8.Format = "{0:N2}"
        Me.td_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(180R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.td_8.Name = "td_8"
        Me.td_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.td_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.td_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.td_8.Value = "= Fields.Mat_FinDok_IznosSoDDV"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Mm(8R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tf_Vkupno, Me.tf_0, Me.tf_1, Me.tf_2})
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
        Me.tf_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(136R), Telerik.Reporting.Drawing.Unit.Mm(1R))
        Me.tf_0.Name = "tf_0"
        Me.tf_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.tf_0.Style.Font.Bold = True
        Me.tf_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tf_0.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tf_0.Value = "= Sum(Fields.Mat_FinDok_Marza)"
        '
        'tf_1
        '
        Me.tf_1.Format = "{0:N2}"
        Me.tf_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(156R), Telerik.Reporting.Drawing.Unit.Mm(1R))
        Me.tf_1.Name = "tf_1"
        Me.tf_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.tf_1.Style.Font.Bold = True
        Me.tf_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tf_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tf_1.Value = "= Sum(Fields.Mat_FinDok_IznosBezDDV)"
        '
        'tf_2
        '
        Me.tf_2.Format = "{0:N2}"
        Me.tf_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(180R), Telerik.Reporting.Drawing.Unit.Mm(1R))
        Me.tf_2.Name = "tf_2"
        Me.tf_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(24R), Telerik.Reporting.Drawing.Unit.Mm(6R))
        Me.tf_2.Style.Font.Bold = True
        Me.tf_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.tf_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.tf_2.Value = "= Sum(Fields.Mat_FinDok_IznosSoDDV)"
        '
        'Devizni_Fakturi_Browse_Print
        '
        Me.DataSource = Me.RPTSql
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.reportHeader, Me.pageHeader, Me.detail, Me.reportFooter})
        Me.Name = "Devizni_Fakturi_Browse_Print"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.UnitOfMeasure = Telerik.Reporting.Drawing.UnitType.Mm
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(204R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
