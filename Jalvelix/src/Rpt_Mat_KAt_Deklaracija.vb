' Construction only calls InitializeComponent, and Option Compare Text makes this file's string
' comparisons case-insensitive.
Option Compare Text

Partial Public Class Rpt_Mat_KAt_Deklaracija
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
