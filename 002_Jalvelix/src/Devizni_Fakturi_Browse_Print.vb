''' <summary>
''' The list of foreign-currency purchase calculations of a period: unit, date, number, invoice,
''' supplier, amount in the currency, rate and amount with VAT.
''' </summary>
Partial Public Class Devizni_Fakturi_Browse_Print
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
