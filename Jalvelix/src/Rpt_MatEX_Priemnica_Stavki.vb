' Defines a Telerik report whose constructor runs InitializeComponent to set itself up.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Rpt_MatEX_Priemnica_Stavki
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
