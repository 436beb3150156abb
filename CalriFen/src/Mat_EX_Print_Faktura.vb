' Partial Telerik report class with two private values; string comparisons here ignore case.
Option Compare Text
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Partial Public Class Mat_EX_Print_Faktura
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Class-level Dim fields are private; unassigned, this is Nothing and the Double below zero.
    ''' </summary>
    Dim _Par_Copy As String
    Dim _Par_ZaostanatDolg As Double

End Class
