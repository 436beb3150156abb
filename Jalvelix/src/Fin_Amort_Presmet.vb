Option Compare Text

''' <summary>
''' The depreciation report that MatEX_Prodazba_Print.Print_Amortizacija prints under this name:
''' Rpt_Amortizacija (amortizim_pres), whose data source it calls RptSQL.
''' </summary>
Public Class Fin_Amort_Presmet
    Inherits Rpt_Amortizacija

    Friend ReadOnly Property RptSQL As Telerik.Reporting.SqlDataSource
        Get
            Return RPT_SQL
        End Get
    End Property

End Class
