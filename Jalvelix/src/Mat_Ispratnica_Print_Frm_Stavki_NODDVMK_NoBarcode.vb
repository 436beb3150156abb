' Sets up a Telerik report whose quantity column, when the package setting is 1, shows quantity
' and package count together.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class Mat_Ispratnica_Print_Frm_Stavki_NODDVMK_NoBarcode
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            ' The expression joins both fields with a comma, and wrapping lets the pair break
            ' across lines.
            TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina + ', ' + " & vbNewLine & " Fields.Mat_Stavki_Out_PaketKol"
            TextBox58.TextWrap = True
            TextBox46.Value = "Кол ," & vbNewLine & "Пак."
        End If
    End Sub

End Class
