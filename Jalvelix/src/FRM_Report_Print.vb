Option Compare Text
Imports Telerik.Reporting

''' <summary>
''' Shows the report that RPT_REPORT names, filled by RPT_SQL on RPT_CONNSTR (set by the caller
''' before ShowDialog): "NalogStavki" is the journal entry (rpt_Fin_Nalog_Stavki, or its
''' sub-account layout when sub-accounts are on).
''' </summary>
Partial Public Class FRM_Report_Print
    Inherits System.Windows.Forms.Form

    ''' <summary>A report the caller built and filled itself; shown as it is, in place of RPT_REPORT.</summary>
    Public Property Par_Report As Report

    Private Sub FRM_Report_Print_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Izvor As New InstanceReportSource()
        If Par_Report IsNot Nothing Then
            Izvor.ReportDocument = Par_Report
        Else
            Select Case RPT_REPORT
                Case "NalogStavki"
                    If My.Settings.Prg_Fin_Subanalitika <> 0 Then
                        Dim Rpt As New rpt_Fin_Nalog_Stavki_Sub
                        Vendos_SQL(Rpt.RptSQL)
                        Izvor.ReportDocument = Rpt
                    Else
                        Dim Rpt As New rpt_Fin_Nalog_Stavki
                        Vendos_SQL(Rpt.RptSQL)
                        Izvor.ReportDocument = Rpt
                    End If
                Case Else
                    Exit Sub
            End Select
        End If
        For Each P As ReportParameter In Izvor.ReportDocument.ReportParameters
            If P.Name = "par_EmriFirme" Then P.Value = My.Settings.Firma_Emri
        Next
        ReportViewer1.ReportSource = Izvor
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Vendos_SQL(ByVal Izvor As SqlDataSource)
        Izvor.ProviderName = "MySql.Data.MySqlClient"
        Izvor.ConnectionString = RPT_CONNSTR
        Izvor.SelectCommandType = SqlDataSourceCommandType.Text
        Izvor.SelectCommand = RPT_SQL
    End Sub

End Class
