' Telerik report class whose constructor only calls InitializeComponent; string comparisons in
' this file ignore case.
Option Compare Text
Partial Public Class Rpt_Popis_310
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
