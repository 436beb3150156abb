Option Compare Text
Imports Telerik.Reporting

''' <summary>
''' Print preview of one requisition: the lines that Mat_Trebuvanje_Stavki saved in mat_stavki_out under Par_OldFID for
''' Par_Kupuvac, laid out by Mat_Trebuvanje_Print_Frm_Stavki (prices without VAT) or, for a company outside the VAT
''' system (Firma_EdbMK = 0), by Mat_Trebuvanje_Print_Frm_Stavki_NODDVMK (prices with VAT).
''' </summary>
Partial Public Class Mat_Trebuvanje_Print_Stavki
    Inherits System.Windows.Forms.Form

    Public Property Par_Kupuvac As String
    Public Property Par_OldFID As String

    Friend Const SQL_Trebuvanje As String = "SELECT * FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @FID AND Mat_Stavki_Out_Kupuvac = @Kupuvac ORDER BY Mat_Stavki_Out_Rbr ASC"

    Private Sub Mat_Trebuvanje_Print_Stavki_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Report1 As Telerik.Reporting.Report
        Dim RptSQL As SqlDataSource
        If My.Settings.Firma_EdbMK = 0 Then
            Dim R As New Mat_Trebuvanje_Print_Frm_Stavki_NODDVMK
            RptSQL = R.RptSQL
            Report1 = R
        Else
            Dim R As New Mat_Trebuvanje_Print_Frm_Stavki
            RptSQL = R.RptSQL
            Report1 = R
        End If
        RptSQL.ProviderName = "MySql.Data.MySqlClient"
        RptSQL.ConnectionString = My.Settings.DBConnStr
        RptSQL.SelectCommandType = SqlDataSourceCommandType.Text
        RptSQL.SelectCommand = SQL_Trebuvanje
        RptSQL.Parameters.Add("@FID", System.Data.DbType.String, Par_OldFID)
        RptSQL.Parameters.Add("@Kupuvac", System.Data.DbType.String, Par_Kupuvac)

        Dim instanceReportSource As New InstanceReportSource()
        instanceReportSource.ReportDocument = Report1
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
