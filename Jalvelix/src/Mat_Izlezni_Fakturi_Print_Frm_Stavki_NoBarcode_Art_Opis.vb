' Builds the report and, when the Prg_Opt_Art_Paket setting is 1, stacks package quantity under
' quantity in one column with a two-line header.
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing

Partial Public Class Mat_Izlezni_Fakturi_Print_Frm_Stavki_NoBarcode_Art_Opis
    Inherits Telerik.Reporting.Report

    Public Sub New()

        InitializeComponent()
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            ' The expression joins both fields around a quoted line break, so each row shows
            ' quantity above package quantity.
            TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina + '" & vbNewLine & "' + " & vbNewLine & " Fields.Mat_Stavki_Out_PaketKol"
            TextBox58.TextWrap = True
            TextBox46.Value = "Кол ," & vbNewLine & "Пак."
        End If


    End Sub

End Class
