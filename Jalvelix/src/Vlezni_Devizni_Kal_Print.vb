Option Compare Text

Imports MySql.Data.MySqlClient
Imports Telerik.Reporting

''' <summary>
''' Print preview of a foreign-currency purchase calculation (type 000007): its lines from
''' mat_stavki_in (foreign price and amount, the amount in denars, customs and costs, purchase and sale
''' prices) in Devizni_Fakturi_Kal_Report_Stavki, with the firm, the supplier, the invoice, currency,
''' rate and customs declaration, the sales points it went to, and the totals per VAT rate summed from
''' the lines as the calculation print does (Mat_VlezniFakt_Print_PLT_DDVMK.Shumat_Po_Stapka).
''' </summary>
Partial Public Class Vlezni_Devizni_Kal_Print
    Inherits System.Windows.Forms.Form

    Public Property Par_PrimenoVo1 As String
    Public Property Par_PrimenoVo2 As String
    Public Property Par_Dobavuvac As String
    Public Property Par_BrFakturaDev As String
    Public Property Par_Datum As Date
    Public Property Par_UCDBroj As String
    Public Property Par_Kurs As Double
    Public Property Par_Valuta As String
    Public Property Par_FID As String
    Public Property Par_BrDok As Integer

    ''' <summary>The calculation's lines with the fields the report names (its akcise, adjustment and other costs are kept as zero by the items form).</summary>
    Public Const Stavki_SQL As String =
        " SELECT mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, IFNULL((SELECT CONCAT(art.Art_Emri, ' ', IFNULL(art.Art_Model,'')) FROM art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra), mat_stavki_in.Mat_ST_IN_EmriArt) AS Art_Emri, " &
        " mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_DevCena, mat_stavki_in.Mat_ST_IN_DevIznos, mat_stavki_in.Mat_ST_IN_DevDenIznos, " &
        " mat_stavki_in.Mat_ST_IN_DevCarina, mat_stavki_in.Mat_ST_IN_DevAkciza, mat_stavki_in.Mat_ST_IN_DevTrosoci, mat_stavki_in.Mat_ST_IN_DevPrilagod, mat_stavki_in.Mat_ST_IN_DevDrugiTrosoci, " &
        " mat_stavki_in.Mat_ST_IN_KIznosBezDDV, mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, " &
        " mat_stavki_in.Mat_ST_IN_MarzaDen, mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez " &
        " FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_FID = @fid AND mat_stavki_in.Mat_ST_IN_TipDok = '000007' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr "

    Private Sub Vlezni_Devizni_Kal_Print_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Vlezni_Devizni_Kal_Stavki.Krijo_Devizni_Koloni()
        Dim Stavki As New DataTable
        Try
            Using Cn As New MySqlConnection(My.Settings.DBConnStr)
                Dim da As New MySqlDataAdapter(Stavki_SQL, Cn)
                da.SelectCommand.Parameters.AddWithValue("@fid", If(Par_FID, ""))
                da.Fill(Stavki)
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        Dim Rpt As New Devizni_Fakturi_Kal_Report_Stavki
        Rpt.RPTSql.ProviderName = "MySql.Data.MySqlClient"
        Rpt.RPTSql.ConnectionString = My.Settings.DBConnStr
        Rpt.RPTSql.SelectCommandType = SqlDataSourceCommandType.Text
        Rpt.RPTSql.SelectCommand = Stavki_SQL
        Rpt.RPTSql.Parameters.Add("@fid", DbType.String, If(Par_FID, ""))

        Rpt.txt_EmriFirme.Value = My.Settings.Firma_Emri
        Rpt.txt_Dobavuvac.Value = If(Par_Dobavuvac, "")
        Rpt.txt_DobKonto.Value = If(Par_Dobavuvac, "")
        Rpt.txt_DobavuvacEmri.Value = NotNull(Kthe_Emrin(Par_Dobavuvac), "")
        Rpt.txt_brFaktura.Value = If(Par_BrFakturaDev, "")
        Rpt.txt_UcdBr.Value = If(Par_UCDBroj, "")
        Rpt.txt_Valuta.Value = If(Par_Valuta, "")
        Rpt.txt_Kurs.Value = Format(Par_Kurs, "N4")
        Rpt.txt_DatumKalk.Value = Format(Par_Datum, "dd.MM.yyyy")
        Rpt.Txt_BrKalk.Value = CStr(Par_BrDok)
        Rpt.txt_pr1Konto.Value = If(Par_PrimenoVo1, "")
        Rpt.txt_pr1Emri.Value = NotNull(Kthe_Emrin(Par_PrimenoVo1), "")
        Rpt.txt_pr2Emri.Value = NotNull(Kthe_Emrin(Par_PrimenoVo2), "")

        ' Per rate: purchase value without VAT, input VAT, margin, output VAT, sale value with VAT.
        Dim Shumat = Mat_VlezniFakt_Print_PLT_DDVMK.Shumat_Po_Stapka(Stavki)
        Dim Polinja As New Dictionary(Of Integer, Telerik.Reporting.TextBox()) From {
            {5, {Rpt.txt_NabIznosBezDDV5, Rpt.txt_DDV5, Rpt.txt_marza5, Rpt.txt_prodddv5, Rpt.txt_prodIznosSoDDV5, Rpt.txt_nabVredSoDDV5, Rpt.txt_PiznosBezDDV5}},
            {10, {Rpt.txt_NabIznosBezDDV10, Rpt.txt_DDV10, Rpt.txt_marza10, Rpt.txt_prodddv10, Rpt.txt_prodIznosSoDDV10, Rpt.txt_nabVredSoDDV10, Rpt.txt_PiznosBezDDV10}},
            {18, {Rpt.txt_NabIznosBezDDV18, Rpt.txt_ddv18, Rpt.txt_marza18, Rpt.txt_prodddv18, Rpt.txt_prodIznosSoDDV18, Rpt.txt_nabVredSoDDV18, Rpt.txt_PiznosBezDDV18}}}
        For Each p In Polinja
            Dim s() As Double = Shumat(p.Key)
            For j As Integer = 0 To 4
                p.Value(j).Value = Format(s(j), "N2")
            Next
            ' Purchase value with VAT, and sale value without VAT (sale value less output VAT).
            p.Value(5).Value = Format(s(0) + s(1), "N2")
            p.Value(6).Value = Format(s(4) - s(3), "N2")
        Next

        Dim report As New InstanceReportSource()
        report.ReportDocument = Rpt
        ReportViewer1.ReportSource = report
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>The name of an account from the chart or, with sub-analytics, from klient.</summary>
    Private Shared Function Kthe_Emrin(ByVal Konto As String) As Object
        If String.IsNullOrEmpty(Konto) Then Return ""
        Try
            Using Cn As New MySqlConnection(My.Settings.DBConnStr)
                Dim CMD As New MySqlCommand("SELECT IFNULL((SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @k LIMIT 1), (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = @k LIMIT 1))", Cn)
                CMD.Parameters.AddWithValue("@k", Konto)
                Cn.Open()
                Return CMD.ExecuteScalar()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return ""
        End Try
    End Function

End Class
