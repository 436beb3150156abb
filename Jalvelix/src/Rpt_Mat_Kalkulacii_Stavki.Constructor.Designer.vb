Partial Class Rpt_Mat_Kalkulacii_Stavki
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
