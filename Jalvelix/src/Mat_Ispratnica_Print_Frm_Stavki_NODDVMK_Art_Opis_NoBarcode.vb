' Builds the report; when the package setting is 1, one column shows quantity and package count
' together.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Mat_Ispratnica_Print_Frm_Stavki_NODDVMK_Art_Opis_NoBarcode
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()

        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina + ', ' + " & vbCrLf & " Fields.Mat_Stavki_Out_PaketKol"
            TextBox58.TextWrap = True
            ' The header is split over two lines to match the combined value.
            TextBox46.Value = "Кол ," & vbCrLf & "Пак."
        End If
    End Sub
End Class
