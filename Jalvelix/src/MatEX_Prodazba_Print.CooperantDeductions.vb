' Builds three Telerik report previews on this form. Each method creates a report and points its
' SQL data source at the MySQL provider, using the connection string from settings and query text
' read from form fields. It then fills header text boxes from the company settings and shows the
' report in ReportViewer1 as a print preview. The fields Par_RPT_SQL, Par_RPT_SQL2 and the two
' date fields are read at call time, so callers must set them before calling. Each call replaces
' whatever report the viewer showed before.
Option Compare Text

Imports Telerik.Reporting
Imports System.Data.SqlClient
Imports Telerik.Reporting.Processing
Imports Telerik.WinControls.UI
Imports Telerik.WinControls

Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

    Public Sub Print_Kooperant_Odbitoci()
        ' The query text becomes the report's select command exactly as given, so any filtering
        ' must already be in Par_RPT_SQL. The connection and query defined on the report itself
        ' are overwritten here.
        Dim report1 As New Koop_Odbitoci()
        Dim Query1 As String
        Query1 = Par_RPT_SQL


        ' The provider is chosen by this name, not by the SqlClient import above, so the query
        ' text must be valid for MySQL.
        report1.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report1.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report1.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        report1.RPT_SQL.SelectCommand = Query1


        report1.t_FEmriFirmes.Value = My.Settings.Firma_Emri
        ' Example: Adresa "Main", AdresaBr "5", Mesto "Town" and Zip "1000" give "Main  5 * Town *
        ' 1000". An empty setting still leaves its separators in place.
        report1.t_FAdresa.Value = My.Settings.Firma_Adresa + "  " + My.Settings.Firma_AdresaBr + " * " + My.Settings.Firma_Mesto + " * " + My.Settings.Firma_Zip
        ' LoadLogo throws if no logo file named after the company exists in the startup
        ' folder, so the preview fails before it is shown.
        report1.PictureBox1.Value = LoadLogo()
        report1.t_Femail.Value = My.Settings.Firma_Tel + " * " + My.Settings.Firma_email + " * " + My.Settings.Firma_web
        report1.t_fZiro.Value = My.Settings.Firma_Ziro1
        report1.t_FDeponent.Value = My.Settings.Firma_Depo1
        report1.txt_FEDB.Value = "MK " + My.Settings.Firma_EDB


        ' The viewer is made visible and brought in front of other controls before the source is
        ' assigned. RefreshReport then starts report processing, which is when the queries run
        ' against the database.
        Dim instanceReportSource = New InstanceReportSource()
        instanceReportSource.ReportDocument = report1
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub
    Public Sub Print_Kooperant_Poedinecni()
        Dim report1 As New Koop_Poedinecno()
        Dim Query1 As String
        Query1 = Par_RPT_SQL


        report1.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report1.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report1.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        report1.RPT_SQL.SelectCommand = Query1

        ' An empty Par_RPT_SQL2 (or Nothing, which VB compares as equal to "") hides both detail
        ' subreports and removes their report sources. Otherwise only Koop_Detal_Odbitoci1
        ' receives a data source, using the second query.
        If Par_RPT_SQL2 = "" Then
            report1.RPT_Detale_Odb.Visible = False
            report1.RPT_Detale_Odb.ReportSource = Nothing
            report1.RPT_Detale_Odb2.Visible = False
            report1.RPT_Detale_Odb2.ReportSource = Nothing
        Else
            report1.Koop_Detal_Odbitoci1.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            report1.Koop_Detal_Odbitoci1.RPT_SQL.ConnectionString = My.Settings.DBConnStr
            report1.Koop_Detal_Odbitoci1.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            report1.Koop_Detal_Odbitoci1.RPT_SQL.SelectCommand = Par_RPT_SQL2



            report1.Koop_Detal_Odbitoci1.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            report1.Koop_Detal_Odbitoci1.RPT_SQL.ConnectionString = My.Settings.DBConnStr
            report1.Koop_Detal_Odbitoci1.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            report1.Koop_Detal_Odbitoci1.RPT_SQL.SelectCommand = Par_RPT_SQL2

        End If


        report1.t_FEmriFirmes.Value = My.Settings.Firma_Emri
        report1.t_FAdresa.Value = My.Settings.Firma_Adresa + "  " + My.Settings.Firma_AdresaBr + " * " + My.Settings.Firma_Mesto + " * " + My.Settings.Firma_Zip
        report1.PictureBox1.Value = LoadLogo()
        report1.t_fZiro.Value = My.Settings.Firma_Ziro1
        report1.t_FDeponent.Value = My.Settings.Firma_Depo1
        report1.txt_FEDB.Value = "MK " + My.Settings.Firma_EDB

        ' The report has a second set of company header fields, which get the same values.
        ' LoadLogo is called a second time for the second picture box.
        report1.t_FEmriFirmes2.Value = My.Settings.Firma_Emri
        report1.t_FAdresa2.Value = My.Settings.Firma_Adresa + "  " + My.Settings.Firma_AdresaBr + " * " + My.Settings.Firma_Mesto + " * " + My.Settings.Firma_Zip
        report1.PictureBox2.Value = LoadLogo()
        report1.t_fZiro2.Value = My.Settings.Firma_Ziro1
        report1.t_FDeponent2.Value = My.Settings.Firma_Depo1
        report1.txt_FEDB2.Value = "MK " + My.Settings.Firma_EDB

        Dim instanceReportSource = New InstanceReportSource()
        instanceReportSource.ReportDocument = report1
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub
    Public Sub Print_Amortizacijaa()
        ' Unlike the other two reports, this one gets no address line, and the tax number has no
        ' "MK" prefix. par_DatumOD and par_DatumDO are only copied into header text boxes here, so
        ' the caller must also build the date range into Par_RPT_SQL.
        Dim report1 As New Rpt_Amortizacija()

        report1.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report1.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report1.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        report1.RPT_SQL.SelectCommand = Par_RPT_SQL

        report1.PictureBox1.Value = LoadLogo()
        report1.txt_EmriFirme.Value = My.Settings.Firma_Emri
        report1.txt_EDB.Value = My.Settings.Firma_EDB
        report1.t_Datum_OD.Value = par_DatumOD
        report1.t_Datum_DO.Value = par_DatumDO

        Dim instanceReportSource = New InstanceReportSource()
        instanceReportSource.ReportDocument = report1
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
