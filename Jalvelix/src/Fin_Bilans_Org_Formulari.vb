' Declares the controls of a designer-generated Windows Forms form, ten Infragistics labels and
' one Infragistics button, all as Friend WithEvents fields, plus one private string field.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports System.Drawing.Printing
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with a Handles clause on these fields receive their events,
    ''' and Friend lets code anywhere in the assembly reach them.
    ''' </summary>
    Friend WithEvents UltraLabel765 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel766 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel767 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel768 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel769 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel770 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel771 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel772 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel773 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel774 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton

    ''' <summary>
    ''' Stays Nothing until this class assigns it, and being Private it is reachable only from this
    ''' class.
    ''' </summary>
    Private DOB_ZAGUBA As String

End Class
