' Partial Telerik report class whose shown part only holds private fields for parameter values,
' without reading or setting them.
Partial Public Class Mat_EX_Print_Faktura_PP30
    Inherits Telerik.Reporting.Report

    Private _Par_OldFID As String
    Private _Par_OldGUI As String
    Private _Par_Clen32 As Integer
    Private _Par_Kupuvac As String
    Private _Par_llojforme As String
    Private _Par_Copy As String
    Private _Par_ZaostanatDolg As Double
End Class
