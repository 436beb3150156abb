' A Telerik report whose only setup is the InitializeComponent call in its constructor.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Rpt_Mat_KAt_Deklaracija_24_emri_barcode_foto
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
