<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Jalvelix_New_Start
    Inherits Telerik.WinControls.UI.RadRibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RadRibbonBar1 As Telerik.WinControls.UI.RadRibbonBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RibbonTab2 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab8 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab9 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents UltraStatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UltraPanel2 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lbl_Tip As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_viti As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_emri As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraPictureBox1 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents RibbonTab11 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RadRibbonBarGroup10 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadButtonElement37 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement38 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement39 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement40 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement41 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup3 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadButtonElement42 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement58 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup25 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup38 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement88 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement89 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup40 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement91 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement97 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup34 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup50 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement109 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement117 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement119 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement13 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents RLV2 As Telerik.WinControls.UI.RadListView
    Friend WithEvents UltraPanel3 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents MemoMinus As Infragistics.Win.Misc.UltraButton
    Friend WithEvents MemoPlus As Infragistics.Win.Misc.UltraButton
    Friend WithEvents timer_memo_refresh As System.Windows.Forms.Timer
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RadButtonElement14 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup1 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarGroup2 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadButtonElement1 As Telerik.WinControls.UI.RadButtonElement
End Class
