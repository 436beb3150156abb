Option Compare Text

Imports MySql.Data.MySqlClient
Imports Telerik.Reporting

''' <summary>
''' Print preview of a calculation (PLT) or receipt: the lines that the caller's PrintSQL selects,
''' laid out in Rpt_Mat_Kalkulacii_Stavki with the firm's details, the document's number, sales
''' point and date, and beneath them the totals per VAT rate (purchase value, input VAT, margin,
''' output VAT, sale value) summed from the same lines.
''' </summary>
Partial Public Class Mat_VlezniFakt_Print_PLT_DDVMK
    Inherits System.Windows.Forms.Form

    ''' <summary>The lines to print: a SELECT on mat_stavki_in with the document's values written in.</summary>
    Public Property PrintSQL As String
    Public Property TIP_DOK As String
    Public Property Br_DOK As Integer
    Public Property Par_FID As String
    Public Property Par_Prod_mesto As String
    Public Property Par_ProdMestoEmri As String
    ''' <summary>For a transfer (663444) the place the goods come from; otherwise not set.</summary>
    Public Property Par_Dob_mesto As String
    Public Property Par_DobMestoEmri As String
    Public Property Par_Datumi As Date

    ''' <summary>The VAT rates that have their own row of totals on the print.</summary>
    Public Shared ReadOnly Stapki() As Integer = {0, 5, 10, 18}

    Private Sub Mat_VlezniFakt_Print_PLT_DDVMK_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Stavki As New DataTable
        Try
            Using Cn As New MySqlConnection(My.Settings.DBConnStr)
                Dim da As New MySqlDataAdapter(PrintSQL, Cn)
                da.Fill(Stavki)
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        Dim Rpt As New Rpt_Mat_Kalkulacii_Stavki
        Rpt.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        Rpt.RptSQL.ConnectionString = My.Settings.DBConnStr
        Rpt.RptSQL.SelectCommandType = SqlDataSourceCommandType.Text
        Rpt.RptSQL.SelectCommand = PrintSQL

        Rpt.ReportParameters.Add(New ReportParameter With {.Name = "par_EmriFirme", .Value = My.Settings.Firma_Emri})
        Rpt.ReportParameters.Add(New ReportParameter With {.Name = "Par_Vendi", .Value = My.Settings.Firma_Mesto})
        Rpt.ReportParameters.Add(New ReportParameter With {.Name = "Par_Ziro1", .Value = My.Settings.Firma_Ziro1})
        Rpt.ReportParameters.Add(New ReportParameter With {.Name = "Par_EDB", .Value = My.Settings.Firma_EDB})

        Rpt.text_numri.Value = "Број ПЛТ : " & Br_DOK & " / " & Format(Par_Datumi, "dd.MM.yyyy")
        Rpt.txt_ProdMesto.Value = If(Par_Prod_mesto, "")
        Rpt.txt_ProdMestoEmri.Value = If(Par_ProdMestoEmri, "")

        ' Per rate: purchase value without VAT, input VAT, margin, output VAT, sale value with VAT.
        Dim Shumat As Dictionary(Of Integer, Double()) = Shumat_Po_Stapka(Stavki)
        Dim Polinja(,) As Telerik.Reporting.TextBox = {
            {Rpt.t_nab_Iznos_0, Rpt.t_nab_DDV0, Rpt.t_marza0, Rpt.t_prodDDV_0, Rpt.t_prod_0},
            {Rpt.t_nab_Iznos_5, Rpt.t_nab_DDV5, Rpt.t_marza5, Rpt.t_prodDDV_5, Rpt.t_prod_5},
            {Rpt.t_nab_Iznos_10, Rpt.t_nab_DDV10, Rpt.t_marza10, Rpt.t_prodDDV_10, Rpt.t_prod_10},
            {Rpt.t_nab_Iznos_18, Rpt.t_nab_DDV18, Rpt.t_marza18, Rpt.t_prodDDV_18, Rpt.t_prod_18}}
        For i As Integer = 0 To Stapki.Length - 1
            For j As Integer = 0 To 4
                Polinja(i, j).Value = Format(Shumat(Stapki(i))(j), "N2")
            Next
        Next

        Dim report As New InstanceReportSource()
        report.ReportDocument = Rpt
        ReportViewer1.ReportSource = report
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Sums the lines by their VAT rate (Mat_ST_IN_DDVStapka): purchase value without VAT
    ''' (Mat_ST_IN_KIznosBezDDV), input VAT (Mat_ST_IN_KIznosDDVVlez), margin (Mat_ST_IN_MarzaDen times
    ''' Mat_ST_IN_Kol), output VAT (Mat_ST_IN_PDDVIznosIzlez) and sale value with VAT
    ''' (Mat_ST_IN_PIznosSoDDV). Every rate of Stapki has an entry, zero when no line has it; a column
    ''' the query did not select counts as zero.
    ''' </summary>
    Public Shared Function Shumat_Po_Stapka(ByVal Stavki As DataTable) As Dictionary(Of Integer, Double())
        Dim Shumat As New Dictionary(Of Integer, Double())
        For Each s As Integer In Stapki
            Shumat(s) = New Double() {0, 0, 0, 0, 0}
        Next
        If Stavki Is Nothing OrElse Not Stavki.Columns.Contains("Mat_ST_IN_DDVStapka") Then Return Shumat

        For Each red As DataRow In Stavki.Rows
            Dim Stapka As Integer = CInt(Vrednost(red, "Mat_ST_IN_DDVStapka"))
            If Not Shumat.ContainsKey(Stapka) Then Continue For
            Dim s() As Double = Shumat(Stapka)
            s(0) += Vrednost(red, "Mat_ST_IN_KIznosBezDDV")
            s(1) += Vrednost(red, "Mat_ST_IN_KIznosDDVVlez")
            s(2) += Vrednost(red, "Mat_ST_IN_MarzaDen") * Vrednost(red, "Mat_ST_IN_Kol")
            s(3) += Vrednost(red, "Mat_ST_IN_PDDVIznosIzlez")
            s(4) += Vrednost(red, "Mat_ST_IN_PIznosSoDDV")
        Next
        Return Shumat
    End Function

    Private Shared Function Vrednost(ByVal red As DataRow, ByVal Kolona As String) As Double
        If Not red.Table.Columns.Contains(Kolona) OrElse IsDBNull(red(Kolona)) Then Return 0
        Return CDbl(red(Kolona))
    End Function

End Class
