' A Telerik report whose constructor only calls InitializeComponent to set up the report.
Partial Public Class Rpt_Mat_KAt_Deklaracija_449898
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
