' Lays out an A4 Telerik report: bold labels in the header, one detail line per RPT_SQL row, and
' two subreports in the footer, so they print once after all detail lines.
Option Compare Text

''' <summary>
''' Work order (document kind 000212 in mat_stavki_isprat_out): its header from RPT_SQL, its articles
''' (RPT_Raboten_Nalog_Artikli, SubReport1) and its work done (RPT_Raboten_Nalog_Raboti, SubReport2); MatEX_Prodazba_Print sets
''' the three queries and hides a subreport whose query is empty.
''' </summary>
Public Class RPT_Raboten_Nalog
    Inherits Telerik.Reporting.Report
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents t_Naslov As Telerik.Reporting.TextBox
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Each t_J_ label sits at 1.0 cm above the txt_ box sharing its left edge and width; widths
    ''' 1.4+2.2+4.4+3.2+2.2+2.6+2.0 fill the 18 cm report width, so resizing one column means
    ''' shifting the others.
    ''' </summary>
    Friend WithEvents t_J_BrDok As Telerik.Reporting.TextBox
    Friend WithEvents txt_BrDok As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Datum As Telerik.Reporting.TextBox
    Friend WithEvents txt_Datum As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Kupuvac As Telerik.Reporting.TextBox
    Friend WithEvents txt_Kupuvac As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Adresa As Telerik.Reporting.TextBox
    Friend WithEvents txt_Adresa As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Mesto As Telerik.Reporting.TextBox
    Friend WithEvents txt_Mesto As Telerik.Reporting.TextBox
    Friend WithEvents t_J_OE As Telerik.Reporting.TextBox
    Friend WithEvents txt_OE As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Opis As Telerik.Reporting.TextBox
    Friend WithEvents txt_Opis As Telerik.Reporting.TextBox
    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
    ''' <summary>
    ''' These instances are the ReportDocuments of the subreports' InstanceReportSource, so they
    ''' render as built here.
    ''' </summary>
    Friend WithEvents RpT_Raboten_Nalog_Artikli1 As Jalvelix.RPT_Raboten_Nalog_Artikli
    Friend WithEvents SubReport2 As Telerik.Reporting.SubReport
    Friend WithEvents RpT_Raboten_Nalog_Raboti1 As Jalvelix.RPT_Raboten_Nalog_Raboti

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.t_Naslov = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.t_J_BrDok = New Telerik.Reporting.TextBox()
        Me.txt_BrDok = New Telerik.Reporting.TextBox()
        Me.t_J_Datum = New Telerik.Reporting.TextBox()
        Me.txt_Datum = New Telerik.Reporting.TextBox()
        Me.t_J_Kupuvac = New Telerik.Reporting.TextBox()
        Me.txt_Kupuvac = New Telerik.Reporting.TextBox()
        Me.t_J_Adresa = New Telerik.Reporting.TextBox()
        Me.txt_Adresa = New Telerik.Reporting.TextBox()
        Me.t_J_Mesto = New Telerik.Reporting.TextBox()
        Me.txt_Mesto = New Telerik.Reporting.TextBox()
        Me.t_J_OE = New Telerik.Reporting.TextBox()
        Me.txt_OE = New Telerik.Reporting.TextBox()
        Me.t_J_Opis = New Telerik.Reporting.TextBox()
        Me.txt_Opis = New Telerik.Reporting.TextBox()
        Me.RpT_Raboten_Nalog_Artikli1 = New Jalvelix.RPT_Raboten_Nalog_Artikli()
        Me.SubReport1 = New Telerik.Reporting.SubReport()
        Me.RpT_Raboten_Nalog_Raboti1 = New Jalvelix.RPT_Raboten_Nalog_Raboti()
        Me.SubReport2 = New Telerik.Reporting.SubReport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        't_Naslov
        '
        Me.t_Naslov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.t_Naslov.Name = "t_Naslov"
        Me.t_Naslov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.t_Naslov.Style.Font.Bold = True
        Me.t_Naslov.Value = "РАБОТЕН НАЛОГ"
        '
        't_J_BrDok
        '
        Me.t_J_BrDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_BrDok.Name = "t_J_BrDok"
        Me.t_J_BrDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_BrDok.Style.Font.Bold = True
        Me.t_J_BrDok.Value = "Број"
        '
        'txt_BrDok
        '
        Me.txt_BrDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_BrDok.Name = "txt_BrDok"
        Me.txt_BrDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_BrDok.Style.Font.Bold = False
        Me.txt_BrDok.Value = "=Fields.Mat_Isprat_Out_BrDok"
        '
        't_J_Datum
        '
        Me.t_J_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Datum.Name = "t_J_Datum"
        Me.t_J_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Datum.Style.Font.Bold = True
        Me.t_J_Datum.Value = "Датум"
        '
        'txt_Datum
        '
        Me.txt_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Datum.Name = "txt_Datum"
        Me.txt_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Datum.Style.Font.Bold = False
        Me.txt_Datum.Value = "=Fields.Mat_Isprat_Out_Datum"
        '
        't_J_Kupuvac
        '
        Me.t_J_Kupuvac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Kupuvac.Name = "t_J_Kupuvac"
        Me.t_J_Kupuvac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Kupuvac.Style.Font.Bold = True
        Me.t_J_Kupuvac.Value = "Купувач"
        '
        'txt_Kupuvac
        '
        Me.txt_Kupuvac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.6R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Kupuvac.Name = "txt_Kupuvac"
        Me.txt_Kupuvac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Kupuvac.Style.Font.Bold = False
        Me.txt_Kupuvac.Value = "=Fields.Mat_Isprat_Out_Kupuvac_Ime"
        '
        't_J_Adresa
        '
        Me.t_J_Adresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Adresa.Name = "t_J_Adresa"
        Me.t_J_Adresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Adresa.Style.Font.Bold = True
        Me.t_J_Adresa.Value = "Адреса"
        '
        'txt_Adresa
        '
        Me.txt_Adresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Adresa.Name = "txt_Adresa"
        Me.txt_Adresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Adresa.Style.Font.Bold = False
        Me.txt_Adresa.Value = "=Fields.Mat_Isprat_Out_Kupuvac_Adresa"
        '
        't_J_Mesto
        '
        Me.t_J_Mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Mesto.Name = "t_J_Mesto"
        Me.t_J_Mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Mesto.Style.Font.Bold = True
        Me.t_J_Mesto.Value = "Место"
        '
        'txt_Mesto
        '
        Me.txt_Mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Mesto.Name = "txt_Mesto"
        Me.txt_Mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Mesto.Style.Font.Bold = False
        Me.txt_Mesto.Value = "=Fields.Mat_Isprat_Out_Kupuvac_Mesto"
        '
        't_J_OE
        '
        Me.t_J_OE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.4R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_OE.Name = "t_J_OE"
        Me.t_J_OE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_OE.Style.Font.Bold = True
        Me.t_J_OE.Value = "Орг. единица"
        '
        'txt_OE
        '
        Me.txt_OE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_OE.Name = "txt_OE"
        Me.txt_OE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_OE.Style.Font.Bold = False
        Me.txt_OE.Value = "=Fields.OE_Emri"
        '
        't_J_Opis
        '
        Me.t_J_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Opis.Name = "t_J_Opis"
        Me.t_J_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Opis.Style.Font.Bold = True
        Me.t_J_Opis.Value = "Опис"
        '
        'txt_Opis
        '
        Me.txt_Opis.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Opis.Name = "txt_Opis"
        Me.txt_Opis.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Opis.Style.Font.Bold = False
        Me.txt_Opis.Value = "=Fields.Mat_Isprat_Out_Opis"

        '
        'SubReport1
        '
        Dim SubReport1_Source As New Telerik.Reporting.InstanceReportSource()
        SubReport1_Source.ReportDocument = Me.RpT_Raboten_Nalog_Artikli1
        Me.SubReport1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.ReportSource = SubReport1_Source
        Me.SubReport1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'SubReport2
        '
        Dim SubReport2_Source As New Telerik.Reporting.InstanceReportSource()
        SubReport2_Source.ReportDocument = Me.RpT_Raboten_Nalog_Raboti1
        Me.SubReport2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.SubReport2.Name = "SubReport2"
        Me.SubReport2.ReportSource = SubReport2_Source
        Me.SubReport2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_Naslov, Me.t_J_BrDok, Me.t_J_Datum, Me.t_J_Kupuvac, Me.t_J_Adresa, Me.t_J_Mesto, Me.t_J_OE, Me.t_J_Opis})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_BrDok, Me.txt_Datum, Me.txt_Kupuvac, Me.txt_Adresa, Me.txt_Mesto, Me.txt_OE, Me.txt_Opis})
        Me.detail.Name = "detail"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReport1, Me.SubReport2})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        '
        'RPT_Raboten_Nalog
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.Name = "RPT_Raboten_Nalog"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
