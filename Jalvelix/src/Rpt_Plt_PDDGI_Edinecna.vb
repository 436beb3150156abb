' Creating an instance only runs InitializeComponent, so all setup happens there.
Partial Public Class Rpt_Plt_PDDGI_Edinecna

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
