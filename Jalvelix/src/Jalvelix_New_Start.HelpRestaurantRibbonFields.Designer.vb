Partial Class Jalvelix_New_Start
    Inherits Telerik.WinControls.UI.RadRibbonForm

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
    Friend WithEvents RadRibbonBarGroup5 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup6 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement15 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup31 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup7 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement16 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement17 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement18 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup7 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup9 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement19 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement23 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement24 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup30 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup44 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement12 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup34 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup50 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement109 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement110 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement111 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup51 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement112 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement114 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup35 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup46 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement115 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement116 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents LBRest As Infragistics.Win.UltraWinListBar.UltraListBar
    Friend WithEvents RadButtonElement117 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement118 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement119 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement120 As Telerik.WinControls.UI.RadButtonElement

End Class
