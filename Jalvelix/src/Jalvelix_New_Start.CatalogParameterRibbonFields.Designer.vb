Imports System.Resources
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports Telerik.WinControls.Primitives
Imports Telerik.WinControls.Export
Imports Telerik.WinControls.Styles
Imports Telerik.WinControls.ElementTree
Imports Telerik.WinControls.Themes
Partial Class Jalvelix_New_Start
    Inherits Telerik.WinControls.UI.RadRibbonForm

    Friend WithEvents RadButtonElement68 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup27 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement69 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup28 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement70 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup29 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement71 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement72 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup30 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement73 As Telerik.WinControls.UI.RadButtonElement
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
    Friend WithEvents RadButtonElement9 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup20 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup3 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement10 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement76 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement77 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarButtonGroup33 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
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
    Friend WithEvents RadRibbonBarGroup24 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup37 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadRibbonBarGroup25 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadRibbonBarButtonGroup38 As Telerik.WinControls.UI.RadRibbonBarButtonGroup
    Friend WithEvents RadButtonElement88 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement89 As Telerik.WinControls.UI.RadButtonElement
End Class
