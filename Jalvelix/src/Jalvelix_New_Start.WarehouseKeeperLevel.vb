' Sets up the main ribbon form for one restricted profile by turning off two list bar items,
' hiding three ribbon tabs and several ribbon groups, and setting the enabled state of button
' groups and single ribbon buttons one at a time. The one method holds no state of its own and
' reads nothing. It only writes properties of controls declared elsewhere in the partial class, so
' those controls must exist before it is called. Any element it does not name keeps the state it
' already had, so the final layout depends on what ran before it.
Imports Telerik.WinControls
Imports System.Management
Imports Infragistics.Win.UltraWinTabControl
Imports System.Drawing.Printing
Imports Telerik.Reporting
Imports Telerik.WinControls.UI
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinListBar
Imports Infragistics.Shared
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics
Imports MySql.Data.MySqlClient


Partial Public Class Jalvelix_New_Start
    Inherits Telerik.WinControls.UI.RadRibbonForm

    ''' <summary>
    ''' Every assignment is a fixed constant, so calling this twice gives the same result, and any
    ''' profile setup run after it can overwrite these settings.
    ''' </summary>
    Sub _Niver_14_Magacioner()
        ' Disabled items stay on screen but cannot be clicked, unlike the tabs and groups below,
        ' which disappear.
        LBFin.Enabled = False
        LBMat.Enabled = False
        ' Telerik's Hidden makes an element invisible but still keeps its layout space, whereas
        ' Collapsed would also free that space.
        RibbonTab7.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RibbonTab6.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        ' These groups are hidden one by one, so the other groups on the tabs that stay visible
        ' remain usable.
        RadRibbonBarGroup8.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RadRibbonBarGroup9.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RadRibbonBarGroup38.Visibility = Telerik.WinControls.ElementVisibility.Hidden

        RadRibbonBarButtonGroup54.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RadRibbonBarGroup5.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RadRibbonBarGroup7.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RadRibbonBarGroup30.Visibility = Telerik.WinControls.ElementVisibility.Hidden


        ' Button groups are set both ways, so RadRibbonBarButtonGroup51 and 56 end up enabled even
        ' if an earlier setup disabled them.
        RadRibbonBarButtonGroup50.Enabled = False
        RadRibbonBarButtonGroup51.Enabled = True
        RadRibbonBarButtonGroup56.Enabled = True

        ' The True values count as much as the False ones: they undo earlier disabling, so
        ' RadButtonElement7 below ends enabled whatever its state was before.
        RadButtonElement112.Enabled = False
        RadButtonElement114.Enabled = False
        RadButtonElement133.Enabled = False

        RadButtonElement4.Enabled = False
        RadButtonElement5.Enabled = False
        RadButtonElement6.Enabled = False
        RadButtonElement7.Enabled = True
        RadButtonElement8.Enabled = False
        RadButtonElement9.Enabled = False
        RadButtonElement10.Enabled = False

        RadButtonElement11.Enabled = False
        RadButtonElement12.Enabled = False
        RadButtonElement15.Enabled = False
        RadButtonElement16.Enabled = True
        RadButtonElement17.Enabled = True
        RadButtonElement18.Enabled = True

        RadButtonElement19.Enabled = False
        RadButtonElement20.Enabled = True
        RadButtonElement21.Enabled = False
        RadButtonElement22.Enabled = False
        RadButtonElement23.Enabled = False
        RadButtonElement24.Enabled = False

        RadButtonElement29.Enabled = False
        RadButtonElement30.Enabled = False
        RadButtonElement31.Enabled = False
        RadButtonElement32.Enabled = False

        RadButtonElement34.Enabled = False
        RadButtonElement35.Enabled = False
        RadButtonElement36.Enabled = False
        RadButtonElement37.Enabled = True
        RadButtonElement38.Enabled = True
        RadButtonElement39.Enabled = True
        RadButtonElement40.Enabled = True
        RadButtonElement41.Enabled = True

        ' This long run is not fully continuous: RadButtonElement53, 86, 87, 95 and 96 are
        ' skipped, so those keep whatever state they already had.
        RadButtonElement42.Enabled = False
        RadButtonElement43.Enabled = False
        RadButtonElement44.Enabled = False
        RadButtonElement45.Enabled = False
        RadButtonElement46.Enabled = False
        RadButtonElement47.Enabled = False
        RadButtonElement48.Enabled = False
        RadButtonElement49.Enabled = False
        RadButtonElement50.Enabled = False
        RadButtonElement51.Enabled = False
        RadButtonElement52.Enabled = False
        RadButtonElement54.Enabled = False
        RadButtonElement55.Enabled = False
        RadButtonElement56.Enabled = False
        RadButtonElement57.Enabled = False
        RadButtonElement58.Enabled = False
        RadButtonElement59.Enabled = False
        RadButtonElement60.Enabled = False
        RadButtonElement61.Enabled = False
        RadButtonElement62.Enabled = False
        RadButtonElement63.Enabled = False
        RadButtonElement64.Enabled = False
        RadButtonElement65.Enabled = False
        RadButtonElement66.Enabled = False
        RadButtonElement67.Enabled = False
        RadButtonElement68.Enabled = False
        RadButtonElement69.Enabled = False
        RadButtonElement70.Enabled = False
        RadButtonElement71.Enabled = False
        RadButtonElement72.Enabled = False
        RadButtonElement73.Enabled = False
        RadButtonElement74.Enabled = False
        RadButtonElement75.Enabled = False
        RadButtonElement76.Enabled = False
        RadButtonElement77.Enabled = False
        RadButtonElement78.Enabled = False
        RadButtonElement79.Enabled = False
        RadButtonElement80.Enabled = False
        RadButtonElement81.Enabled = False
        RadButtonElement82.Enabled = False
        ' In this block, RadButtonElement83, 85, 88, 89 and 91 to 94 are the only buttons left
        ' usable.
        RadButtonElement83.Enabled = True
        RadButtonElement84.Enabled = False
        RadButtonElement85.Enabled = True
        RadButtonElement88.Enabled = True
        RadButtonElement89.Enabled = True
        RadButtonElement90.Enabled = False
        RadButtonElement91.Enabled = True
        RadButtonElement92.Enabled = True
        RadButtonElement93.Enabled = True
        RadButtonElement94.Enabled = True
        RadButtonElement97.Enabled = False
        RadButtonElement98.Enabled = False
        RadButtonElement99.Enabled = False
        ' RadButtonElement109 to 111 are switched on explicitly for the same reason, so an earlier
        ' disable does not carry over.
        RadButtonElement109.Enabled = True
        RadButtonElement110.Enabled = True
        RadButtonElement111.Enabled = True
        RadButtonElement115.Enabled = False
        RadButtonElement116.Enabled = False
        RadButtonElement128.Enabled = False
        RadButtonElement142.Enabled = False
        RadButtonElement143.Enabled = False
        ' This is the last change. Disabled buttons stay visible, so this one still shows in the
        ' ribbon but cannot be used.
        RadButtonElement145.Enabled = False
    End Sub

End Class
