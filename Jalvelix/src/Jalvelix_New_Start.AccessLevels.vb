' Adjusts the ribbon of the Jalvelix_New_Start form to the numeric level held in
' My.Settings.Prg_Nivo. The single method reads that setting once. It either hands level 14 to
' _Niver_14_Magacioner or writes fixed Visibility and Enabled values for levels 1, 2, 3, 6 and 9
' directly onto designer-created Telerik ribbon tabs, groups and button elements. The class keeps
' no state of its own; the ribbon elements are the shared state. Each branch overwrites only the
' elements it names, so the final ribbon depends on the level and on whatever the designer or an
' earlier call left behind. Levels 1 to 3 restrict the ribbon, 6 opens more of it, and 9 enables
' every button the other branches disable, apart from RadButtonElement28 and RadButtonElement124.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI

Partial Public Class Jalvelix_New_Start
    Inherits Telerik.WinControls.UI.RadRibbonForm


    'Изменения на бутоните в лентата след вход
    Public Sub loj_Niveli()

        ' Prg_Nivo is read once and matched against the literals 1, 2, 3, 6, 9 and 14 only. There
        ' is no Case Else, so any other value, including 0, falls through without touching the
        ' ribbon, and the designer defaults stay in force. For example, a value of 2 runs only the
        ' Case 2 block. That block hides tabs 7 and 8 and seven groups, disables most buttons and
        ' enables the listed working set. Every other element keeps its existing state.
        Select Case My.Settings.Prg_Nivo
            Case 14   'Glaven loj
                ' Level 14 is handled entirely by the called routine. No element is set in this
                ' method for that level, so the routine alone decides the ribbon for it.
                _Niver_14_Magacioner()

            Case 1    'Glaven loj
                ' Cases 1, 2 and 3 carry the same list of assignments with the same values. The
                ' only difference is that Case 1 also hides RadRibbonBarGroup1. An edit meant for
                ' all three restricted levels has to be repeated in each block.
                RibbonTab7.Visibility = ElementVisibility.Hidden
                RibbonTab8.Visibility = ElementVisibility.Hidden

                ' Hidden is used rather than Collapsed. The Telerik element stops being drawn but,
                ' in Telerik's layout model, still keeps its slot in the ribbon.
                RadRibbonBarGroup6.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup8.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup9.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup5.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup7.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup30.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup38.Visibility = ElementVisibility.Hidden
                ' Among the restricted levels, only this branch hides group 1. Cases 2 and 3 never
                ' name it, so it stays as the designer or a previous call set it.
                RadRibbonBarGroup1.Visibility = ElementVisibility.Hidden

                ' Buttons are disabled even when they may sit inside a group hidden just above. If
                ' a later call shows the group again without re-enabling them, they stay greyed
                ' out.
                RadButtonElement4.Enabled = False
                RadButtonElement5.Enabled = False
                RadButtonElement6.Enabled = False
                RadButtonElement8.Enabled = False
                RadButtonElement9.Enabled = False
                RadButtonElement10.Enabled = False

                RadButtonElement11.Enabled = False
                RadButtonElement12.Enabled = False
                RadButtonElement15.Enabled = False

                ' RadButtonElement16 to 18 are enabled in every branch of this method. They are
                ' part of the set every listed level can use.
                RadButtonElement16.Enabled = True
                RadButtonElement17.Enabled = True
                RadButtonElement18.Enabled = True
                RadButtonElement19.Enabled = False
                RadButtonElement20.Enabled = False
                RadButtonElement21.Enabled = False
                RadButtonElement22.Enabled = False
                RadButtonElement23.Enabled = False
                RadButtonElement24.Enabled = False


                ' RadButtonElement28 is absent from this block. Only Case 6 sets it, so under
                ' levels 1 to 3 it keeps its earlier state.
                RadButtonElement29.Enabled = False
                RadButtonElement30.Enabled = False
                RadButtonElement31.Enabled = False
                RadButtonElement32.Enabled = False

                RadButtonElement34.Enabled = False
                RadButtonElement35.Enabled = False
                RadButtonElement36.Enabled = False

                ' RadButtonElement37 to 41 are enabled in all five branches that set buttons here.
                RadButtonElement37.Enabled = True
                RadButtonElement38.Enabled = True
                RadButtonElement39.Enabled = True
                RadButtonElement40.Enabled = True

                RadButtonElement41.Enabled = True

                ' The block from RadButtonElement42 to 82 is disabled in full for levels 1, 2 and
                ' 3. Case 6 enables only 74, 75, 79 and 80 of it, and Case 9 enables all of it.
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


                ' From here down, the buttons carry their own short notes. Those enabled here are
                ' also enabled in Cases 6 and 9, so each of them is available at every listed
                ' level.
                RadButtonElement83.Enabled = True   ' Poglej vs

                ' RadButtonElement84 and RadButtonElement90 are the two annotated buttons that
                ' separate levels 1 to 3 from level 6. They are disabled here and enabled in Cases
                ' 6 and 9.
                RadButtonElement84.Enabled = False   ' Admin parametri
                RadButtonElement85.Enabled = True   'Statistika'

                RadButtonElement88.Enabled = True   'Nova nabavka
                RadButtonElement89.Enabled = True   'Nabavki
                RadButtonElement90.Enabled = False  'ovpis do net

                RadButtonElement91.Enabled = True   'korigiraj

                RadButtonElement92.Enabled = True   'Iznos dan razpis
                RadButtonElement93.Enabled = True   'izpolni 
                RadButtonElement94.Enabled = True   'edit razpis 

                ' RadButtonElement97 to 99 are disabled at every level except 9.
                RadButtonElement97.Enabled = False   'vnesi ot EXCEL
                RadButtonElement98.Enabled = False   'Tekushta neobrabotena
                RadButtonElement99.Enabled = False   'Import Podarena

                RadButtonElement109.Enabled = True   ' meseci
                RadButtonElement110.Enabled = True   ' naravsum
                RadButtonElement111.Enabled = True   '  Месечна Продажба ЕКО свободи 
                RadButtonElement112.Enabled = True   'frekventnost
                RadButtonElement114.Enabled = True   'opredeli sezoni 

                ' RadButtonElement115 and 116 are likewise enabled only under level 9.
                RadButtonElement115.Enabled = False   'Load Code DimScr
                RadButtonElement116.Enabled = False   'Load Code DimScr
            ' This branch is a copy of Case 1 without the RadRibbonBarGroup1 line. The two must be
            ' kept in step by hand.
            Case 2    'nivo

                RibbonTab7.Visibility = ElementVisibility.Hidden
                RibbonTab8.Visibility = ElementVisibility.Hidden

                ' This list names seven groups. Group 1 is left out, so switching to level 2 after
                ' level 6 or 9 in the same form leaves group 1 visible.
                RadRibbonBarGroup6.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup8.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup9.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup5.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup7.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup30.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup38.Visibility = ElementVisibility.Hidden

                ' These first nine buttons are disabled, as in Case 1. Cases 6 and 9 are the only
                ' ones that enable them.
                RadButtonElement4.Enabled = False
                RadButtonElement5.Enabled = False
                RadButtonElement6.Enabled = False
                RadButtonElement8.Enabled = False
                RadButtonElement9.Enabled = False
                RadButtonElement10.Enabled = False
                RadButtonElement11.Enabled = False
                RadButtonElement12.Enabled = False
                RadButtonElement15.Enabled = False


                ' RadButtonElement16 to 18 are enabled and 19 to 24 are disabled. Level 6 enables
                ' all nine of them.
                RadButtonElement16.Enabled = True
                RadButtonElement17.Enabled = True
                RadButtonElement18.Enabled = True
                RadButtonElement19.Enabled = False
                RadButtonElement20.Enabled = False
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

                ' This run matches Case 1 value for value. Any difference added here creates a
                ' distinct level 2.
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


                ' These annotated buttons are set exactly as in Case 1.
                RadButtonElement83.Enabled = True   ' Poglej vs

                RadButtonElement84.Enabled = False   ' Admin parametri
                RadButtonElement85.Enabled = True   'Statistika'

                RadButtonElement88.Enabled = True   'Nova nabavka
                RadButtonElement89.Enabled = True   'Nabavki
                RadButtonElement90.Enabled = False  'ovpis do net

                RadButtonElement91.Enabled = True   'korigiraj

                RadButtonElement92.Enabled = True   'Iznos dan razpis
                RadButtonElement93.Enabled = True   'izpolni 
                RadButtonElement94.Enabled = True   'edit razpis 

                RadButtonElement97.Enabled = False   'vnesi ot EXCEL
                RadButtonElement98.Enabled = False   'Tekushta neobrabotena
                RadButtonElement99.Enabled = False   'Import Podarena

                RadButtonElement109.Enabled = True   ' meseci
                RadButtonElement110.Enabled = True   ' naravsum
                RadButtonElement111.Enabled = True   '  Месечна Продажба ЕКО свободи 
                RadButtonElement112.Enabled = True   'frekventnost
                RadButtonElement114.Enabled = True   'opredeli sezoni

                RadButtonElement115.Enabled = False   'Load Code DimScr
                RadButtonElement116.Enabled = False   'Load Code DimScr

            ' Level 3 repeats Case 2 line for line, including leaving RadRibbonBarGroup1
            ' untouched.
            Case 3    'Nivo
                RibbonTab7.Visibility = ElementVisibility.Hidden
                RibbonTab8.Visibility = ElementVisibility.Hidden

                ' These are the same seven groups hidden in Case 2. Group 1 is not named, so its
                ' visibility comes from earlier state.
                RadRibbonBarGroup6.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup8.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup9.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup5.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup7.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup30.Visibility = ElementVisibility.Hidden
                RadRibbonBarGroup38.Visibility = ElementVisibility.Hidden


                RadButtonElement4.Enabled = False
                RadButtonElement5.Enabled = False
                RadButtonElement6.Enabled = False
                RadButtonElement8.Enabled = False
                RadButtonElement9.Enabled = False
                RadButtonElement10.Enabled = False
                RadButtonElement11.Enabled = False
                RadButtonElement12.Enabled = False
                RadButtonElement15.Enabled = False


                ' Same enabled and disabled split as levels 1 and 2.
                RadButtonElement16.Enabled = True
                RadButtonElement17.Enabled = True
                RadButtonElement18.Enabled = True
                RadButtonElement19.Enabled = False
                RadButtonElement20.Enabled = False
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

                ' This is the same all-disabled run as Cases 1 and 2.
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


                ' These annotated settings match Cases 1 and 2 exactly.
                RadButtonElement83.Enabled = True   ' Poglej vs

                RadButtonElement84.Enabled = False   ' Admin parametri
                RadButtonElement85.Enabled = True   'Statistika'

                RadButtonElement88.Enabled = True   'Nova nabavka
                RadButtonElement89.Enabled = True   'Nabavki
                RadButtonElement90.Enabled = False  'ovpis do net

                RadButtonElement91.Enabled = True   'korigiraj

                RadButtonElement92.Enabled = True   'Iznos dan razpis
                RadButtonElement93.Enabled = True   'izpolni 
                RadButtonElement94.Enabled = True   'edit razpis 

                RadButtonElement97.Enabled = False   'vnesi ot EXCEL
                RadButtonElement98.Enabled = False   'Tekushta neobrabotena
                RadButtonElement99.Enabled = False   'Import Podarena


                RadButtonElement109.Enabled = True   ' meseci
                RadButtonElement110.Enabled = True   ' naravsum
                RadButtonElement111.Enabled = True   '  Месечна Продажба ЕКО свободи 
                RadButtonElement112.Enabled = True   'frekventnost
                RadButtonElement114.Enabled = True   'opredeli sezoni

                RadButtonElement115.Enabled = False   'Load Code DimScr
                RadButtonElement116.Enabled = False   'Load Code DimScr


            ' Level 6 makes visible both tabs and all eight groups that Cases 1 to 3 hide, group 1
            ' included. This restores them when a restricted level ran earlier on the same form.
            Case 6    'Magacioner
                RibbonTab7.Visibility = ElementVisibility.Visible
                RibbonTab8.Visibility = ElementVisibility.Visible

                RadRibbonBarGroup6.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup8.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup9.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup5.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup7.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup30.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup1.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup38.Visibility = ElementVisibility.Visible

                ' Of these nine buttons, RadButtonElement10 is the only one level 6 leaves
                ' disabled. Case 9 enables it.
                RadButtonElement4.Enabled = True
                RadButtonElement5.Enabled = True
                RadButtonElement6.Enabled = True
                RadButtonElement8.Enabled = True
                RadButtonElement9.Enabled = True
                RadButtonElement10.Enabled = False
                RadButtonElement11.Enabled = True
                RadButtonElement12.Enabled = True
                RadButtonElement15.Enabled = True


                RadButtonElement16.Enabled = True
                RadButtonElement17.Enabled = True
                RadButtonElement18.Enabled = True
                RadButtonElement19.Enabled = True
                RadButtonElement20.Enabled = True
                RadButtonElement21.Enabled = True
                RadButtonElement22.Enabled = True
                RadButtonElement23.Enabled = True
                RadButtonElement24.Enabled = True

                ' This is the only branch in the method that sets RadButtonElement28. Its False
                ' value persists through a later Case 9 call, which does not name it.
                RadButtonElement28.Enabled = False
                RadButtonElement29.Enabled = True
                RadButtonElement30.Enabled = True
                RadButtonElement31.Enabled = True
                ' RadButtonElement32, 34 and 35 are disabled here but enabled in Case 9.
                ' RadButtonElement33 is never set by this method.
                RadButtonElement32.Enabled = False

                RadButtonElement34.Enabled = False
                RadButtonElement35.Enabled = False
                RadButtonElement36.Enabled = True


                RadButtonElement37.Enabled = True
                RadButtonElement38.Enabled = True
                RadButtonElement39.Enabled = True
                RadButtonElement40.Enabled = True

                RadButtonElement41.Enabled = True

                ' RadButtonElement42 to 73 stay disabled at level 6, the same as the restricted
                ' levels.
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

                ' Within 74 to 78, level 6 enables only the first two.
                RadButtonElement74.Enabled = True
                RadButtonElement75.Enabled = True
                RadButtonElement76.Enabled = False
                RadButtonElement77.Enabled = False
                RadButtonElement78.Enabled = False

                ' Within 79 to 82, level 6 likewise enables only the first two.
                RadButtonElement79.Enabled = True
                RadButtonElement80.Enabled = True
                RadButtonElement81.Enabled = False
                RadButtonElement82.Enabled = False


                RadButtonElement83.Enabled = True   ' Poglej vs

                ' Admin parameters and RadButtonElement90 become enabled from this level upward.
                RadButtonElement84.Enabled = True   ' Admin parametri
                RadButtonElement85.Enabled = True   'Statistika'

                RadButtonElement88.Enabled = True   'Nova nabavka
                RadButtonElement89.Enabled = True   'Nabavki
                RadButtonElement90.Enabled = True   'ovpis do net

                RadButtonElement91.Enabled = True   'korigiraj

                RadButtonElement92.Enabled = True   'Iznos dan razpis
                RadButtonElement93.Enabled = True   'izpolni 
                RadButtonElement94.Enabled = True   'edit razpis

                ' RadButtonElement97 to 99 remain disabled here. Only level 9 unlocks them.
                RadButtonElement97.Enabled = False   'vnesi ot EXCEL
                RadButtonElement98.Enabled = False   'Tekushta neobrabotena
                RadButtonElement99.Enabled = False   'Import Podarena

                RadButtonElement109.Enabled = True   ' meseci
                RadButtonElement110.Enabled = True   ' naravsum
                RadButtonElement111.Enabled = True   '  Месечна Продажба ЕКО свободи 
                RadButtonElement112.Enabled = True   'frekventnost
                RadButtonElement114.Enabled = True   'opredeli sezoni

                ' RadButtonElement115 and 116 are disabled here, as in levels 1 to 3.
                RadButtonElement115.Enabled = False   'Load Code DimScr
                RadButtonElement116.Enabled = False   'Load Code DimScr

                ' RadButtonElement124 is set only in this branch. Cases 1 to 3 and 9 leave it at
                ' whatever value it already has.
                RadButtonElement124.Enabled = False  ' Vrani frotpejdj za zad


            ' Level 9 sets every element named in Case 6 to visible or enabled. It adds 10, 32,
            ' 34, 35, 42 to 73, 76 to 78, 81, 82, 97 to 99, 115 and 116. It does not name
            ' RadButtonElement28 or 124.
            Case 9    'Magacioner Admin
                RibbonTab7.Visibility = ElementVisibility.Visible
                RibbonTab8.Visibility = ElementVisibility.Visible

                ' These are the same eight groups shown by Case 6, so levels 6 and 9 present an
                ' identical ribbon layout.
                RadRibbonBarGroup6.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup8.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup9.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup5.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup7.Visibility = ElementVisibility.Visible

                RadRibbonBarGroup30.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup1.Visibility = ElementVisibility.Visible
                RadRibbonBarGroup38.Visibility = ElementVisibility.Visible

                ' All nine of these are enabled, including RadButtonElement10, which level 6 keeps
                ' off.
                RadButtonElement4.Enabled = True
                RadButtonElement5.Enabled = True
                RadButtonElement6.Enabled = True
                RadButtonElement8.Enabled = True
                RadButtonElement9.Enabled = True
                RadButtonElement10.Enabled = True
                RadButtonElement11.Enabled = True
                RadButtonElement12.Enabled = True
                RadButtonElement15.Enabled = True


                RadButtonElement16.Enabled = True
                RadButtonElement17.Enabled = True
                RadButtonElement18.Enabled = True
                RadButtonElement19.Enabled = True
                RadButtonElement20.Enabled = True
                RadButtonElement21.Enabled = True
                RadButtonElement22.Enabled = True
                RadButtonElement23.Enabled = True
                RadButtonElement24.Enabled = True


                ' RadButtonElement28 and RadButtonElement33 are skipped in this run, so neither is
                ' changed by this branch.
                RadButtonElement29.Enabled = True
                RadButtonElement30.Enabled = True
                RadButtonElement31.Enabled = True
                RadButtonElement32.Enabled = True

                RadButtonElement34.Enabled = True
                RadButtonElement35.Enabled = True
                RadButtonElement36.Enabled = True


                RadButtonElement37.Enabled = True
                RadButtonElement38.Enabled = True
                RadButtonElement39.Enabled = True
                RadButtonElement40.Enabled = True

                RadButtonElement41.Enabled = True

                ' Every button from 42 to 82 that this method names is enabled here;
                ' RadButtonElement53 is not among them.
                RadButtonElement42.Enabled = True
                RadButtonElement43.Enabled = True
                RadButtonElement44.Enabled = True
                RadButtonElement45.Enabled = True
                RadButtonElement46.Enabled = True
                RadButtonElement47.Enabled = True
                RadButtonElement48.Enabled = True
                RadButtonElement49.Enabled = True
                RadButtonElement50.Enabled = True
                RadButtonElement51.Enabled = True
                RadButtonElement52.Enabled = True

                RadButtonElement54.Enabled = True
                RadButtonElement55.Enabled = True
                RadButtonElement56.Enabled = True
                RadButtonElement57.Enabled = True
                RadButtonElement58.Enabled = True
                RadButtonElement59.Enabled = True
                RadButtonElement60.Enabled = True
                RadButtonElement61.Enabled = True
                RadButtonElement62.Enabled = True
                RadButtonElement63.Enabled = True

                RadButtonElement64.Enabled = True

                RadButtonElement65.Enabled = True
                RadButtonElement66.Enabled = True
                RadButtonElement67.Enabled = True
                RadButtonElement68.Enabled = True
                RadButtonElement69.Enabled = True
                RadButtonElement70.Enabled = True
                RadButtonElement71.Enabled = True
                RadButtonElement72.Enabled = True
                RadButtonElement73.Enabled = True

                ' These two runs are fully enabled, while level 6 opens only 74, 75, 79 and 80.
                RadButtonElement74.Enabled = True
                RadButtonElement75.Enabled = True
                RadButtonElement76.Enabled = True
                RadButtonElement77.Enabled = True
                RadButtonElement78.Enabled = True

                RadButtonElement79.Enabled = True
                RadButtonElement80.Enabled = True
                RadButtonElement81.Enabled = True
                RadButtonElement82.Enabled = True


                RadButtonElement83.Enabled = True   ' Poglej vs

                RadButtonElement84.Enabled = True   ' Admin parametri
                RadButtonElement85.Enabled = True   'Statistika'

                RadButtonElement88.Enabled = True   'Nova nabavka
                RadButtonElement89.Enabled = True   'Nabavki
                RadButtonElement90.Enabled = True   'ovpis do net

                RadButtonElement91.Enabled = True   'korigiraj

                RadButtonElement92.Enabled = True   'Iznos dan razpis
                RadButtonElement93.Enabled = True   'izpolni 
                RadButtonElement94.Enabled = True   'edit razpis

                ' This level alone enables these three buttons.
                RadButtonElement97.Enabled = True   'vnesi ot EXCEL
                RadButtonElement98.Enabled = True   'Tekushta neobrabotena
                RadButtonElement99.Enabled = True   'Import Podarena

                RadButtonElement109.Enabled = True   ' meseci
                RadButtonElement110.Enabled = True   ' naravsum
                RadButtonElement111.Enabled = True   '  Месечна Продажба ЕКО свободи 
                RadButtonElement112.Enabled = True   'frekventnost
                RadButtonElement114.Enabled = True   'opredeli sezoni

                ' The last pair is enabled only here. Nothing follows in the Select, so levels
                ' outside the six listed values change nothing.
                RadButtonElement115.Enabled = True   'Load Code DimScr
                RadButtonElement116.Enabled = True   'Load Code DimScr

        End Select

    End Sub

End Class
