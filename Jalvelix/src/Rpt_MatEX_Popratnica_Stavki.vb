' A Telerik report whose constructor only calls InitializeComponent.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Rpt_MatEX_Popratnica_Stavki
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
