' Builds the report layout, stacking package quantity under quantity in one cell when the package
' setting is 1.
Option Compare Text

Partial Public Class Mat_Izlezni_Fakturi_Print_Frm_Stavki_NODDVMK_NoBarcode

    Public Sub New()
        Me.InitializeComponent()
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            ' The two fields are joined around a CR LF text literal, so with wrapping on they
            ' print on two lines.
            Me.TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina + '" & ChrW(13) & ChrW(10) & "' + " & vbCrLf & " Fields.Mat_Stavki_Out_PaketKol"
            Me.TextBox58.TextWrap = True
            Me.TextBox46.Value = "Кол ," & ChrW(13) & ChrW(10) & "Пак."
        End If
    End Sub
End Class
