''' <summary>
''' The foreign-currency invoice: the firm's header, IBAN and SWIFT, the customer and invoice
''' number, and per article the code, foreign name, HS code, unit, quantity, price and amount in
''' the currency, with the totals and the legal representative.
''' </summary>
Partial Public Class Rpt_MatEX_DeviznaFaktura_Stavki
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
