' Wires a button click to kontrollaPredG, pairs the _BS and _BU arithmetic checks into two entry
' points, and supplies a fixed error text.
Imports System.Data.SqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Telerik.ReportViewer.WinForms.ReportViewer
Imports Telerik.ReportViewer
Imports Telerik.WinControls.UI
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing

Partial Public Class Fin_Bilans_Formulari
    Inherits Form

    Private Sub UltraButton6_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton6.Click
        kontrollaPredG()
    End Sub
    ''' <summary>
    ''' Runs the BS check first, then BU.
    ''' </summary>
    Public Sub _kontrolloMatematika_KUC_Tekovno()
        _Kontollo_Matematika_KUC_Tekovno_BS()
        _KontrolloMatematika_KUC_Tekovno_BU()
    End Sub
    ''' <summary>
    ''' Runs BU first, then BS, the reverse of the Tekovno pair.
    ''' </summary>
    Public Sub _KontrolloMatematika_KUC_Prethodno()
        _KontrolloMatematika_KUC_Prethodno_BU()
        _Kontollo_Matematika_KUC_Prethodno_BS()
    End Sub

    ''' <summary>
    ''' Returns the same constant text on every call, whichever check failed.
    ''' </summary>
    Public Function textieror() As String
        Return "Грешка во математичка контрола, Ве молиме ПРОВЕРЕТЕ"
    End Function

End Class
