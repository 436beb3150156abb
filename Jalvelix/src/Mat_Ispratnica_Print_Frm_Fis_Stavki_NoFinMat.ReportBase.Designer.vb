Imports Telerik.Reporting

Partial Public Class Mat_Ispratnica_Print_Frm_Fis_Stavki_NoFinMat
	Inherits Telerik.Reporting.Report

End Class
