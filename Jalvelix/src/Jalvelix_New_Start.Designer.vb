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
    Friend WithEvents RadRibbonBar1 As Telerik.WinControls.UI.RadRibbonBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RibbonTab2 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab3 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab4 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab5 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab6 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab7 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab8 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab9 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RibbonTab10 As Telerik.WinControls.UI.RibbonTab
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
    Friend WithEvents LBFin As Infragistics.Win.UltraWinListBar.UltraListBar
    Friend WithEvents RadRibbonBarGroup6 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup8 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement20 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement21 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement22 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup8 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup4 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement11 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement29 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement30 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup11 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement31 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement32 As Telerik.WinControls.UI.RadButtonElement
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

End Class
