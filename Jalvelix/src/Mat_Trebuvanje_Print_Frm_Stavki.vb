' A Telerik report whose construction sets up its layout through InitializeComponent.
Partial Public Class Mat_Trebuvanje_Print_Frm_Stavki
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
