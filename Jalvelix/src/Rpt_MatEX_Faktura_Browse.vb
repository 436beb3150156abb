''' <summary>
''' The list of outgoing invoices that the invoice list prints: unit, date, due date, type,
''' number, invoice number, customer, amount without VAT, VAT and total, with the totals.
''' </summary>
Partial Public Class Rpt_MatEX_Faktura_Browse
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
