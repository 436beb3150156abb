Option Compare Text

''' <summary>
''' The FID of the lines Update_Mbushe_DG loads; the update deletes the old lines by it. Assigned and read by the pieces, declared by none.
''' </summary>
Partial Public Class MatEX__Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    Dim Stavki_FID As String

End Class
