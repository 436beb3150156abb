' Builds one of two SQL queries according to Par_llojforme and attaches it, with its four
' parameters, to the report's SQLRPT data source. It then shows the report in ReportViewer1. The
' properties are read in Load, so they must be set before the form is shown.
Option Compare Text

''' <summary>
''' Shows the PDD-GI statements (Rpt_Plt_PDDGI_Edinecna) of one income code of the firm for the
''' months from Par_D_Start to Par_D_Stop. Par_llojforme "SUM" gives one statement per person with
''' the months summed; otherwise each month is a row of its own.
''' </summary>
Partial Public Class Plt_PDDGI_Print
    Inherits System.Windows.Forms.Form

    Dim sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & _
                              ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

    ''' <summary>
    ''' Both dates are inclusive through BETWEEN and are sent as yyyy-MM-dd text, so any time of day
    ''' is dropped.
    ''' </summary>
    Public Property Par_D_Start As Date
    Public Property Par_D_Stop As Date
    Public Property Par_EDB As String
    Public Property Par_pddgisifra As String
    Public Property Par_llojforme As String

    Private Sub Plt_PDDGI_Print_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlcmd As String
        ' Under Option Compare Text, "sum" in any case picks this branch. Any other value,
        ' including Nothing, gives the per-month query.
        If Par_llojforme = "SUM" Then
            ' Months are merged, so the month column is returned as '' under the same name. This
            ' keeps both queries with identical column names for the report fields. Rows are
            ' grouped by EMBG, first name and surname, so one person whose name differs between
            ' months gives two statements.
            sqlcmd = "SELECT '' AS pddgi_PunMesec, plt_pddgi.pddgi_PunGodina, plt_pddgi.pddgi_PunIme, plt_pddgi.pddgi_PunPrezime, SUM(plt_pddgi.pddgi_PunBruto) AS pddgi_PunBruto, " & _
                     " SUM(plt_pddgi.pddgi_PunOdbitoci) AS pddgi_PunOdbitoci, SUM(plt_pddgi.pddgi_PunDanOsl) AS pddgi_PunDanOsl, SUM(plt_pddgi.pddgi_PunPersDan) AS pddgi_PunPersDan, " & _
                     " SUM(plt_pddgi.pddgi_PunNetoIsp) AS pddgi_PunNetoIsp, CONCAT(plt_pddgisifri.pddgi_sifra_Id,' ',plt_pddgisifri.pddgi_sifra_Emri) AS shifra, plt_pddgi.pddgi_Godina, " & _
                     " plt_pddgi.pddgi_FirmaEDB, plt_pddgi.pddgi_FirmaNaziv, plt_pddgi.pddgi_Ulica, plt_pddgi.pddgi_Ulicabr, plt_pddgi.pddgi_NaselenoMes, plt_pddgi.pddgi_punEMBG " & _
                     " FROM plt_pddgi, plt_pddgisifri WHERE plt_pddgi.pddgi_FirmaEDB = @edb AND plt_pddgi.pddgi_punSifra = @sifra " & _
                     " AND plt_pddgi.pddgi_DatumMes BETWEEN @od AND @do AND plt_pddgi.pddgi_punSifra = plt_pddgisifri.pddgi_sifra_Id " & _
                     " GROUP BY plt_pddgi.pddgi_punEMBG, plt_pddgi.pddgi_PunIme, plt_pddgi.pddgi_PunPrezime ORDER BY plt_pddgi.pddgi_PunPrezime "
        Else
            ' Rows are sorted by surname and then by month, so a person's months appear together
            ' in date order.
            sqlcmd = "SELECT plt_pddgi.pddgi_PunMesec, plt_pddgi.pddgi_PunGodina, plt_pddgi.pddgi_PunIme, plt_pddgi.pddgi_PunPrezime, plt_pddgi.pddgi_PunBruto, " & _
                     " plt_pddgi.pddgi_PunOdbitoci, plt_pddgi.pddgi_PunDanOsl, plt_pddgi.pddgi_PunPersDan, plt_pddgi.pddgi_PunNetoIsp, " & _
                     " CONCAT(plt_pddgisifri.pddgi_sifra_Id,' ',plt_pddgisifri.pddgi_sifra_Emri) AS shifra, plt_pddgi.pddgi_Godina, plt_pddgi.pddgi_FirmaEDB, " & _
                     " plt_pddgi.pddgi_FirmaNaziv, plt_pddgi.pddgi_Ulica, plt_pddgi.pddgi_Ulicabr, plt_pddgi.pddgi_NaselenoMes, plt_pddgi.pddgi_punEMBG " & _
                     " FROM plt_pddgi, plt_pddgisifri WHERE plt_pddgi.pddgi_FirmaEDB = @edb AND plt_pddgi.pddgi_punSifra = @sifra " & _
                     " AND plt_pddgi.pddgi_DatumMes BETWEEN @od AND @do AND plt_pddgi.pddgi_punSifra = plt_pddgisifri.pddgi_sifra_Id " & _
                     " ORDER BY plt_pddgi.pddgi_PunPrezime, plt_pddgi.pddgi_DatumMes "
        End If

        Dim report3 = New Rpt_Plt_PDDGI_Edinecna
        report3.SQLRPT.ProviderName = "MySql.Data.MySqlClient"
        report3.SQLRPT.ConnectionString = sqlserver
        report3.SQLRPT.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report3.SQLRPT.SelectCommand = sqlcmd
        ' An unset property is sent as an empty string instead of Nothing.
        report3.SQLRPT.Parameters.Add("@edb", DbType.String, If(Par_EDB, ""))
        report3.SQLRPT.Parameters.Add("@sifra", DbType.String, If(Par_pddgisifra, ""))
        report3.SQLRPT.Parameters.Add("@od", DbType.String, Format(Par_D_Start, "yyyy-MM-dd"))
        report3.SQLRPT.Parameters.Add("@do", DbType.String, Format(Par_D_Stop, "yyyy-MM-dd"))

        ' The viewer is given the configured report instance itself, and RefreshReport runs the
        ' query and renders it.
        Dim instanceReportSource1 As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource1.ReportDocument = report3
        Me.ReportViewer1.ReportSource = instanceReportSource1
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub btn_izlez_Click(sender As Object, e As EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub

End Class
