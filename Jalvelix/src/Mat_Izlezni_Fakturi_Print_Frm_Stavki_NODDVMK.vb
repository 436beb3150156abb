' After initialization, when the package setting is 1, the quantity cell shows quantity and
' package quantity stacked.
Option Compare Text

Partial Public Class Mat_Izlezni_Fakturi_Print_Frm_Stavki_NODDVMK

    Public Sub New()
        InitializeComponent()
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            ' The report expression joins both fields around a line-break literal, so each row
            ' shows two lines.
            TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina + '" & vbCrLf & "' + " & _
           vbCrLf & _
           " Fields.Mat_Stavki_Out_PaketKol"
            TextBox58.TextWrap = True
            TextBox46.Value = "Кол ," & vbCrLf & "Пак."
        End If
    End Sub


End Class
