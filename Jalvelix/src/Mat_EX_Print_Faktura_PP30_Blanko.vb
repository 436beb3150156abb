' Declares private per-report values for a Telerik report, with string comparisons in this file
' made case-insensitive by Option Compare Text.
Option Compare Text

Partial Public Class Mat_EX_Print_Faktura_PP30_Blanko
    Inherits Telerik.Reporting.Report

    Private _Par_OldFID As String
    Private _Par_OldGUI As String
    Private _Par_Clen32 As Integer
    Private _Par_Kupuvac As String
    Private _Par_llojforme As String
    Private _Par_Copy As String

    Private _Par_ZaostanatDolg As Double

End Class
