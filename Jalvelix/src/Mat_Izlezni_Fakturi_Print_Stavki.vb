Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The invoice print of the invoice form's "F" path: the lines of the invoice Par_OldFID in the
''' invoice layout that fits the firm and the settings (Mat_Izlezni_Fakturi_Print_Frm_Stavki and its
''' variants: without VAT when the firm is not a VAT payer, with or without the barcode
''' (Prg_Fakt_Barcode), with the article description (Prg_Opr_Art_Opis)), headed by the firm and
''' the customer Par_Kupuvac; the article 32 note shows only when Par_Clen32 is 1.
''' </summary>
Partial Public Class Mat_Izlezni_Fakturi_Print_Stavki
    Inherits System.Windows.Forms.Form

    Public Par_OldFID As String
    Public Par_Kupuvac As String
    Public Par_Clen32 As Integer

    ''' <summary>
    ''' The layout for a VAT payer or not, with the barcode or not, with the article description or
    ''' not; the description layouts carry no barcode.
    ''' </summary>
    Public Shared Function Izberi_Izgled(ByVal DDV As Boolean, ByVal Barcode As Boolean, ByVal ArtOpis As Boolean) As Telerik.Reporting.Report
        If DDV Then
            If ArtOpis Then Return New Mat_Izlezni_Fakturi_Print_Frm_Stavki_NoBarcode_Art_Opis
            If Barcode Then Return New Mat_Izlezni_Fakturi_Print_Frm_Stavki
            Return New Mat_Izlezni_Fakturi_Print_Frm_Stavki_NoBarcode
        Else
            If ArtOpis Then Return New Mat_Izlezni_Fakturi_Print_Frm_Stavki_NODDVMK_NoBarcode_Art_Opis
            If Barcode Then Return New Mat_Izlezni_Fakturi_Print_Frm_Stavki_NODDVMK
            Return New Mat_Izlezni_Fakturi_Print_Frm_Stavki_NODDVMK_NoBarcode
        End If
    End Function

    Shared Function Najdi(ByVal item As Telerik.Reporting.ReportItemBase, ByVal ime As String) As Telerik.Reporting.ReportItemBase
        For Each i As Telerik.Reporting.ReportItemBase In item.Items
            If String.Equals(i.Name, ime, StringComparison.OrdinalIgnoreCase) Then Return i
            Dim n As Telerik.Reporting.ReportItemBase = Najdi(i, ime)
            If n IsNot Nothing Then Return n
        Next
        Return Nothing
    End Function

    Shared Sub Postavi(ByVal rpt As Telerik.Reporting.Report, ByVal ime As String, ByVal vrednost As String)
        Dim t As Telerik.Reporting.TextBox = TryCast(Najdi(rpt, ime), Telerik.Reporting.TextBox)
        If t IsNot Nothing Then t.Value = If(vrednost, "")
    End Sub

    Public Function Krijo_Izveshtaj() As Telerik.Reporting.Report
        Dim rpt As Telerik.Reporting.Report = Izberi_Izgled(My.Settings.Firma_EdbMK <> 0, My.Settings.Prg_Fakt_Barcode = 1, My.Settings.Prg_Opr_Art_Opis = 1)
        Dim sql As Telerik.Reporting.SqlDataSource = CType(rpt.DataSource, Telerik.Reporting.SqlDataSource)
        sql.ProviderName = "MySql.Data.MySqlClient"
        sql.ConnectionString = My.Settings.DBConnStr
        sql.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@FID", System.Data.DbType.String, If(Par_OldFID, "")))

        Postavi(rpt, "txt_EmriFirme", My.Settings.Firma_Emri)
        Postavi(rpt, "txt_FAdresa", My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip)
        Postavi(rpt, "txt_email", My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web)
        Postavi(rpt, "txt_FZiro1", My.Settings.Firma_Ziro1)
        Postavi(rpt, "txt_FDeponent1", My.Settings.Firma_Depo1)
        Postavi(rpt, "txt_FEDB", My.Settings.Firma_EDB)

        Dim DT As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter("SELECT Klient_Emri, CONCAT(Klient_Rruga, ' ', Klient_RrugaNr), CONCAT(Klient_Vendi, '  ', Klient_Tel) FROM klient WHERE Klient_Konto_Sub = @konto LIMIT 1", conn)
            da.SelectCommand.Parameters.AddWithValue("@konto", If(Par_Kupuvac, ""))
            da.Fill(DT)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Postavi(rpt, "txt_KupKonto", Par_Kupuvac)
        If DT.Rows.Count > 0 Then
            Postavi(rpt, "txt_KupEmri", NotNull(DT.Rows(0).Item(0), ""))
            Postavi(rpt, "txt_KupAdresa", NotNull(DT.Rows(0).Item(1), ""))
            Postavi(rpt, "txt_KupVendiTel", NotNull(DT.Rows(0).Item(2), ""))
        End If
        Dim clen As Telerik.Reporting.ReportItemBase = Najdi(rpt, "txt_clen32")
        If clen IsNot Nothing Then clen.Visible = (Par_Clen32 = 1)
        Return rpt
    End Function

    Private Sub Mat_Izlezni_Fakturi_Print_Stavki_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim src As New Telerik.Reporting.InstanceReportSource()
        src.ReportDocument = Krijo_Izveshtaj()
        ReportViewer1.ReportSource = src
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub

End Class
