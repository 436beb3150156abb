''' <summary>
''' The book of daily fiscal reports (mat_knig_kdfi) of a cash register and unit for a period: per
''' fiscal closing its number, turnover and VAT, with the totals.
''' </summary>
Partial Public Class Rpt_MatEX_KDFI_print
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
