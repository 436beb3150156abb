' Creating an instance calls InitializeComponent, so its setup runs before any other use.
Partial Public Class Rpt_Mat_Prenos_Grup

    Public Sub New()

        InitializeComponent()

    End Sub

End Class
