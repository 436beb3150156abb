<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Jalvelix_New_Start_ObveLix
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
    Friend WithEvents RibbonTab3 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab7 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab8 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab9 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents UltraStatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents UltraPanel2 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents lbl_Tip As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_viti As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_emri As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraPictureBox1 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LBMat As Infragistics.Win.UltraWinListBar.UltraListBar
    Friend WithEvents UltraListBar2 As Infragistics.Win.UltraWinListBar.UltraListBar
    Friend WithEvents RadRibbonBarGroup6 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup8 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement20 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement22 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup8 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup4 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement11 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement29 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement30 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup11 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement31 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement32 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement33 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup9 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup12 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement34 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement35 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement36 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RibbonTab11 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RadRibbonBarGroup10 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadButtonElement37 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement38 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement39 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement40 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement41 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup3 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadButtonElement42 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup11 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup16 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement43 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup12 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup13 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement44 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement45 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement46 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup14 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup15 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement49 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement50 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement51 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup15 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup17 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement52 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup16 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup18 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement54 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement55 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup19 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup31 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement74 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement75 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement4 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup32 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement5 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement6 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement8 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup2 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadRibbonBarGroup20 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup3 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement76 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement77 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement78 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup2 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup34 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement79 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement80 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement81 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup22 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup35 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement82 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup23 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup36 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement83 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement84 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement85 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup25 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup38 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement88 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement89 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup39 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement90 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup40 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement91 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup26 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup41 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement92 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement93 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup27 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadButtonElement94 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement97 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup29 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup43 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement98 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement99 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup34 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup50 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement109 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement110 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement111 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup51 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement112 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement113 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement114 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup35 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup46 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement115 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement116 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents LBRest As Infragistics.Win.UltraWinListBar.UltraListBar
    Friend WithEvents RadButtonElement117 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement119 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement121 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement124 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement128 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement127 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement130 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement134 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement53 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement1 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement2 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement3 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup1 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement7 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement9 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement10 As Telerik.WinControls.UI.RadButtonElement
End Class
