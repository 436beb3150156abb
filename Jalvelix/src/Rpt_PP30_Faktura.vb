' Telerik report class whose constructor only calls InitializeComponent.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class Rpt_PP30_Faktura
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
