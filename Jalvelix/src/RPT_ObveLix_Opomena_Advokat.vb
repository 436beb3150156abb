' Constructs the report by running InitializeComponent; string comparisons here ignore case.
Option Compare Text

Imports Telerik.Reporting.Drawing

Partial Public Class RPT_ObveLix_Opomena_Advokat
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
