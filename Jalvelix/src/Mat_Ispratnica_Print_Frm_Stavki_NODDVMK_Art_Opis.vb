Partial Public Class Mat_Ispratnica_Print_Frm_Stavki_NODDVMK_Art_Opis

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' With the package option at 1, the quantity column also shows the package count.
        If My.Settings.Prg_Opt_Art_Paket = 1 Then
            TextBox58.Value = "= Fields.Mat_Stavki_Out_Kolicina + ', ' + " & vbCrLf & " Fields.Mat_Stavki_Out_PaketKol"
            ' The joined text may not fit the narrow column on one line.
            TextBox58.TextWrap = True
            TextBox46.Value = "Кол ," & vbCrLf & "Пак."

        End If

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
