Option Compare Text

''' <summary>
''' Backing field of the llojforme property (insert, update, updateP).
''' </summary>
Partial Public Class Mat_Vlezni_Priemnici_Par
    Inherits System.Windows.Forms.Form

    Private _llojForme As String

End Class
