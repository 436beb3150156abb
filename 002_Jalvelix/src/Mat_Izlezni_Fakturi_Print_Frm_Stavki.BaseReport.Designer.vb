Option Compare Text

Partial Class Mat_Izlezni_Fakturi_Print_Frm_Stavki
    Inherits Telerik.Reporting.Report

End Class
