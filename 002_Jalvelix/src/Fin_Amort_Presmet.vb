''' <summary>
''' The depreciation calculation (amort_pres): per asset group and account the purchase value, rate,
''' months, monthly and total depreciation and the present value, with the totals.
''' </summary>
Partial Public Class Fin_Amort_Presmet
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
