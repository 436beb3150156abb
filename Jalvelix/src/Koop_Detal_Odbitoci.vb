' Lays out a one-page-wide A4 table whose header holds a title and three column captions, and
' whose detail section repeats one row per record from RPT_SQL.
Option Compare Text

''' <summary>
''' Deductions of one cooperant (kat_kompenzim: date, reason, amount), the subreport of Koop_Poedinecno; its rows
''' come from the query that MatEX_Prodazba_Print sets on RPT_SQL.
''' </summary>
Public Class Koop_Detal_Odbitoci
    Inherits Telerik.Reporting.Report
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    Friend WithEvents t_Naslov As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Only its MySQL provider name is set here, so its query and connection must be assigned
    ''' before the report renders.
    ''' </summary>
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Each caption and its value box share the same x and width, so the columns line up.
    ''' </summary>
    Friend WithEvents t_J_Data As Telerik.Reporting.TextBox
    Friend WithEvents txt_Data As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Shkaku As Telerik.Reporting.TextBox
    Friend WithEvents txt_Shkaku As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Vlera As Telerik.Reporting.TextBox
    Friend WithEvents txt_Vlera As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()

        Me.t_Naslov = New Telerik.Reporting.TextBox()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.t_J_Data = New Telerik.Reporting.TextBox()
        Me.txt_Data = New Telerik.Reporting.TextBox()
        Me.t_J_Shkaku = New Telerik.Reporting.TextBox()
        Me.txt_Shkaku = New Telerik.Reporting.TextBox()
        Me.t_J_Vlera = New Telerik.Reporting.TextBox()
        Me.txt_Vlera = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        't_Naslov
        '
        Me.t_Naslov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.t_Naslov.Name = "t_Naslov"
        Me.t_Naslov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.t_Naslov.Style.Font.Bold = True
        Me.t_Naslov.Value = "Одбитоци"
        '
        't_J_Data
        '
        Me.t_J_Data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Data.Name = "t_J_Data"
        Me.t_J_Data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Data.Style.Font.Bold = True
        Me.t_J_Data.Value = "Датум"
        '
        'txt_Data
        '
        Me.txt_Data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Data.Name = "txt_Data"
        Me.txt_Data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Data.Style.Font.Bold = False
        Me.txt_Data.Value = "=Fields.Kompenzim_Data"
        '
        't_J_Shkaku
        '
        Me.t_J_Shkaku.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Shkaku.Name = "t_J_Shkaku"
        Me.t_J_Shkaku.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Shkaku.Style.Font.Bold = True
        Me.t_J_Shkaku.Value = "Образложение"
        '
        'txt_Shkaku
        '
        Me.txt_Shkaku.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Shkaku.Name = "txt_Shkaku"
        Me.txt_Shkaku.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Shkaku.Style.Font.Bold = False
        Me.txt_Shkaku.Value = "=Fields.Kompenzim_Shkaku"
        '
        't_J_Vlera
        '
        Me.t_J_Vlera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.t_J_Vlera.Name = "t_J_Vlera"
        Me.t_J_Vlera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.t_J_Vlera.Style.Font.Bold = True
        Me.t_J_Vlera.Value = "Износ"
        '
        'txt_Vlera
        '
        Me.txt_Vlera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_Vlera.Name = "txt_Vlera"
        Me.txt_Vlera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Vlera.Style.Font.Bold = False
        Me.txt_Vlera.Value = "=Fields.Kompenzim_Vlera"


        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_Naslov, Me.t_J_Data, Me.t_J_Shkaku, Me.t_J_Vlera})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Data, Me.txt_Shkaku, Me.txt_Vlera})
        Me.detail.Name = "detail"
        '
        'RPT_SQL
        '
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        '
        'Koop_Detal_Odbitoci
        '
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail})
        Me.Name = "Koop_Detal_Odbitoci"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
