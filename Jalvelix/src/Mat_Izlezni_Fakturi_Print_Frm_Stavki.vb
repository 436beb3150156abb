' Report whose constructor, when the package setting is 1, makes one column show quantity and
' package quantity together.
Partial Public Class Mat_Izlezni_Fakturi_Print_Frm_Stavki
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            ' The expression puts a line break between the two fields, which is why text wrapping
            ' is turned on.
            Me.TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina + '" + vbNewLine + "' + " + vbNewLine + " Fields.Mat_Stavki_Out_PaketKol"
            Me.TextBox58.TextWrap = True
            Me.TextBox46.Value = "Кол ," + vbNewLine + "Пак."
        End If
    End Sub

End Class
