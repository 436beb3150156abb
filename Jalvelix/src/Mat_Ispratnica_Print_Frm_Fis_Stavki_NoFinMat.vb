' Report constructor that, when the Prg_Opt_Art_Paket setting equals 1, makes one column show
' quantity and package quantity on two lines.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class Mat_Ispratnica_Print_Frm_Fis_Stavki_NoFinMat
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            ' The expression joins both fields with a CR LF string literal, so each cell breaks
            ' between the two values.
            TextBox58.Value = "= Fields.Mat_Isprat_Out_Kolicina + '" + Char.ConvertFromUtf32(13) + Char.ConvertFromUtf32(10) + "'" + " + " + Char.ConvertFromUtf32(13) + Char.ConvertFromUtf32(10) + " Fields.Mat_Isprat_Out_PaketKol"
            TextBox58.TextWrap = True
            TextBox46.Value = "Кол ," + Char.ConvertFromUtf32(13) + Char.ConvertFromUtf32(10) + "Пак."
        End If
    End Sub
End Class
