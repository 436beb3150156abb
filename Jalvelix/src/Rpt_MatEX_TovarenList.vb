' Telerik report class whose constructor only calls InitializeComponent to set the report up.
Partial Public Class Rpt_MatEX_TovarenList
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
