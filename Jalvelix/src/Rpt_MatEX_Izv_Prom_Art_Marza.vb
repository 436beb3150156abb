''' <summary>
''' The turnover per article with the margin: unit, article, quantity, average purchase price, sale
''' price without and with VAT, margin per unit and in total, with the totals.
''' </summary>
Partial Public Class Rpt_MatEX_Izv_Prom_Art_Marza
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
