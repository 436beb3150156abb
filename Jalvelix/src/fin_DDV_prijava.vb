' Declares the controls and private fields of the VAT return form: Infragistics numeric editors in
' an a-series and a p-series, two check editors, labels, two EnterAsTabDataGridView grids with
' their text columns, group boxes, a tab page, buttons and a folder browser. Every control here is
' Friend WithEvents. Friend lets other classes in the assembly set a control directly before
' calling ShowDialog, as fin_DDV_prijava_Browse does with the period editors. WithEvents lets this
' class attach handlers through Handles clauses. The Imports lines apply to this file only, not to
' the other partial files of the class.
Imports System
Imports System.Windows.Forms
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fin_DDV_prijava
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The a-editors are numbered with gaps (a3, a5 to a8, a14, a15, a20, a32) and are declared out
    ''' of numeric order. A number therefore gives no position in this list, and code that loops
    ''' over them by number must spell out each name.
    ''' </summary>
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents a8 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents a5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents a3 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' c31 and c32 are check editors whose numbers also appear among the a-editors (a31, a32) and
    ''' f-editors (f31, f32). The shared number does not make them the same control.
    ''' </summary>
    Friend WithEvents c31 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents a20 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel79 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c32 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel80 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel82 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents a32 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents a14 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents a15 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents a6 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel44 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel47 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents a7 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel81 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel20 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' GroupBox1 is the only standard Windows Forms group box here. UltraGroupBox1 and
    ''' UltraGroupBox2 further down are Infragistics group boxes, so their appearance is set through
    ''' different properties.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' p1 to p8 form a separate, unbroken run of eight numeric editors, independent of the a-series
    ''' numbering.
    ''' </summary>
    Friend WithEvents p8 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel60 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p7 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel59 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p6 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel58 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel57 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p4 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel56 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p3 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel55 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p2 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel54 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p1 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel50 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' UltraTabPageControl6 is a page of an Infragistics tab control. Controls placed on it belong
    ''' to that page's control collection, not directly to the form's.
    ''' </summary>
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' The buttons carry no descriptive names. Because they are WithEvents fields, their click code
    ''' is found by searching for "Handles ButtonN", and renaming a field means renaming it in those
    ''' clauses too.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents UltraLabel61 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel62 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel63 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel64 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel65 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel66 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel67 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel68 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel69 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel70 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel71 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel72 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel73 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel74 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel75 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel76 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel77 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel78 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel83 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel84 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel85 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel86 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Column6 and Column7 sit among the numbered DataGridViewTextBoxColumn fields but outside that
    ''' numbering. The field name used here is not necessarily the column Name that grid cell
    ''' lookups by string use.
    ''' </summary>
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' DG_IPDO is a Jalvelix.EnterAsTabDataGridView, not the standard DataGridView. In the
    ''' declarations, DataGridViewTextBoxColumn1 to 6 follow it and columns 7 to 12 follow
    ''' DG_IPDO_P, but declaration order alone does not decide which grid holds a column.
    ''' </summary>
    Friend WithEvents DG_IPDO As Jalvelix.EnterAsTabDataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' DG_IPDO_P is a second grid of the same Jalvelix type. Since both are WithEvents, a handler
    ''' has to name the grid it listens to in its Handles clause.
    ''' </summary>
    Friend WithEvents DG_IPDO_P As Jalvelix.EnterAsTabDataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These Infragistics group boxes are separate from GroupBox1, and controls inside them move
    ''' with them.
    ''' </summary>
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    ''' <summary>
    ''' Button6 to Button9 follow the same pattern as Button1 to Button4: they are found by their
    ''' Handles clauses, not by their names.
    ''' </summary>
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    ''' <summary>
    ''' SelectedPath is meaningful only when ShowDialog returns DialogResult.OK. On Cancel it keeps
    ''' its previous value.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    ''' <summary>
    ''' Label numbers skip widely, for example from 86 to 103, so they are not a count of the labels
    ''' on the form.
    ''' </summary>
    Friend WithEvents UltraLabel103 As Infragistics.Win.Misc.UltraLabel

    ''' <summary>
    ''' newfid and _Kvartali are declared with Dim at class level. This makes them Private to
    ''' fin_DDV_prijava across its partial files, and each holds Nothing until something assigns it.
    ''' </summary>
    Dim newfid As String
    Dim _Kvartali As String
    ''' <summary>
    ''' These String fields start as Nothing until assigned. Code that reads them before assignment
    ''' gets Nothing, not text.
    ''' </summary>
    Dim s_ime As String
    Dim s_prezime As String
    Dim s_embg As String
    Dim _s_svoj As String

End Class
