Partial Class Mat_Izlezni_Ispratnica_Print_Frm_Stavki
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
