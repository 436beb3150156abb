Option Compare Text

Partial Public Class Mat_Izlezni_Fakturi_Print_Frm_Stavki_NoBarcode
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The package setting is read once, when the report is constructed.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            ' This is a report expression, not literal text: the quantity, a quoted CR LF string,
            ' then the package count, so the cell prints two lines. The second CR LF sits outside
            ' the quotes and only breaks the expression itself.
            TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina + '" & Chr(13) & Chr(10) & "' + " & Chr(13) & Chr(10) & " Fields.Mat_Stavki_Out_PaketKol"
            ' Wrapping is switched on so the cell can hold the two-line value.
            TextBox58.TextWrap = True
            ' The heading changes under the same setting, so it always matches the column
            ' contents.
            TextBox46.Value = "Кол ," & Chr(13) & Chr(10) & "Пак."
        End If
    End Sub

End Class
