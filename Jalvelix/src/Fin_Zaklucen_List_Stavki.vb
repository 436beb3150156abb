' Declares the controls and input values of a Windows Forms window that holds two DataGridView
' grids, a Telerik RadMenu, an Infragistics form manager and a standard context menu, and closes
' when Escape is pressed. Every control field is Friend WithEvents, so any handler with a Handles
' clause on one of them is attached when the field is assigned and detached if the field is later
' replaced. The six Par_ properties carry values into the form and hold their type defaults until
' someone sets them.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports System.Data.SqlClient
Partial Public Class Fin_Zaklucen_List_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Infragistics form manager works with the four dock-area fields below it, one for each
    ''' edge of the form.
    ''' </summary>
    Friend WithEvents UltraFormManager1 As Infragistics.Win.UltraWinForm.UltraFormManager
    Friend WithEvents _Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Left As Infragistics.Win.UltraWinForm.UltraFormDockArea
    Friend WithEvents _Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Right As Infragistics.Win.UltraWinForm.UltraFormDockArea
    Friend WithEvents _Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Top As Infragistics.Win.UltraWinForm.UltraFormDockArea
    Friend WithEvents _Fin_Zaklucen_List_Stavki_UltraFormManager_Dock_Area_Bottom As Infragistics.Win.UltraWinForm.UltraFormDockArea
    ''' <summary>
    ''' DG is the first grid. The fifteen Column fields after the menu items are
    ''' DataGridViewTextBoxColumn objects and are declared in non-numeric order. The order of these
    ''' declarations does not set the display order, which comes from each grid's Columns
    ''' collection.
    ''' </summary>
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents RadMenuButtonItem1 As Telerik.WinControls.UI.RadMenuButtonItem
    Friend WithEvents RadMenuItem1 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem2 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem3 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem5 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenu1 As Telerik.WinControls.UI.RadMenu
    Friend WithEvents RadMenuItem7 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem8 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem4 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem6 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' DG2 is a second, separate grid. The fifteen DataGridViewTextBoxColumn fields below are
    ''' distinct column objects, because a column instance can belong to only one grid at a time.
    ''' </summary>
    Friend WithEvents DG2 As System.Windows.Forms.DataGridView
    Friend WithEvents RadMenuItem9 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem10 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem11 As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is a standard WinForms ContextMenuStrip with a single ToolStripMenuItem. It is separate
    ''' from the Telerik RadMenu items declared above.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadMenuItem12 As Telerik.WinControls.UI.RadMenuItem

    ''' <summary>
    ''' Auto-properties with no validation. An unset Par_Valuta, Par_llojzaklucni or Par_SubAnal is
    ''' Nothing, and an unset Par_Kurs is 0.
    ''' </summary>
    Public Property Par_Valuta As String
    Public Property Par_Kurs As Double
    Public Property Par_llojzaklucni As String
    Public Property Par_SubAnal As String
    ''' <summary>
    ''' An unset Date property holds Date.MinValue, so an unset range would start at 1 January of
    ''' year 1.
    ''' </summary>
    Public Property Par_DataPrej As Date
    Public Property Par_DataDeri As Date


    ''' <summary>
    ''' Escape closes the form. If a grid has focus, the form sees the key because KeyPreview is
    ''' True.
    ''' </summary>
    Private Sub Fin_Zaklucen_List_Stavki_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Other keys fall through untouched and e.Handled stays False, so the focused control
        ' still receives them. If the form was opened with ShowDialog, Close sets DialogResult to
        ' Cancel and hides the form without disposing it.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

End Class
