Partial Class Plt_Print_Presmetka_Print_Budget
    Inherits Telerik.Reporting.Report

End Class
