''' <summary>
''' The program's one-line input dialog: a caption, a prompt, a text box (txt_Pass; callers set its
''' PasswordChar for passwords) and OK/Cancel. ShowDialog returns the button pressed and, on OK,
''' hands the text back through Rezultati.
''' </summary>
Public Class Par_Input_Custom

    Public Overloads Function ShowDialog(ByVal Titulli As String, ByVal Teksti As String, ByVal Fillimi As String,
                                         ByRef Rezultati As String, ByVal Shumrreshta As Boolean) As DialogResult
        Me.Text = Titulli
        lbl_Teksti.Text = Teksti
        txt_Pass.Multiline = Shumrreshta
        txt_Pass.Text = Fillimi
        Dim rez As DialogResult = MyBase.ShowDialog()
        If rez = DialogResult.OK Then Rezultati = txt_Pass.Text
        Return rez
    End Function

End Class

''' <summary>The input dialog that asks for a password (the admin settings' gate).</summary>
Public Class Par_Input_Pass
    Inherits Par_Input_Custom

    Public Sub New()
        MyBase.New()
        txt_Pass.PasswordChar = "*"c
    End Sub

End Class

''' <summary>The input dialog of the payroll returns.</summary>
Public Class PLT_Par_Input_Custom
    Inherits Par_Input_Custom
End Class
