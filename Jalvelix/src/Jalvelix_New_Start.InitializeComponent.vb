' InitializeComponent of the main window Jalvelix_New_Start: its Designer files hold only the fields.
' The ribbon's tabs, groups and buttons (each button captioned by what its handler opens), the
' list bars with the item keys the handlers test (their captions come from _GjuhaMenuMajt), the
' status bar and the side and centre panels, in their plainest working form.
Partial Class Jalvelix_New_Start

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RadRibbonBar1 = New Telerik.WinControls.UI.RadRibbonBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RibbonTab2 = New Telerik.WinControls.UI.RibbonTab()
        Me.RibbonTab3 = New Telerik.WinControls.UI.RibbonTab()
        Me.RibbonTab4 = New Telerik.WinControls.UI.RibbonTab()
        Me.RibbonTab5 = New Telerik.WinControls.UI.RibbonTab()
        Me.RibbonTab6 = New Telerik.WinControls.UI.RibbonTab()
        Me.RibbonTab7 = New Telerik.WinControls.UI.RibbonTab()
        Me.RibbonTab8 = New Telerik.WinControls.UI.RibbonTab()
        Me.RibbonTab9 = New Telerik.WinControls.UI.RibbonTab()
        Me.RibbonTab10 = New Telerik.WinControls.UI.RibbonTab()
        Me.UltraStatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.UltraPanel2 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.lbl_Tip = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_viti = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_emri = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPictureBox1 = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LBMat = New Infragistics.Win.UltraWinListBar.UltraListBar()
        Me.LBFin = New Infragistics.Win.UltraWinListBar.UltraListBar()
        Me.RadRibbonBarGroup6 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup8 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement20 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement21 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement22 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup8 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup4 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement11 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement29 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement30 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup11 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement31 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement32 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup9 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup12 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement34 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement35 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement36 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RibbonTab11 = New Telerik.WinControls.UI.RibbonTab()
        Me.RadRibbonBarGroup10 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadButtonElement37 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement38 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement39 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement40 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement41 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup3 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadButtonElement42 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup11 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup16 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement43 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup12 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup13 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement44 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement45 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement46 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup14 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup15 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement49 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement50 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement51 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup15 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup17 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement52 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup16 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup18 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement54 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement55 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup17 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup19 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement56 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup20 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement57 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement58 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup21 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement47 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement48 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup13 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup14 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement59 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup22 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement60 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement61 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup23 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement62 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement63 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup24 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement64 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement65 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement66 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup18 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup25 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement67 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup26 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement68 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup27 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement69 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup28 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement70 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup29 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement71 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement72 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup30 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement73 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup19 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup31 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement74 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement75 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement4 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup32 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement5 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement6 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement8 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup2 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement9 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup20 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup3 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement10 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement76 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement77 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup33 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement78 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup2 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup34 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement79 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement80 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement81 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup22 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup35 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement82 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup23 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup36 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement83 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement84 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement85 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup24 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup37 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadRibbonBarGroup25 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup38 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement88 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement89 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup39 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement90 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup40 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement91 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup26 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup41 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement92 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement93 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup27 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadButtonElement94 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement97 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup29 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup43 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement98 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement99 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup5 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup6 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement15 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup31 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup7 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement16 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement17 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement18 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup7 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup9 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement19 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement23 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement24 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup30 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup44 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement12 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup34 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup50 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement109 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement110 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement111 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup51 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement112 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement114 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup35 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup46 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement115 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement116 = New Telerik.WinControls.UI.RadButtonElement()
        Me.LBRest = New Infragistics.Win.UltraWinListBar.UltraListBar()
        Me.RadButtonElement117 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement118 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement119 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement120 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement121 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup36 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup52 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement122 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement123 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement124 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement125 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement126 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement128 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup54 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement129 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement127 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement130 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement133 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement134 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup38 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup55 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement136 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement137 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement138 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement139 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement140 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement53 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement141 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup56 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement142 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement143 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement145 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement146 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement147 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup57 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement148 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement149 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement150 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarButtonGroup58 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement151 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement27 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement13 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement28 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement95 = New Telerik.WinControls.UI.RadButtonElement()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.RLV2 = New Telerik.WinControls.UI.RadListView()
        Me.UltraPanel3 = New Infragistics.Win.Misc.UltraPanel()
        Me.MemoMinus = New Infragistics.Win.Misc.UltraButton()
        Me.MemoPlus = New Infragistics.Win.Misc.UltraButton()
        Me.RadButtonElement96 = New Telerik.WinControls.UI.RadButtonElement()
        Me.timer_memo_refresh = New System.Windows.Forms.Timer(Me.components)
        Me.RadButtonElement1 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement2 = New Telerik.WinControls.UI.RadButtonElement()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadButtonElement25 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement26 = New Telerik.WinControls.UI.RadButtonElement()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_filter = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.RadButtonElement14 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement7 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement86 = New Telerik.WinControls.UI.RadButtonElement()
        Me.timer_borxh = New System.Windows.Forms.Timer(Me.components)
        Me.RadRibbonBarButtonGroup1 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement3 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement87 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup1 = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadRibbonBarButtonGroup5 = New Telerik.WinControls.UI.RadRibbonBarButtonGroup()
        Me.RadButtonElement100 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement102 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement103 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement33 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement101 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement104 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement105 = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement106 = New Telerik.WinControls.UI.RadButtonElement()
        Me.SuspendLayout()
        '
        ' ribbon buttons
        '
        Me.RadButtonElement20.Name = "RadButtonElement20"
        Me.RadButtonElement20.Text = "ПЛТ Калкулации"
        Me.RadButtonElement21.Name = "RadButtonElement21"
        Me.RadButtonElement21.Text = "Приемници"
        Me.RadButtonElement22.Name = "RadButtonElement22"
        Me.RadButtonElement22.Text = "Девизна Калкулација"
        Me.RadButtonElement11.Name = "RadButtonElement11"
        Me.RadButtonElement11.Text = "Трговска Книга ЕТ"
        Me.RadButtonElement29.Name = "RadButtonElement29"
        Me.RadButtonElement29.Text = "Залиха"
        Me.RadButtonElement30.Name = "RadButtonElement30"
        Me.RadButtonElement30.Text = "Материјална Картица"
        Me.RadButtonElement31.Name = "RadButtonElement31"
        Me.RadButtonElement31.Text = "Дневен Промет"
        Me.RadButtonElement32.Name = "RadButtonElement32"
        Me.RadButtonElement32.Text = "Промет"
        Me.RadButtonElement34.Name = "RadButtonElement34"
        Me.RadButtonElement34.Text = "Попис"
        Me.RadButtonElement35.Name = "RadButtonElement35"
        Me.RadButtonElement35.Text = "Контролен Попис"
        Me.RadButtonElement36.Name = "RadButtonElement36"
        Me.RadButtonElement36.Text = "Нивелација"
        Me.RadButtonElement37.Name = "RadButtonElement37"
        Me.RadButtonElement37.Text = "Дневен Извештај"
        Me.RadButtonElement38.Name = "RadButtonElement38"
        Me.RadButtonElement38.Text = "Службен Внес на пари"
        Me.RadButtonElement39.Name = "RadButtonElement39"
        Me.RadButtonElement39.Text = "Краток Извештај од Фискална"
        Me.RadButtonElement40.Name = "RadButtonElement40"
        Me.RadButtonElement40.Text = "Детален Извештај од Фискална"
        Me.RadButtonElement41.Name = "RadButtonElement41"
        Me.RadButtonElement41.Text = "Затварање на Дневен Промет"
        Me.RadButtonElement42.Name = "RadButtonElement42"
        Me.RadButtonElement42.Text = "Датум и Време на Фискална"
        Me.RadButtonElement43.Name = "RadButtonElement43"
        Me.RadButtonElement43.Text = "Главна Книга"
        Me.RadButtonElement44.Name = "RadButtonElement44"
        Me.RadButtonElement44.Text = "Нов Налог"
        Me.RadButtonElement45.Name = "RadButtonElement45"
        Me.RadButtonElement45.Text = "Исправка на налог"
        Me.RadButtonElement46.Name = "RadButtonElement46"
        Me.RadButtonElement46.Text = "Небалансирани Налози"
        Me.RadButtonElement49.Name = "RadButtonElement49"
        Me.RadButtonElement49.Text = "Салдо Конто"
        Me.RadButtonElement50.Name = "RadButtonElement50"
        Me.RadButtonElement50.Text = "Картица Конто"
        Me.RadButtonElement51.Name = "RadButtonElement51"
        Me.RadButtonElement51.Text = "Заклучен лист"
        Me.RadButtonElement52.Name = "RadButtonElement52"
        Me.RadButtonElement52.Text = "Завршна Сметка"
        Me.RadButtonElement54.Name = "RadButtonElement54"
        Me.RadButtonElement54.Text = "Пренесени Салда"
        Me.RadButtonElement55.Name = "RadButtonElement55"
        Me.RadButtonElement55.Text = "Пренос во Нова Година"
        Me.RadButtonElement56.Name = "RadButtonElement56"
        Me.RadButtonElement56.Text = "Податоци за Месец"
        Me.RadButtonElement57.Name = "RadButtonElement57"
        Me.RadButtonElement57.Text = "Пресметка на Плата"
        Me.RadButtonElement58.Name = "RadButtonElement58"
        Me.RadButtonElement58.Text = "ПДД-ГИ"
        Me.RadButtonElement47.Name = "RadButtonElement47"
        Me.RadButtonElement47.Text = "Субјекти"
        Me.RadButtonElement48.Name = "RadButtonElement48"
        Me.RadButtonElement48.Text = "Вработени"
        Me.RadButtonElement59.Name = "RadButtonElement59"
        Me.RadButtonElement59.Text = "Податоци за Месец"
        Me.RadButtonElement60.Name = "RadButtonElement60"
        Me.RadButtonElement60.Text = "Пресметка на Плата"
        Me.RadButtonElement61.Name = "RadButtonElement61"
        Me.RadButtonElement61.Text = "ПДД-ГИ"
        Me.RadButtonElement62.Name = "RadButtonElement62"
        Me.RadButtonElement62.Text = "Вработени"
        Me.RadButtonElement63.Name = "RadButtonElement63"
        Me.RadButtonElement63.Text = "Субјекти"
        Me.RadButtonElement64.Name = "RadButtonElement64"
        Me.RadButtonElement64.Text = "Уплатни Сметки Придонеси"
        Me.RadButtonElement65.Name = "RadButtonElement65"
        Me.RadButtonElement65.Text = "Електронски Налози"
        Me.RadButtonElement66.Name = "RadButtonElement66"
        Me.RadButtonElement66.Text = "Уплатни Сметки"
        Me.RadButtonElement67.Name = "RadButtonElement67"
        Me.RadButtonElement67.Text = "ПП 10"
        Me.RadButtonElement68.Name = "RadButtonElement68"
        Me.RadButtonElement68.Text = "ПП 30"
        Me.RadButtonElement69.Name = "RadButtonElement69"
        Me.RadButtonElement69.Text = "ПП 40"
        Me.RadButtonElement70.Name = "RadButtonElement70"
        Me.RadButtonElement70.Text = "ПП 50"
        Me.RadButtonElement71.Name = "RadButtonElement71"
        Me.RadButtonElement71.Text = "Налогодавач"
        Me.RadButtonElement72.Name = "RadButtonElement72"
        Me.RadButtonElement72.Text = "Примачи"
        Me.RadButtonElement73.Name = "RadButtonElement73"
        Me.RadButtonElement73.Text = "Параметри Налози"
        Me.RadButtonElement74.Name = "RadButtonElement74"
        Me.RadButtonElement74.Text = "Артикли"
        Me.RadButtonElement75.Name = "RadButtonElement75"
        Me.RadButtonElement75.Text = "ДДВ Тарифи"
        Me.RadButtonElement4.Name = "RadButtonElement4"
        Me.RadButtonElement4.Text = "Групи Артикли"
        Me.RadButtonElement5.Name = "RadButtonElement5"
        Me.RadButtonElement5.Text = "Добавувачи"
        Me.RadButtonElement6.Name = "RadButtonElement6"
        Me.RadButtonElement6.Text = "Купувачи"
        Me.RadButtonElement8.Name = "RadButtonElement8"
        Me.RadButtonElement8.Text = "Видови Документи"
        Me.RadButtonElement9.Name = "RadButtonElement9"
        Me.RadButtonElement9.Text = "Внатрешни Магацини"
        Me.RadButtonElement10.Name = "RadButtonElement10"
        Me.RadButtonElement10.Text = "Аналитички Конта"
        Me.RadButtonElement76.Name = "RadButtonElement76"
        Me.RadButtonElement76.Text = "Синтетички Конта"
        Me.RadButtonElement77.Name = "RadButtonElement77"
        Me.RadButtonElement77.Text = "Класи Конта"
        Me.RadButtonElement78.Name = "RadButtonElement78"
        Me.RadButtonElement78.Text = "Типови Налози"
        Me.RadButtonElement79.Name = "RadButtonElement79"
        Me.RadButtonElement79.Text = "Податоци на Фирма"
        Me.RadButtonElement80.Name = "RadButtonElement80"
        Me.RadButtonElement80.Text = "Организациони Единици"
        Me.RadButtonElement81.Name = "RadButtonElement81"
        Me.RadButtonElement81.Text = "Промена на Фирма"
        Me.RadButtonElement82.Name = "RadButtonElement82"
        Me.RadButtonElement82.Text = "Корисници"
        Me.RadButtonElement83.Name = "RadButtonElement83"
        Me.RadButtonElement83.Text = "Параметри на програмата"
        Me.RadButtonElement84.Name = "RadButtonElement84"
        Me.RadButtonElement84.Text = "Update"
        Me.RadButtonElement85.Name = "RadButtonElement85"
        Me.RadButtonElement85.Text = "Backup"
        Me.RadButtonElement88.Name = "RadButtonElement88"
        Me.RadButtonElement88.Text = "Логин"
        Me.RadButtonElement89.Name = "RadButtonElement89"
        Me.RadButtonElement89.Text = "Промена на Корисник"
        Me.RadButtonElement90.Name = "RadButtonElement90"
        Me.RadButtonElement90.Text = "Параметри на Клиент"
        Me.RadButtonElement91.Name = "RadButtonElement91"
        Me.RadButtonElement91.Text = "Ultraviewer"
        Me.RadButtonElement92.Name = "RadButtonElement92"
        Me.RadButtonElement92.Text = "За Програмата"
        Me.RadButtonElement93.Name = "RadButtonElement93"
        Me.RadButtonElement93.Text = "Правна Регулатива"
        Me.RadButtonElement94.Name = "RadButtonElement94"
        Me.RadButtonElement94.Text = "Веб Страна"
        Me.RadButtonElement98.Name = "RadButtonElement98"
        Me.RadButtonElement98.Text = "Основни Средства"
        Me.RadButtonElement99.Name = "RadButtonElement99"
        Me.RadButtonElement99.Text = "Пресметка на Амортизација"
        Me.RadButtonElement15.Name = "RadButtonElement15"
        Me.RadButtonElement15.Text = "Калкулации Ресторан"
        Me.RadButtonElement16.Name = "RadButtonElement16"
        Me.RadButtonElement16.Text = "Фактура"
        Me.RadButtonElement17.Name = "RadButtonElement17"
        Me.RadButtonElement17.Text = "Испратница"
        Me.RadButtonElement18.Name = "RadButtonElement18"
        Me.RadButtonElement18.Text = "Профактура"
        Me.RadButtonElement19.Name = "RadButtonElement19"
        Me.RadButtonElement19.Text = "Дневен Промет"
        Me.RadButtonElement23.Name = "RadButtonElement23"
        Me.RadButtonElement23.Text = "Промет"
        Me.RadButtonElement24.Name = "RadButtonElement24"
        Me.RadButtonElement24.Text = "Залиха Ресторан"
        Me.RadButtonElement12.Name = "RadButtonElement12"
        Me.RadButtonElement12.Text = "Поставки Ресторан"
        Me.RadButtonElement109.Name = "RadButtonElement109"
        Me.RadButtonElement109.Text = "К А С А"
        Me.RadButtonElement110.Name = "RadButtonElement110"
        Me.RadButtonElement110.Text = "Испратница"
        Me.RadButtonElement111.Name = "RadButtonElement111"
        Me.RadButtonElement111.Text = "Фактура"
        Me.RadButtonElement112.Name = "RadButtonElement112"
        Me.RadButtonElement112.Text = "Попратница"
        Me.RadButtonElement114.Name = "RadButtonElement114"
        Me.RadButtonElement114.Text = "Профактура"
        Me.RadButtonElement115.Name = "RadButtonElement115"
        Me.RadButtonElement115.Text = "Конверзија на Конто"
        Me.RadButtonElement116.Name = "RadButtonElement116"
        Me.RadButtonElement116.Text = "Промена на Конто"
        Me.RadButtonElement119.Name = "RadButtonElement119"
        Me.RadButtonElement119.Text = "Форма на Сметка"
        Me.RadButtonElement121.Name = "RadButtonElement121"
        Me.RadButtonElement121.Text = "Бои и Големини"
        Me.RadButtonElement122.Name = "RadButtonElement122"
        Me.RadButtonElement122.Text = "Коефициенти"
        Me.RadButtonElement123.Name = "RadButtonElement123"
        Me.RadButtonElement123.Text = "Вредност на Бод"
        Me.RadButtonElement124.Name = "RadButtonElement124"
        Me.RadButtonElement124.Text = "Промет"
        Me.RadButtonElement125.Name = "RadButtonElement125"
        Me.RadButtonElement125.Text = "Пресметка на Плата"
        Me.RadButtonElement126.Name = "RadButtonElement126"
        Me.RadButtonElement126.Text = "Купувачи"
        Me.RadButtonElement128.Name = "RadButtonElement128"
        Me.RadButtonElement128.Text = "Приемници"
        Me.RadButtonElement129.Name = "RadButtonElement129"
        Me.RadButtonElement129.Text = "Производство"
        Me.RadButtonElement127.Name = "RadButtonElement127"
        Me.RadButtonElement127.Text = "Поврат од Купувачи"
        Me.RadButtonElement130.Name = "RadButtonElement130"
        Me.RadButtonElement130.Text = "Девизни Фактури"
        Me.RadButtonElement133.Name = "RadButtonElement133"
        Me.RadButtonElement133.Text = "Товарен Лист"
        Me.RadButtonElement134.Name = "RadButtonElement134"
        Me.RadButtonElement134.Text = "Транспортери"
        Me.RadButtonElement136.Name = "RadButtonElement136"
        Me.RadButtonElement136.Text = "Благајна"
        Me.RadButtonElement137.Name = "RadButtonElement137"
        Me.RadButtonElement137.Text = "Жиро Сметка"
        Me.RadButtonElement138.Name = "RadButtonElement138"
        Me.RadButtonElement138.Text = "Купувачи"
        Me.RadButtonElement139.Name = "RadButtonElement139"
        Me.RadButtonElement139.Text = "Добавувачи"
        Me.RadButtonElement140.Name = "RadButtonElement140"
        Me.RadButtonElement140.Text = "Одбитоци"
        Me.RadButtonElement141.Name = "RadButtonElement141"
        Me.RadButtonElement141.Text = "Производство Количини"
        Me.RadButtonElement142.Name = "RadButtonElement142"
        Me.RadButtonElement142.Text = "Требување"
        Me.RadButtonElement143.Name = "RadButtonElement143"
        Me.RadButtonElement143.Text = "Пренос Online"
        Me.RadButtonElement145.Name = "RadButtonElement145"
        Me.RadButtonElement145.Text = "Месечна Фактура"
        Me.RadButtonElement147.Name = "RadButtonElement147"
        Me.RadButtonElement147.Text = "Категории Основни Средства"
        Me.RadButtonElement148.Name = "RadButtonElement148"
        Me.RadButtonElement148.Text = "Комерцијалисти"
        Me.RadButtonElement150.Name = "RadButtonElement150"
        Me.RadButtonElement150.Text = "Веб Пристап"
        Me.RadButtonElement151.Name = "RadButtonElement151"
        Me.RadButtonElement151.Text = "ЕПДД"
        Me.RadButtonElement27.Name = "RadButtonElement27"
        Me.RadButtonElement27.Text = "ЕПДД Субјект"
        Me.RadButtonElement28.Name = "RadButtonElement28"
        Me.RadButtonElement28.Text = "Извоз / Увоз"
        Me.RadButtonElement95.Name = "RadButtonElement95"
        Me.RadButtonElement95.Text = "Работен Налог"
        Me.RadButtonElement96.Name = "RadButtonElement96"
        Me.RadButtonElement96.Text = "Влезни Трошоци"
        Me.RadButtonElement1.Name = "RadButtonElement1"
        Me.RadButtonElement1.Text = "Локална Копија"
        Me.RadButtonElement2.Name = "RadButtonElement2"
        Me.RadButtonElement2.Text = "Контролен Попис"
        Me.RadButtonElement25.Name = "RadButtonElement25"
        Me.RadButtonElement25.Text = "Девизни Изводи"
        Me.RadButtonElement26.Name = "RadButtonElement26"
        Me.RadButtonElement26.Text = "ПДД-ГИ"
        Me.RadButtonElement14.Name = "RadButtonElement14"
        Me.RadButtonElement14.Text = "AnyDesk"
        Me.RadButtonElement7.Name = "RadButtonElement7"
        Me.RadButtonElement7.Text = "Порачка"
        Me.RadButtonElement86.Name = "RadButtonElement86"
        Me.RadButtonElement86.Text = "Увоз Стари Податоци"
        Me.RadButtonElement3.Name = "RadButtonElement3"
        Me.RadButtonElement3.Text = "Трговска Книга"
        Me.RadButtonElement87.Name = "RadButtonElement87"
        Me.RadButtonElement87.Text = "Картица Купувачи"
        Me.RadButtonElement100.Name = "RadButtonElement100"
        Me.RadButtonElement100.Text = "Благајна"
        Me.RadButtonElement102.Name = "RadButtonElement102"
        Me.RadButtonElement102.Text = "Купувачи"
        Me.RadButtonElement103.Name = "RadButtonElement103"
        Me.RadButtonElement103.Text = "Добавувачи"
        Me.RadButtonElement104.Name = "RadButtonElement104"
        Me.RadButtonElement104.Text = "ДДВ Пријава"
        Me.RadButtonElement105.Name = "RadButtonElement105"
        Me.RadButtonElement105.Text = "Кооперанти"
        Me.RadButtonElement106.Name = "RadButtonElement106"
        Me.RadButtonElement106.Text = "Подкупувачи"
        '
        ' ribbon: tabs, groups, rows of buttons
        '
        Me.RadRibbonBarButtonGroup8.Name = "RadRibbonBarButtonGroup8"
        Me.RadRibbonBarButtonGroup8.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement20, Me.RadButtonElement21, Me.RadButtonElement22, Me.RadButtonElement128})
        Me.RadRibbonBarGroup6.Name = "RadRibbonBarGroup6"
        Me.RadRibbonBarGroup6.Text = "Влез"
        Me.RadRibbonBarGroup6.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup8})
        Me.RadRibbonBarButtonGroup7.Name = "RadRibbonBarButtonGroup7"
        Me.RadRibbonBarButtonGroup7.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement16, Me.RadButtonElement17, Me.RadButtonElement18})
        Me.RadRibbonBarGroup31.Name = "RadRibbonBarGroup31"
        Me.RadRibbonBarGroup31.Text = "Продажба"
        Me.RadRibbonBarGroup31.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup7})
        Me.RadRibbonBarButtonGroup50.Name = "RadRibbonBarButtonGroup50"
        Me.RadRibbonBarButtonGroup50.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement109, Me.RadButtonElement110, Me.RadButtonElement111})
        Me.RadRibbonBarButtonGroup51.Name = "RadRibbonBarButtonGroup51"
        Me.RadRibbonBarButtonGroup51.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement112, Me.RadButtonElement114, Me.RadButtonElement133, Me.RadButtonElement134})
        Me.RadRibbonBarGroup34.Name = "RadRibbonBarGroup34"
        Me.RadRibbonBarGroup34.Text = "Каса и Документи"
        Me.RadRibbonBarGroup34.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup50, Me.RadRibbonBarButtonGroup51})
        Me.RadRibbonBarButtonGroup52.Name = "RadRibbonBarButtonGroup52"
        Me.RadRibbonBarButtonGroup52.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement96, Me.RadButtonElement7, Me.RadButtonElement95})
        Me.RadRibbonBarButtonGroup54.Name = "RadRibbonBarButtonGroup54"
        Me.RadRibbonBarButtonGroup54.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement129, Me.RadButtonElement141, Me.RadButtonElement127, Me.RadButtonElement130})
        Me.RadRibbonBarButtonGroup56.Name = "RadRibbonBarButtonGroup56"
        Me.RadRibbonBarButtonGroup56.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement142, Me.RadButtonElement143, Me.RadButtonElement145})
        Me.RadRibbonBarGroup36.Name = "RadRibbonBarGroup36"
        Me.RadRibbonBarGroup36.Text = "Нарачки и Производство"
        Me.RadRibbonBarGroup36.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup52, Me.RadRibbonBarButtonGroup54, Me.RadRibbonBarButtonGroup56})
        Me.RadRibbonBarButtonGroup55.Name = "RadRibbonBarButtonGroup55"
        Me.RadRibbonBarButtonGroup55.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement136, Me.RadButtonElement137, Me.RadButtonElement138, Me.RadButtonElement139})
        Me.RadRibbonBarGroup38.Name = "RadRibbonBarGroup38"
        Me.RadRibbonBarGroup38.Text = "Плаќања"
        Me.RadRibbonBarGroup38.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup55})
        Me.RadRibbonBarButtonGroup4.Name = "RadRibbonBarButtonGroup4"
        Me.RadRibbonBarButtonGroup4.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement11, Me.RadButtonElement29, Me.RadButtonElement30, Me.RadButtonElement3})
        Me.RadRibbonBarButtonGroup11.Name = "RadRibbonBarButtonGroup11"
        Me.RadRibbonBarButtonGroup11.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement31, Me.RadButtonElement32, Me.RadButtonElement124, Me.RadButtonElement87})
        Me.RadRibbonBarGroup8.Name = "RadRibbonBarGroup8"
        Me.RadRibbonBarGroup8.Text = "Извештаи"
        Me.RadRibbonBarGroup8.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup4, Me.RadRibbonBarButtonGroup11})
        Me.RadRibbonBarButtonGroup12.Name = "RadRibbonBarButtonGroup12"
        Me.RadRibbonBarButtonGroup12.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement34, Me.RadButtonElement35, Me.RadButtonElement36, Me.RadButtonElement2})
        Me.RadRibbonBarGroup9.Name = "RadRibbonBarGroup9"
        Me.RadRibbonBarGroup9.Text = "Попис"
        Me.RadRibbonBarGroup9.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup12})
        Me.RibbonTab2.Name = "RibbonTab2"
        Me.RibbonTab2.Text = "Материјално"
        Me.RibbonTab2.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup6, Me.RadRibbonBarGroup31, Me.RadRibbonBarGroup34, Me.RadRibbonBarGroup36, Me.RadRibbonBarGroup38, Me.RadRibbonBarGroup8, Me.RadRibbonBarGroup9})
        Me.RadRibbonBarButtonGroup19.Name = "RadRibbonBarButtonGroup19"
        Me.RadRibbonBarButtonGroup19.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement56})
        Me.RadRibbonBarButtonGroup20.Name = "RadRibbonBarButtonGroup20"
        Me.RadRibbonBarButtonGroup20.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement57, Me.RadButtonElement125, Me.RadButtonElement58, Me.RadButtonElement26})
        Me.RadRibbonBarButtonGroup21.Name = "RadRibbonBarButtonGroup21"
        Me.RadRibbonBarButtonGroup21.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement47, Me.RadButtonElement48})
        Me.RadRibbonBarButtonGroup58.Name = "RadRibbonBarButtonGroup58"
        Me.RadRibbonBarButtonGroup58.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement151, Me.RadButtonElement27})
        Me.RadRibbonBarGroup17.Name = "RadRibbonBarGroup17"
        Me.RadRibbonBarGroup17.Text = "Плата"
        Me.RadRibbonBarGroup17.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup19, Me.RadRibbonBarButtonGroup20, Me.RadRibbonBarButtonGroup21, Me.RadRibbonBarButtonGroup58})
        Me.RibbonTab3.Name = "RibbonTab3"
        Me.RibbonTab3.Text = "Плата"
        Me.RibbonTab3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup17})
        Me.RadRibbonBarButtonGroup13.Name = "RadRibbonBarButtonGroup13"
        Me.RadRibbonBarButtonGroup13.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement44, Me.RadButtonElement45, Me.RadButtonElement46})
        Me.RadRibbonBarGroup12.Name = "RadRibbonBarGroup12"
        Me.RadRibbonBarGroup12.Text = "Налози"
        Me.RadRibbonBarGroup12.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup13})
        Me.RadRibbonBarButtonGroup16.Name = "RadRibbonBarButtonGroup16"
        Me.RadRibbonBarButtonGroup16.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement43})
        Me.RadRibbonBarGroup11.Name = "RadRibbonBarGroup11"
        Me.RadRibbonBarGroup11.Text = "Книги"
        Me.RadRibbonBarGroup11.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup16})
        Me.RadRibbonBarButtonGroup15.Name = "RadRibbonBarButtonGroup15"
        Me.RadRibbonBarButtonGroup15.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement49, Me.RadButtonElement50, Me.RadButtonElement51})
        Me.RadRibbonBarGroup14.Name = "RadRibbonBarGroup14"
        Me.RadRibbonBarGroup14.Text = "Салда"
        Me.RadRibbonBarGroup14.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup15})
        Me.RadRibbonBarButtonGroup17.Name = "RadRibbonBarButtonGroup17"
        Me.RadRibbonBarButtonGroup17.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement52})
        Me.RadRibbonBarGroup15.Name = "RadRibbonBarGroup15"
        Me.RadRibbonBarGroup15.Text = "Завршна Сметка"
        Me.RadRibbonBarGroup15.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup17})
        Me.RadRibbonBarButtonGroup18.Name = "RadRibbonBarButtonGroup18"
        Me.RadRibbonBarButtonGroup18.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement54, Me.RadButtonElement55})
        Me.RadRibbonBarGroup16.Name = "RadRibbonBarGroup16"
        Me.RadRibbonBarGroup16.Text = "Година"
        Me.RadRibbonBarGroup16.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup18})
        Me.RadRibbonBarButtonGroup43.Name = "RadRibbonBarButtonGroup43"
        Me.RadRibbonBarButtonGroup43.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement98, Me.RadButtonElement99, Me.RadButtonElement147})
        Me.RadRibbonBarGroup29.Name = "RadRibbonBarGroup29"
        Me.RadRibbonBarGroup29.Text = "Основни Средства"
        Me.RadRibbonBarGroup29.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup43})
        Me.RadRibbonBarButtonGroup46.Name = "RadRibbonBarButtonGroup46"
        Me.RadRibbonBarButtonGroup46.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement115, Me.RadButtonElement116, Me.RadButtonElement25})
        Me.RadRibbonBarGroup35.Name = "RadRibbonBarGroup35"
        Me.RadRibbonBarGroup35.Text = "Конта"
        Me.RadRibbonBarGroup35.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup46})
        Me.RibbonTab4.Name = "RibbonTab4"
        Me.RibbonTab4.Text = "Финансиско"
        Me.RibbonTab4.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup12, Me.RadRibbonBarGroup11, Me.RadRibbonBarGroup14, Me.RadRibbonBarGroup15, Me.RadRibbonBarGroup16, Me.RadRibbonBarGroup29, Me.RadRibbonBarGroup35})
        Me.RadRibbonBarButtonGroup14.Name = "RadRibbonBarButtonGroup14"
        Me.RadRibbonBarButtonGroup14.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement59})
        Me.RadRibbonBarButtonGroup22.Name = "RadRibbonBarButtonGroup22"
        Me.RadRibbonBarButtonGroup22.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement60, Me.RadButtonElement61})
        Me.RadRibbonBarButtonGroup23.Name = "RadRibbonBarButtonGroup23"
        Me.RadRibbonBarButtonGroup23.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement62, Me.RadButtonElement63})
        Me.RadRibbonBarButtonGroup24.Name = "RadRibbonBarButtonGroup24"
        Me.RadRibbonBarButtonGroup24.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement64, Me.RadButtonElement65, Me.RadButtonElement66})
        Me.RadRibbonBarGroup13.Name = "RadRibbonBarGroup13"
        Me.RadRibbonBarGroup13.Text = "Буџет Плата"
        Me.RadRibbonBarGroup13.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup14, Me.RadRibbonBarButtonGroup22, Me.RadRibbonBarButtonGroup23, Me.RadRibbonBarButtonGroup24, Me.RadButtonElement122, Me.RadButtonElement123, Me.RadButtonElement140})
        Me.RibbonTab5.Name = "RibbonTab5"
        Me.RibbonTab5.Text = "Буџет Плата"
        Me.RibbonTab5.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup13})
        Me.RadRibbonBarButtonGroup5.Name = "RadRibbonBarButtonGroup5"
        Me.RadRibbonBarButtonGroup5.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement100, Me.RadButtonElement102, Me.RadButtonElement103, Me.RadButtonElement104, Me.RadButtonElement105, Me.RadButtonElement106})
        Me.RadRibbonBarGroup1.Name = "RadRibbonBarGroup1"
        Me.RadRibbonBarGroup1.Text = "Плаќања"
        Me.RadRibbonBarGroup1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup5})
        Me.RadRibbonBarButtonGroup25.Name = "RadRibbonBarButtonGroup25"
        Me.RadRibbonBarButtonGroup25.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement67})
        Me.RadRibbonBarButtonGroup26.Name = "RadRibbonBarButtonGroup26"
        Me.RadRibbonBarButtonGroup26.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement68})
        Me.RadRibbonBarButtonGroup27.Name = "RadRibbonBarButtonGroup27"
        Me.RadRibbonBarButtonGroup27.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement69})
        Me.RadRibbonBarButtonGroup28.Name = "RadRibbonBarButtonGroup28"
        Me.RadRibbonBarButtonGroup28.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement70})
        Me.RadRibbonBarButtonGroup29.Name = "RadRibbonBarButtonGroup29"
        Me.RadRibbonBarButtonGroup29.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement71, Me.RadButtonElement72})
        Me.RadRibbonBarButtonGroup30.Name = "RadRibbonBarButtonGroup30"
        Me.RadRibbonBarButtonGroup30.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement73})
        Me.RadRibbonBarGroup18.Name = "RadRibbonBarGroup18"
        Me.RadRibbonBarGroup18.Text = "Платни Налози"
        Me.RadRibbonBarGroup18.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup25, Me.RadRibbonBarButtonGroup26, Me.RadRibbonBarButtonGroup27, Me.RadRibbonBarButtonGroup28, Me.RadRibbonBarButtonGroup29, Me.RadRibbonBarButtonGroup30})
        Me.RibbonTab6.Name = "RibbonTab6"
        Me.RibbonTab6.Text = "Финансии"
        Me.RibbonTab6.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup1, Me.RadRibbonBarGroup18})
        Me.RadRibbonBarButtonGroup31.Name = "RadRibbonBarButtonGroup31"
        Me.RadRibbonBarButtonGroup31.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement74, Me.RadButtonElement75, Me.RadButtonElement4, Me.RadButtonElement121})
        Me.RadRibbonBarButtonGroup32.Name = "RadRibbonBarButtonGroup32"
        Me.RadRibbonBarButtonGroup32.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement5, Me.RadButtonElement6, Me.RadButtonElement8, Me.RadButtonElement126, Me.RadButtonElement148})
        Me.RadRibbonBarButtonGroup2.Name = "RadRibbonBarButtonGroup2"
        Me.RadRibbonBarButtonGroup2.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement9})
        Me.RadRibbonBarGroup19.Name = "RadRibbonBarGroup19"
        Me.RadRibbonBarGroup19.Text = "Каталози"
        Me.RadRibbonBarGroup19.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup31, Me.RadRibbonBarButtonGroup32, Me.RadRibbonBarButtonGroup2})
        Me.RadRibbonBarButtonGroup3.Name = "RadRibbonBarButtonGroup3"
        Me.RadRibbonBarButtonGroup3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement10, Me.RadButtonElement76, Me.RadButtonElement77})
        Me.RadRibbonBarButtonGroup33.Name = "RadRibbonBarButtonGroup33"
        Me.RadRibbonBarButtonGroup33.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement78})
        Me.RadRibbonBarGroup20.Name = "RadRibbonBarGroup20"
        Me.RadRibbonBarGroup20.Text = "Контен План"
        Me.RadRibbonBarGroup20.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup3, Me.RadRibbonBarButtonGroup33})
        Me.RibbonTab7.Name = "RibbonTab7"
        Me.RibbonTab7.Text = "Каталози"
        Me.RibbonTab7.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup19, Me.RadRibbonBarGroup20})
        Me.RadRibbonBarButtonGroup34.Name = "RadRibbonBarButtonGroup34"
        Me.RadRibbonBarButtonGroup34.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement79, Me.RadButtonElement80, Me.RadButtonElement81})
        Me.RadRibbonBarGroup2.Name = "RadRibbonBarGroup2"
        Me.RadRibbonBarGroup2.Text = "Фирма"
        Me.RadRibbonBarGroup2.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup34})
        Me.RadRibbonBarButtonGroup35.Name = "RadRibbonBarButtonGroup35"
        Me.RadRibbonBarButtonGroup35.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement82})
        Me.RadRibbonBarGroup22.Name = "RadRibbonBarGroup22"
        Me.RadRibbonBarGroup22.Text = "Корисници"
        Me.RadRibbonBarGroup22.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup35})
        Me.RadRibbonBarButtonGroup36.Name = "RadRibbonBarButtonGroup36"
        Me.RadRibbonBarButtonGroup36.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement83, Me.RadButtonElement84, Me.RadButtonElement85})
        Me.RadRibbonBarButtonGroup57.Name = "RadRibbonBarButtonGroup57"
        Me.RadRibbonBarButtonGroup57.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement150, Me.RadButtonElement28, Me.RadButtonElement86, Me.RadButtonElement1})
        Me.RadRibbonBarGroup23.Name = "RadRibbonBarGroup23"
        Me.RadRibbonBarGroup23.Text = "Програма"
        Me.RadRibbonBarGroup23.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup36, Me.RadRibbonBarButtonGroup57})
        Me.RibbonTab8.Name = "RibbonTab8"
        Me.RibbonTab8.Text = "Параметри"
        Me.RibbonTab8.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup2, Me.RadRibbonBarGroup22, Me.RadRibbonBarGroup23})
        Me.RadRibbonBarButtonGroup38.Name = "RadRibbonBarButtonGroup38"
        Me.RadRibbonBarButtonGroup38.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement88, Me.RadButtonElement89})
        Me.RadRibbonBarButtonGroup39.Name = "RadRibbonBarButtonGroup39"
        Me.RadRibbonBarButtonGroup39.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement90})
        Me.RadRibbonBarButtonGroup40.Name = "RadRibbonBarButtonGroup40"
        Me.RadRibbonBarButtonGroup40.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement91, Me.RadButtonElement14})
        Me.RadRibbonBarGroup25.Name = "RadRibbonBarGroup25"
        Me.RadRibbonBarGroup25.Text = "Логин"
        Me.RadRibbonBarGroup25.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup38, Me.RadRibbonBarButtonGroup39, Me.RadRibbonBarButtonGroup40})
        Me.RadRibbonBarButtonGroup41.Name = "RadRibbonBarButtonGroup41"
        Me.RadRibbonBarButtonGroup41.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement92, Me.RadButtonElement93})
        Me.RadRibbonBarGroup26.Name = "RadRibbonBarGroup26"
        Me.RadRibbonBarGroup26.Text = "Помош"
        Me.RadRibbonBarGroup26.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup41})
        Me.RadRibbonBarGroup27.Name = "RadRibbonBarGroup27"
        Me.RadRibbonBarGroup27.Text = "Веб"
        Me.RadRibbonBarGroup27.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement94})
        Me.RibbonTab9.Name = "RibbonTab9"
        Me.RibbonTab9.Text = "Помош"
        Me.RibbonTab9.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup25, Me.RadRibbonBarGroup26, Me.RadRibbonBarGroup27})
        Me.RadRibbonBarButtonGroup6.Name = "RadRibbonBarButtonGroup6"
        Me.RadRibbonBarButtonGroup6.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement15})
        Me.RadRibbonBarGroup5.Name = "RadRibbonBarGroup5"
        Me.RadRibbonBarGroup5.Text = "Влез"
        Me.RadRibbonBarGroup5.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup6})
        Me.RadRibbonBarButtonGroup9.Name = "RadRibbonBarButtonGroup9"
        Me.RadRibbonBarButtonGroup9.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement19, Me.RadButtonElement23, Me.RadButtonElement24})
        Me.RadRibbonBarGroup7.Name = "RadRibbonBarGroup7"
        Me.RadRibbonBarGroup7.Text = "Извештаи"
        Me.RadRibbonBarGroup7.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup9})
        Me.RadRibbonBarButtonGroup44.Name = "RadRibbonBarButtonGroup44"
        Me.RadRibbonBarButtonGroup44.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement12})
        Me.RadRibbonBarGroup30.Name = "RadRibbonBarGroup30"
        Me.RadRibbonBarGroup30.Text = "Поставки"
        Me.RadRibbonBarGroup30.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarButtonGroup44})
        Me.RibbonTab10.Name = "RibbonTab10"
        Me.RibbonTab10.Text = "Ресторан"
        Me.RibbonTab10.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup5, Me.RadRibbonBarGroup7, Me.RadRibbonBarGroup30})
        Me.RadRibbonBarGroup10.Name = "RadRibbonBarGroup10"
        Me.RadRibbonBarGroup10.Text = "Фискална"
        Me.RadRibbonBarGroup10.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement37, Me.RadButtonElement38, Me.RadButtonElement39, Me.RadButtonElement40, Me.RadButtonElement41})
        Me.RadRibbonBarGroup3.Name = "RadRibbonBarGroup3"
        Me.RadRibbonBarGroup3.Text = "Поставки"
        Me.RadRibbonBarGroup3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement42, Me.RadButtonElement119})
        Me.RibbonTab11.Name = "RibbonTab11"
        Me.RibbonTab11.Text = "Фискална"
        Me.RibbonTab11.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup10, Me.RadRibbonBarGroup3})
        Me.RadRibbonBar1.Name = "RadRibbonBar1"
        Me.RadRibbonBar1.CommandTabs.AddRange(New Telerik.WinControls.RadItem() {Me.RibbonTab2, Me.RibbonTab3, Me.RibbonTab4, Me.RibbonTab5, Me.RibbonTab6, Me.RibbonTab7, Me.RibbonTab8, Me.RibbonTab9, Me.RibbonTab10, Me.RibbonTab11})
        Me.RadRibbonBar1.Dock = System.Windows.Forms.DockStyle.Top
        '
        'LBMat: the group and item keys its ItemSelected handler tests
        '
        Me.LBMat.Name = "LBMat"
        Me.LBMat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBMat.Visible = False
        Me.LBMat.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G0", "Материјално"))
        Me.LBMat.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("11", "К А С А"))
        Me.LBMat.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("12", "ПЛТ Калкулации"))
        Me.LBMat.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("13", "Фактура"))
        Me.LBMat.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("14", "Испратница"))
        Me.LBMat.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("15", "Повратница Доб."))
        Me.LBMat.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("16", "Девизна Калкулација"))
        Me.LBMat.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G1", "Рапорти"))
        Me.LBMat.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("21", "Трговска Книга ЕТ"))
        Me.LBMat.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("22", "Залиха"))
        Me.LBMat.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("23", "Дневен Промет"))
        Me.LBMat.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("24", "Материјална Картица"))
        Me.LBMat.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("25", "Промет"))
        Me.LBMat.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G2", "Фискална"))
        Me.LBMat.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("31", "Дневен Извештај"))
        Me.LBMat.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("32", "Службен Внес на пари"))
        Me.LBMat.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("33", "Краток Извештај од Фискална"))
        Me.LBMat.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("34", "Детален Извештај од Фискална"))
        Me.LBMat.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("35", "Затварање на Дневен Промет"))
        Me.LBMat.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G3", "Параметри"))
        Me.LBMat.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("41", "Податоци на Фирма"))
        Me.LBMat.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("99", "Промена на Фирма"))
        Me.LBMat.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("43", "Update"))
        Me.LBMat.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("44", "Teamviewer"))
        '
        'LBFin: the group and item keys its ItemSelected handler tests
        '
        Me.LBFin.Name = "LBFin"
        Me.LBFin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBFin.Visible = False
        Me.LBFin.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G0", "МАТЕРИЈАЛНО"))
        Me.LBFin.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("11", "ПЛТ - Калкулации"))
        Me.LBFin.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("12", "Девизни Калкулации"))
        Me.LBFin.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("13", "Приемници"))
        Me.LBFin.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("14", "Влезни Трошоци"))
        Me.LBFin.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("15", "Излезни Фактури"))
        Me.LBFin.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("99", "Промена на Субјект"))
        Me.LBFin.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G1", "ФИНАНСИСКО"))
        Me.LBFin.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("21", "Нов Налог"))
        Me.LBFin.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("22", "Исправка на налог"))
        Me.LBFin.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("23", "Салдо Конто"))
        Me.LBFin.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("24", "Заклучен лист"))
        Me.LBFin.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("99", "Промена на Субјект"))
        Me.LBFin.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G2", "ПЛАТА"))
        Me.LBFin.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("31", "Податоци за Месец"))
        Me.LBFin.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("32", "Пресметка на Плата"))
        Me.LBFin.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("33", "Вработени"))
        Me.LBFin.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("34", "Субјекти"))
        Me.LBFin.Groups(2).Items.Add(New Infragistics.Win.UltraWinListBar.Item("99", "Промена на Субјект"))
        Me.LBFin.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G3", "ПАРАМЕТРИ"))
        Me.LBFin.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("41", "Податоци за Субјектот"))
        Me.LBFin.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("99", "Промена на Субјект"))
        Me.LBFin.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("43", "Update"))
        Me.LBFin.Groups(3).Items.Add(New Infragistics.Win.UltraWinListBar.Item("44", "Teamviewer"))
        '
        'LBRest: the group and item keys its ItemSelected handler tests
        '
        Me.LBRest.Name = "LBRest"
        Me.LBRest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LBRest.Visible = False
        Me.LBRest.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G0", "Фискална"))
        Me.LBRest.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("31", "Дневен Извештај"))
        Me.LBRest.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("32", "Службен Внес на пари"))
        Me.LBRest.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("33", "Краток Извештај од Фискална"))
        Me.LBRest.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("34", "Детален Извештај од Фискална"))
        Me.LBRest.Groups(0).Items.Add(New Infragistics.Win.UltraWinListBar.Item("35", "Затварање на Дневен Промет"))
        Me.LBRest.Groups.Add(New Infragistics.Win.UltraWinListBar.Group("G1", "Параметри"))
        Me.LBRest.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("41", "Податоци на Фирма"))
        Me.LBRest.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("99", "Промена на Фирма"))
        Me.LBRest.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("43", "Update"))
        Me.LBRest.Groups(1).Items.Add(New Infragistics.Win.UltraWinListBar.Item("44", "Teamviewer"))
        '
        'UltraStatusBar1
        '
        Me.UltraStatusBar1.Name = "UltraStatusBar1"
        Me.UltraStatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraStatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel(), New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel(), New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel(), New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel(), New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel(), New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()})
        'company labels
        Me.UltraLabel1.Text = "Фирма :"
        Me.UltraLabel1.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel1.Size = New System.Drawing.Size(90, 20)
        Me.lbl_emri.Location = New System.Drawing.Point(100, 8)
        Me.lbl_emri.Size = New System.Drawing.Size(400, 20)
        Me.UltraLabel3.Text = "Година :"
        Me.UltraLabel3.Location = New System.Drawing.Point(8, 30)
        Me.UltraLabel3.Size = New System.Drawing.Size(90, 20)
        Me.lbl_viti.Location = New System.Drawing.Point(100, 30)
        Me.lbl_viti.Size = New System.Drawing.Size(100, 20)
        Me.UltraLabel5.Text = "Програма :"
        Me.UltraLabel5.Location = New System.Drawing.Point(8, 52)
        Me.UltraLabel5.Size = New System.Drawing.Size(90, 20)
        Me.lbl_Tip.Location = New System.Drawing.Point(100, 52)
        Me.lbl_Tip.Size = New System.Drawing.Size(400, 20)
        Me.UltraPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraPanel1.Height = 78
        Me.UltraPanel1.ClientArea.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.lbl_emri, Me.UltraLabel3, Me.lbl_viti, Me.UltraLabel5, Me.lbl_Tip})
        Me.UltraPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'first page: the background picture and the news page
        Me.UltraPictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Width = 420
        Me.Panel2.Controls.Add(Me.WebBrowser1)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraPictureBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.Panel2)
        '
        'second page: the shared memo board
        Me.MemoPlus.Text = "+"
        Me.MemoPlus.Location = New System.Drawing.Point(4, 4)
        Me.MemoPlus.Size = New System.Drawing.Size(32, 24)
        Me.MemoMinus.Text = "-"
        Me.MemoMinus.Location = New System.Drawing.Point(40, 4)
        Me.MemoMinus.Size = New System.Drawing.Size(32, 24)
        Me.UltraPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraPanel3.Height = 32
        Me.UltraPanel3.ClientArea.Controls.AddRange(New System.Windows.Forms.Control() {Me.MemoPlus, Me.MemoMinus})
        Me.RLV2.Name = "RLV2"
        Me.RLV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabPageControl2.Controls.Add(Me.RLV2)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraPanel3)
        '
        'third page: articles under their minimum stock
        Me.UltraLabel2.Text = "Продажно Место :"
        Me.UltraLabel2.Location = New System.Drawing.Point(4, 8)
        Me.UltraLabel2.Size = New System.Drawing.Size(110, 20)
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        Me.cmb_ProdMesto.Location = New System.Drawing.Point(116, 6)
        Me.cmb_ProdMesto.Size = New System.Drawing.Size(200, 22)
        Me.txt_filter.Name = "txt_filter"
        Me.txt_filter.Location = New System.Drawing.Point(322, 6)
        Me.txt_filter.Size = New System.Drawing.Size(160, 22)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Text = "Минимална Залиха"
        Me.UltraButton1.Location = New System.Drawing.Point(488, 4)
        Me.UltraButton1.Size = New System.Drawing.Size(140, 26)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Height = 34
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel2, Me.cmb_ProdMesto, Me.txt_filter, Me.UltraButton1})
        Me.Column1.HeaderText = "Шифра"
        Me.Column2.HeaderText = "Артикал"
        Me.Column3.HeaderText = "Мин. Залиха"
        Me.Column4.HeaderText = "Залиха"
        Me.DG.Name = "DG"
        Me.DG.AllowUserToAddRows = False
        Me.DG.ReadOnly = True
        Me.DG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        Me.UltraTabPageControl3.Controls.Add(Me.DG)
        Me.UltraTabPageControl3.Controls.Add(Me.Panel4)
        '
        'UltraTabControl1
        Dim UltraTab1 As New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As New Infragistics.Win.UltraWinTabControl.UltraTab()
        UltraTab1.Key = "Pocetna"
        UltraTab1.Text = "Почетна"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab2.Key = "Memo"
        UltraTab2.Text = "Мемо"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab3.Key = "MinZaliha"
        UltraTab3.Text = "Минимална Залиха"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        '
        'side: the list bars; centre: the company panel and the pages
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Width = 220
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.LBMat, Me.LBFin, Me.LBRest})
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Controls.Add(Me.UltraTabControl1)
        Me.Panel3.Controls.Add(Me.UltraPanel1)
        Me.timer_memo_refresh.Interval = 60000
        Me.timer_borxh.Interval = 600000
        '
        'Jalvelix_New_Start
        Me.ClientSize = New System.Drawing.Size(1200, 760)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.RadRibbonBar1)
        Me.Controls.Add(Me.UltraStatusBar1)
        Me.KeyPreview = True
        Me.Name = "Jalvelix_New_Start"
        Me.Text = "Jalvelix"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
