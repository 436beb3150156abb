' Declares the controls of a ribbon-style form as designer-generated fields of a partial class. It
' mixes Telerik ribbon button elements and groups, Infragistics panels, buttons, a combo and a
' text editor, a standard DataGridView with its text columns, and two timers. Every control field
' is Friend WithEvents, so handler methods elsewhere in the partial class can attach through
' Handles clauses, and assigning a new object to a field moves those handlers to it. Option
' Compare Text makes string comparisons with =, <, > and Like in this file case-insensitive.
Option Compare Text

Imports System.Data.OleDb
Imports Telerik.WinControls
Imports Telerik.WinControls.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Jalvelix_New_Start
    Inherits Telerik.WinControls.UI.RadRibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UltraPanel3 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents MemoMinus As Infragistics.Win.Misc.UltraButton
    Friend WithEvents MemoPlus As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' RadButtonElement is a ribbon element rather than a Windows Forms Control, so it appears on
    ''' screen only once it is added to a ribbon group's items.
    ''' </summary>
    Friend WithEvents RadButtonElement96 As Telerik.WinControls.UI.RadButtonElement
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update these controls
    ''' without marshalling calls; Tick fires only while the timer is enabled.
    ''' </summary>
    Friend WithEvents timer_memo_refresh As System.Windows.Forms.Timer
    Friend WithEvents RadButtonElement1 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement2 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    ''' <summary>
    ''' The eight DataGridViewTextBoxColumn fields below are the grid's candidate columns; each
    ''' shows only once it is added to this grid's Columns collection.
    ''' </summary>
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RadButtonElement25 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement26 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_filter As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents RadButtonElement14 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement7 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement86 As Telerik.WinControls.UI.RadButtonElement
    ''' <summary>
    ''' Like the memo timer, this one ticks on the UI thread and only while enabled.
    ''' </summary>
    Friend WithEvents timer_borxh As System.Windows.Forms.Timer
    ''' <summary>
    ''' A button group lays its button elements out together as one unit inside a ribbon group.
    ''' </summary>
    Friend WithEvents RadRibbonBarButtonGroup1 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement3 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement87 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup1 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup5 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement100 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement102 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement103 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement33 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement101 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement104 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement105 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement106 As Telerik.WinControls.UI.RadButtonElement

    ''' <summary>
    ''' A class-level Dim is Private, so only this class can use this index, and it holds 0 until
    ''' code assigns it.
    ''' </summary>
    Dim _RLVIndex As Integer
End Class
