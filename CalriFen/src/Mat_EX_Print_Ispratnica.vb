' Declares, for one part of a Telerik report class, its report items as Friend WithEvents fields
' and a set of private values kept on the instance. Option Compare Text makes =, <>, Like and
' other string comparisons in this file ignore case and follow the culture's text order, while
' other partial files of the class keep their own setting.
Option Compare Text

Partial Public Class Mat_EX_Print_Ispratnica
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets handlers elsewhere in the class bind to these items through Handles clauses,
    ''' and Friend makes them reachable from the whole assembly.
    ''' </summary>
    Friend WithEvents t_Ziro2 As Telerik.Reporting.TextBox
    Friend WithEvents t_deponent2 As Telerik.Reporting.TextBox
    Friend WithEvents t_Predal As Telerik.Reporting.TextBox
    Friend WithEvents txt_PakKol As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents PicMemo As Telerik.Reporting.PictureBox
    Friend WithEvents Panel_Info As Telerik.Reporting.Panel
    Friend WithEvents PicArt As Telerik.Reporting.PictureBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents picpotpis As Telerik.Reporting.PictureBox
    Friend WithEvents t_text_Posht_fisk As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents t_J_Plateno As Telerik.Reporting.TextBox
    Friend WithEvents t_Plateno As Telerik.Reporting.TextBox
    Friend WithEvents t_j_komercialist As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_iban_Swift As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Until assigned, the String fields hold Nothing and the Integer and Double fields hold 0.
    ''' </summary>
    Private _Par_OldFID As String
    Private _Par_OldGUI As String
    Private _Par_Clen32 As Integer
    Private _Par_Kupuvac As String
    Private _Par_Copy As String
    Private _Par_ZaostanatDolg As Double
End Class
