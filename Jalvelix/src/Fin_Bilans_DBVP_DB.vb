' Declares a designer-generated Windows Forms form with Infragistics labels, two numeric editors,
' a button and one string field; Option Compare Text makes string comparisons in this file
' case-insensitive.
Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Fin_Bilans_DBVP_DB
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UltraLabel899 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel900 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' WithEvents lets this editor's events be bound through Handles clauses.
    ''' </summary>
    Friend WithEvents d55 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel901 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel902 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents d16 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel626 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel627 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton3 As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' Dim at class level makes a private instance field, which starts as Nothing.
    ''' </summary>
    Dim DOB_ZAGUBA As String

End Class
