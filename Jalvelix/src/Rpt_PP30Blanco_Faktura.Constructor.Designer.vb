Partial Class Rpt_PP30Blanco_Faktura
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
