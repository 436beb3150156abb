' A Telerik report type whose constructor does nothing but call InitializeComponent.
Partial Public Class Rpt_MatEX_Povrat_Stavki
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
