''' <summary>
''' The ObveLix monthly invoice of one flat: the firm and the client, the invoice number, date and
''' due date, the cost lines with amount without VAT, VAT and amount, the earlier debt and the
''' total to pay.
''' </summary>
Partial Public Class Rpt_ObveLix_Faktura
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
