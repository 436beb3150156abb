''' <summary>
''' The return to a supplier as MatEX_Prodazba_Print prints it: the supplier, the unit, the number and
''' date, and per article the code, name, unit, quantity, price without VAT, VAT rate and amount.
''' </summary>
Partial Public Class Mat_EX_PovratnicaDob
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
