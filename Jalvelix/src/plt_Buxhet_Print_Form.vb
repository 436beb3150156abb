Option Compare Text

''' <summary>
''' Prints the lines of one electronic payment request of the active firm (plt_g_trezor): the
''' treasury form Par_Report (Obr60, Obr62, Obr70, Obr80) for the request Par_Ciklus of the date
''' Par_Datum and form type Par_VidObr, one order per line with the recipient, account, purpose,
''' code and amount, under the firm's name.
''' </summary>
Partial Public Class plt_Buxhet_Print_Form
    Inherits System.Windows.Forms.Form

    Dim sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & _
                              ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

    Public Property Par_Subjekt As Integer
    Public Property Par_Godina As Integer
    Public Property Par_Mesec As Integer
    Public Property Par_Report As String
    Public Property Par_EMBG As String
    Public Property Par_Ciklus As Integer
    Public Property Par_Datum As Date
    Public Property Par_VidObr As String

    Private Sub plt_Buxhet_Print_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = Par_Report
        Dim instanceReportSource1 As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource1.ReportDocument = Kriji_Raport()
        Me.ReportViewer1.ReportSource = instanceReportSource1
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' The report of the request: a header with the firm, request, date and value date, and one
    ''' detail row per order line in the order of its line number.
    ''' </summary>
    Public Function Kriji_Raport() As Telerik.Reporting.Report
        Dim sql As New Telerik.Reporting.SqlDataSource()
        sql.ProviderName = "MySql.Data.MySqlClient"
        sql.ConnectionString = sqlserver
        sql.SelectCommand = " SELECT plt_g_trezor.Trz_2SlogRedenBr, plt_g_trezor.Trz_11NazivPrimac, plt_g_trezor.Trz_10SmetkaPrimac, plt_g_trezor.Trz_7CelNaDoznaka, " & _
                            " plt_g_trezor.Trz_8Sifra, plt_g_trezor.Trz_15PovikBr, plt_g_trezor.Trz_9Iznos, plt_g_trezor.Trz_Baranje, plt_g_trezor.Trz_Datum, plt_g_trezor.Trz_DataValuta, " & _
                            " plt_firma.Firma_Emri, plt_firma.Firma_EDB " & _
                            " FROM plt_g_trezor, plt_firma WHERE plt_g_trezor.Trz_FirmaID = plt_firma.Firma_ID AND plt_g_trezor.Trz_FirmaID = @firma " & _
                            " AND plt_g_trezor.Trz_Baranje = @baranje AND plt_g_trezor.Trz_Datum = @datum AND plt_g_trezor.Trz_VidObraz = @vid " & _
                            " ORDER BY plt_g_trezor.Trz_2SlogRedenBr "
        sql.Parameters.Add("@firma", DbType.Int32, Par_Subjekt)
        sql.Parameters.Add("@baranje", DbType.Int32, Par_Ciklus)
        sql.Parameters.Add("@datum", DbType.String, Format(Par_Datum, "yyyy-MM-dd"))
        sql.Parameters.Add("@vid", DbType.String, If(Par_VidObr, ""))

        Dim header As New Telerik.Reporting.ReportHeaderSection()
        header.Height = Telerik.Reporting.Drawing.Unit.Mm(12)
        header.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Pole("=Fields.Firma_Emri", 0, 80), Pole("=Fields.Firma_EDB", 80, 30),
            Pole("=Fields.Trz_Baranje", 110, 15), Pole("=Fields.Trz_Datum", 125, 25), Pole("=Fields.Trz_DataValuta", 150, 25)})

        Dim detail As New Telerik.Reporting.DetailSection()
        detail.Height = Telerik.Reporting.Drawing.Unit.Mm(6)
        detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Pole("=Fields.Trz_2SlogRedenBr", 0, 10), Pole("=Fields.Trz_11NazivPrimac", 10, 55), Pole("=Fields.Trz_10SmetkaPrimac", 65, 30),
            Pole("=Fields.Trz_7CelNaDoznaka", 95, 45), Pole("=Fields.Trz_8Sifra", 140, 12), Pole("=Fields.Trz_15PovikBr", 152, 20),
            Pole("=Fields.Trz_9Iznos", 172, 25)})

        Dim rpt As New Telerik.Reporting.Report()
        rpt.Name = Par_Report
        rpt.DataSource = sql
        rpt.Items.AddRange(New Telerik.Reporting.ReportItemBase() {header, detail})
        Return rpt
    End Function

    Private Function Pole(ByVal vlera As String, ByVal x As Double, ByVal sirina As Double) As Telerik.Reporting.TextBox
        Dim t As New Telerik.Reporting.TextBox()
        t.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(x), Telerik.Reporting.Drawing.Unit.Mm(0))
        t.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(sirina), Telerik.Reporting.Drawing.Unit.Mm(5))
        t.Value = vlera
        Return t
    End Function

    Private Sub btn_izlez_Click(sender As Object, e As EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub

End Class
