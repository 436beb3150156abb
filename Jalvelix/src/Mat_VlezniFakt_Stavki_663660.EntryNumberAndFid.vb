Option Compare Text

''' <summary>
''' The order number of the ledger entry (the invoice month) and the FID of the lines loaded for an update.
''' </summary>
Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

    Private BR_NALOG As Integer
    Dim Stavki_FID As String

End Class
