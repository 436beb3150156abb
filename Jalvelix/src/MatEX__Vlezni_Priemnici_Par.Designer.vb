<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX__Vlezni_Priemnici_Par
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX__Vlezni_Priemnici_Par))
        Appearance1 = New Infragistics.Win.Appearance()
        Appearance2 = New Infragistics.Win.Appearance()
        EditorButton1 = New Infragistics.Win.UltraWinEditors.EditorButton()
        Appearance3 = New Infragistics.Win.Appearance()
        Appearance4 = New Infragistics.Win.Appearance()
        Appearance5 = New Infragistics.Win.Appearance()
        Appearance6 = New Infragistics.Win.Appearance()
        Appearance7 = New Infragistics.Win.Appearance()
        Appearance8 = New Infragistics.Win.Appearance()
        Appearance9 = New Infragistics.Win.Appearance()
        Appearance10 = New Infragistics.Win.Appearance()
        Appearance11 = New Infragistics.Win.Appearance()
        Appearance12 = New Infragistics.Win.Appearance()
        Appearance13 = New Infragistics.Win.Appearance()
        Appearance14 = New Infragistics.Win.Appearance()
        Appearance15 = New Infragistics.Win.Appearance()
        Appearance16 = New Infragistics.Win.Appearance()
        Appearance17 = New Infragistics.Win.Appearance()
        Appearance18 = New Infragistics.Win.Appearance()
        Appearance19 = New Infragistics.Win.Appearance()
        Appearance20 = New Infragistics.Win.Appearance()
        Appearance21 = New Infragistics.Win.Appearance()
        Appearance22 = New Infragistics.Win.Appearance()
        Appearance23 = New Infragistics.Win.Appearance()
        Appearance24 = New Infragistics.Win.Appearance()
        EditorButton2 = New Infragistics.Win.UltraWinEditors.EditorButton()
        Appearance25 = New Infragistics.Win.Appearance()
        Appearance26 = New Infragistics.Win.Appearance()
        Appearance27 = New Infragistics.Win.Appearance()
        Appearance28 = New Infragistics.Win.Appearance()
        Appearance29 = New Infragistics.Win.Appearance()
        Appearance30 = New Infragistics.Win.Appearance()
        Appearance31 = New Infragistics.Win.Appearance()
        Appearance32 = New Infragistics.Win.Appearance()
        Appearance33 = New Infragistics.Win.Appearance()
        Appearance34 = New Infragistics.Win.Appearance()
        Appearance35 = New Infragistics.Win.Appearance()
        Appearance36 = New Infragistics.Win.Appearance()
        Appearance37 = New Infragistics.Win.Appearance()
        Appearance38 = New Infragistics.Win.Appearance()
        Appearance39 = New Infragistics.Win.Appearance()
        Appearance40 = New Infragistics.Win.Appearance()
        Appearance41 = New Infragistics.Win.Appearance()
        Appearance42 = New Infragistics.Win.Appearance()
        EditorButton3 = New Infragistics.Win.UltraWinEditors.EditorButton()
        Appearance43 = New Infragistics.Win.Appearance()
        Appearance44 = New Infragistics.Win.Appearance()
        Appearance45 = New Infragistics.Win.Appearance()
        Appearance46 = New Infragistics.Win.Appearance()
        Appearance47 = New Infragistics.Win.Appearance()
        Appearance48 = New Infragistics.Win.Appearance()
        Appearance49 = New Infragistics.Win.Appearance()
        Appearance50 = New Infragistics.Win.Appearance()
        Appearance51 = New Infragistics.Win.Appearance()
        Appearance52 = New Infragistics.Win.Appearance()
        Appearance53 = New Infragistics.Win.Appearance()
        Appearance54 = New Infragistics.Win.Appearance()
        Appearance55 = New Infragistics.Win.Appearance()
        Appearance56 = New Infragistics.Win.Appearance()
        Appearance57 = New Infragistics.Win.Appearance()
        Appearance58 = New Infragistics.Win.Appearance()
        Appearance59 = New Infragistics.Win.Appearance()
        Appearance60 = New Infragistics.Win.Appearance()
        Appearance61 = New Infragistics.Win.Appearance()
        EditorButton4 = New Infragistics.Win.UltraWinEditors.EditorButton()
        Appearance62 = New Infragistics.Win.Appearance()
        Appearance63 = New Infragistics.Win.Appearance()
        Appearance64 = New Infragistics.Win.Appearance()
        Appearance65 = New Infragistics.Win.Appearance()
        Appearance66 = New Infragistics.Win.Appearance()
        Appearance67 = New Infragistics.Win.Appearance()
        Appearance68 = New Infragistics.Win.Appearance()
        Appearance69 = New Infragistics.Win.Appearance()
        Appearance70 = New Infragistics.Win.Appearance()
        Appearance71 = New Infragistics.Win.Appearance()
        Appearance72 = New Infragistics.Win.Appearance()
        Appearance73 = New Infragistics.Win.Appearance()
        Appearance74 = New Infragistics.Win.Appearance()
        EditorButton5 = New Infragistics.Win.UltraWinEditors.EditorButton()
        Appearance75 = New Infragistics.Win.Appearance()
        Appearance76 = New Infragistics.Win.Appearance()
        Appearance77 = New Infragistics.Win.Appearance()
        Appearance78 = New Infragistics.Win.Appearance()
        Appearance79 = New Infragistics.Win.Appearance()
        Appearance80 = New Infragistics.Win.Appearance()
        Appearance81 = New Infragistics.Win.Appearance()
        Appearance82 = New Infragistics.Win.Appearance()
        Appearance83 = New Infragistics.Win.Appearance()
        Appearance84 = New Infragistics.Win.Appearance()
        Appearance85 = New Infragistics.Win.Appearance()
        Appearance86 = New Infragistics.Win.Appearance()
        Appearance87 = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Dobavuvac = New Infragistics.Win.Misc.UltraButton()
        Me.txt_rokplacanje = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txt_fakturabr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_Dobavuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_vrsta_Dok = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_usluga = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_stavki = New Infragistics.Win.Misc.UltraButton()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.cmb_transport = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.txt_transport_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton()
        Me.txt_Transport_DDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Transport_DDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_osig_brfakture = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Osig_Iznos_DDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_transport_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Osig_Iznos_DDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_osiguruvanje = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.txt_Osig_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_drugo_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_drugo_iznos_DDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraButton7 = New Infragistics.Win.Misc.UltraButton()
        Me.txt_drugo_iznos_DDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_TrosociVkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_drugo_iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraButton9 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Drugo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_BrDok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.plateno_Opt_Box = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_datumPLateno = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.lbl_datumPLateno = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.txt_rokplacanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_fakturabr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Dobavuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_usluga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.cmb_transport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_transport_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Transport_DDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Transport_DDV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_osig_brfakture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osig_Iznos_DDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_transport_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osig_Iznos_DDV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_osiguruvanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osig_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_drugo_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_drugo_iznos_DDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_drugo_iznos_DDV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_TrosociVkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_drugo_iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Drugo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_BrDok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.plateno_Opt_Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_datumPLateno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_otkazi
        '
        resources.ApplyResources(Me.btn_otkazi, "btn_otkazi")
        Appearance1.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.btn_otkazi.Appearance = Appearance1
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_otkazi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_Dobavuvac
        '
        resources.ApplyResources(Me.btn_Dobavuvac, "btn_Dobavuvac")
        Appearance2.Image = My.Resources.Resources._32_plus
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.btn_Dobavuvac.Appearance = Appearance2
        Me.btn_Dobavuvac.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Dobavuvac.ImageSize = New System.Drawing.Size(25, 25)
        Me.btn_Dobavuvac.Name = "btn_Dobavuvac"
        Me.btn_Dobavuvac.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_rokplacanje
        '
        resources.ApplyResources(Me.txt_rokplacanje, "txt_rokplacanje")
        Me.txt_rokplacanje.AlwaysInEditMode = True
        Me.txt_rokplacanje.FormatString = ""
        Me.txt_rokplacanje.MaskInput = "nnn"
        Me.txt_rokplacanje.Name = "txt_rokplacanje"
        Me.txt_rokplacanje.Nullable = True
        Me.txt_rokplacanje.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.txt_rokplacanje.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'cmb_data
        '
        resources.ApplyResources(Me.cmb_data, "cmb_data")
        Me.cmb_data.DateTime = New Date(2014, 2, 23, 0, 0, 0, 0)
        Me.cmb_data.MaskInput = "{date}"
        Me.cmb_data.Name = "cmb_data"
        Me.cmb_data.Value = New Date(2014, 2, 23, 0, 0, 0, 0)
        '
        'txt_fakturabr
        '
        resources.ApplyResources(Me.txt_fakturabr, "txt_fakturabr")
        Me.txt_fakturabr.Name = "txt_fakturabr"
        '
        'cmb_Dobavuvac
        '
        resources.ApplyResources(Me.cmb_Dobavuvac, "cmb_Dobavuvac")
        resources.ApplyResources(EditorButton1, "EditorButton1")
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.cmb_Dobavuvac.ButtonsRight.Add(EditorButton1)
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.cmb_Dobavuvac.DisplayLayout.Appearance = Appearance3
        Me.cmb_Dobavuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Dobavuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance5
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance6.BackColor2 = System.Drawing.SystemColors.Control
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance6
        Me.cmb_Dobavuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Dobavuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.cmb_Dobavuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.SystemColors.Highlight
        Appearance8.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.cmb_Dobavuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Me.cmb_Dobavuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Dobavuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.cmb_Dobavuvac.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Appearance10.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance10, "Appearance10")
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Dobavuvac.DisplayLayout.Override.CellAppearance = Appearance10
        Me.cmb_Dobavuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Dobavuvac.DisplayLayout.Override.CellPadding = 0
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.cmb_Dobavuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.cmb_Dobavuvac.DisplayLayout.Override.RowAppearance = Appearance12
        Me.cmb_Dobavuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.cmb_Dobavuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.cmb_Dobavuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Dobavuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Dobavuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Dobavuvac.Name = "cmb_Dobavuvac"
        '
        'cmb_vrsta_Dok
        '
        resources.ApplyResources(Me.cmb_vrsta_Dok, "cmb_vrsta_Dok")
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.cmb_vrsta_Dok.DisplayLayout.Appearance = Appearance14
        Me.cmb_vrsta_Dok.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_vrsta_Dok.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.cmb_vrsta_Dok.DisplayLayout.GroupByBox.Appearance = Appearance15
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.cmb_vrsta_Dok.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance16
        Me.cmb_vrsta_Dok.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance17.BackColor2 = System.Drawing.SystemColors.Control
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.cmb_vrsta_Dok.DisplayLayout.GroupByBox.PromptAppearance = Appearance17
        Me.cmb_vrsta_Dok.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_vrsta_Dok.DisplayLayout.MaxRowScrollRegions = 1
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.ActiveCellAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.SystemColors.Highlight
        Appearance19.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.ActiveRowAppearance = Appearance19
        Me.cmb_vrsta_Dok.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_vrsta_Dok.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.CardAreaAppearance = Appearance20
        Appearance21.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance21, "Appearance21")
        Appearance21.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_vrsta_Dok.DisplayLayout.Override.CellAppearance = Appearance21
        Me.cmb_vrsta_Dok.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_vrsta_Dok.DisplayLayout.Override.CellPadding = 0
        Appearance22.BackColor = System.Drawing.SystemColors.Control
        Appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance22.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.GroupByRowAppearance = Appearance22
        Me.cmb_vrsta_Dok.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_vrsta_Dok.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.RowAppearance = Appearance23
        Me.cmb_vrsta_Dok.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me.cmb_vrsta_Dok.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_vrsta_Dok.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_vrsta_Dok.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_vrsta_Dok.Name = "cmb_vrsta_Dok"
        '
        'cmb_usluga
        '
        resources.ApplyResources(Me.cmb_usluga, "cmb_usluga")
        resources.ApplyResources(EditorButton2, "EditorButton2")
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.cmb_usluga.ButtonsRight.Add(EditorButton2)
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.cmb_usluga.DisplayLayout.Appearance = Appearance25
        Me.cmb_usluga.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_usluga.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.cmb_usluga.DisplayLayout.GroupByBox.Appearance = Appearance26
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.cmb_usluga.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.cmb_usluga.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.cmb_usluga.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Me.cmb_usluga.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_usluga.DisplayLayout.MaxRowScrollRegions = 1
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.cmb_usluga.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.SystemColors.Highlight
        Appearance30.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance30, "Appearance30")
        Me.cmb_usluga.DisplayLayout.Override.ActiveRowAppearance = Appearance30
        Me.cmb_usluga.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_usluga.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance31, "Appearance31")
        Me.cmb_usluga.DisplayLayout.Override.CardAreaAppearance = Appearance31
        Appearance32.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance32, "Appearance32")
        Appearance32.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_usluga.DisplayLayout.Override.CellAppearance = Appearance32
        Me.cmb_usluga.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_usluga.DisplayLayout.Override.CellPadding = 0
        Appearance33.BackColor = System.Drawing.SystemColors.Control
        Appearance33.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance33.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance33.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance33, "Appearance33")
        Me.cmb_usluga.DisplayLayout.Override.GroupByRowAppearance = Appearance33
        Me.cmb_usluga.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_usluga.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Appearance34.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance34, "Appearance34")
        Me.cmb_usluga.DisplayLayout.Override.RowAppearance = Appearance34
        Me.cmb_usluga.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance35.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance35, "Appearance35")
        Me.cmb_usluga.DisplayLayout.Override.TemplateAddRowAppearance = Appearance35
        Me.cmb_usluga.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_usluga.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_usluga.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_usluga.Name = "cmb_usluga"
        '
        'UltraLabel14
        '
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.UltraLabel7.Appearance = Appearance36
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        resources.ApplyResources(Appearance37, "Appearance37")
        Me.UltraLabel5.Appearance = Appearance37
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.UltraLabel6.Appearance = Appearance38
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.UltraLabel4.Appearance = Appearance39
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraLabel22
        '
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        resources.ApplyResources(Appearance40, "Appearance40")
        Me.UltraLabel22.Appearance = Appearance40
        Me.UltraLabel22.Name = "UltraLabel22"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        resources.ApplyResources(Appearance41, "Appearance41")
        Me.UltraLabel3.Appearance = Appearance41
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'btn_stavki
        '
        resources.ApplyResources(Me.btn_stavki, "btn_stavki")
        Appearance42.Image = My.Resources.Resources._32_invoice
        resources.ApplyResources(Appearance42, "Appearance42")
        Me.btn_stavki.Appearance = Appearance42
        Me.btn_stavki.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_stavki.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_stavki.Name = "btn_stavki"
        Me.btn_stavki.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraGroupBox2
        '
        resources.ApplyResources(Me.UltraGroupBox2, "UltraGroupBox2")
        Me.UltraGroupBox2.Controls.Add(Me.cmb_transport)
        Me.UltraGroupBox2.Controls.Add(Me.txt_transport_brdok)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel28)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel27)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel18)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel19)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel20)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel23)
        Me.UltraGroupBox2.Controls.Add(Me.UltraButton4)
        Me.UltraGroupBox2.Controls.Add(Me.txt_Transport_DDV18)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel24)
        Me.UltraGroupBox2.Controls.Add(Me.txt_Transport_DDV5)
        Me.UltraGroupBox2.Controls.Add(Me.txt_osig_brfakture)
        Me.UltraGroupBox2.Controls.Add(Me.txt_Osig_Iznos_DDV18)
        Me.UltraGroupBox2.Controls.Add(Me.txt_transport_Iznos)
        Me.UltraGroupBox2.Controls.Add(Me.txt_Osig_Iznos_DDV5)
        Me.UltraGroupBox2.Controls.Add(Me.cmb_osiguruvanje)
        Me.UltraGroupBox2.Controls.Add(Me.txt_Osig_Iznos)
        Me.UltraGroupBox2.Controls.Add(Me.txt_drugo_brdok)
        Me.UltraGroupBox2.Controls.Add(Me.txt_drugo_iznos_DDV18)
        Me.UltraGroupBox2.Controls.Add(Me.UltraButton7)
        Me.UltraGroupBox2.Controls.Add(Me.txt_drugo_iznos_DDV5)
        Me.UltraGroupBox2.Controls.Add(Me.txt_TrosociVkupno)
        Me.UltraGroupBox2.Controls.Add(Me.txt_drugo_iznos)
        Me.UltraGroupBox2.Controls.Add(Me.UltraButton9)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel25)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel26)
        Me.UltraGroupBox2.Controls.Add(Me.cmb_Drugo)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        '
        'cmb_transport
        '
        resources.ApplyResources(Me.cmb_transport, "cmb_transport")
        resources.ApplyResources(EditorButton3, "EditorButton3")
        EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.cmb_transport.ButtonsRight.Add(EditorButton3)
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance43, "Appearance43")
        Me.cmb_transport.DisplayLayout.Appearance = Appearance43
        Me.cmb_transport.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_transport.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance44.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance44.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance44.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance44, "Appearance44")
        Me.cmb_transport.DisplayLayout.GroupByBox.Appearance = Appearance44
        Appearance45.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance45, "Appearance45")
        Me.cmb_transport.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance45
        Me.cmb_transport.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance46.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance46.BackColor2 = System.Drawing.SystemColors.Control
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance46.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance46, "Appearance46")
        Me.cmb_transport.DisplayLayout.GroupByBox.PromptAppearance = Appearance46
        Me.cmb_transport.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_transport.DisplayLayout.MaxRowScrollRegions = 1
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance47, "Appearance47")
        Me.cmb_transport.DisplayLayout.Override.ActiveCellAppearance = Appearance47
        Appearance48.BackColor = System.Drawing.SystemColors.Highlight
        Appearance48.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance48, "Appearance48")
        Me.cmb_transport.DisplayLayout.Override.ActiveRowAppearance = Appearance48
        Me.cmb_transport.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_transport.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance49.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance49, "Appearance49")
        Me.cmb_transport.DisplayLayout.Override.CardAreaAppearance = Appearance49
        Appearance50.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance50, "Appearance50")
        Appearance50.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_transport.DisplayLayout.Override.CellAppearance = Appearance50
        Me.cmb_transport.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_transport.DisplayLayout.Override.CellPadding = 0
        Appearance51.BackColor = System.Drawing.SystemColors.Control
        Appearance51.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance51.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance51.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance51, "Appearance51")
        Me.cmb_transport.DisplayLayout.Override.GroupByRowAppearance = Appearance51
        resources.ApplyResources(Appearance52, "Appearance52")
        Me.cmb_transport.DisplayLayout.Override.HeaderAppearance = Appearance52
        Me.cmb_transport.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_transport.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        Appearance53.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance53, "Appearance53")
        Me.cmb_transport.DisplayLayout.Override.RowAppearance = Appearance53
        Me.cmb_transport.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance54.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance54, "Appearance54")
        Me.cmb_transport.DisplayLayout.Override.TemplateAddRowAppearance = Appearance54
        Me.cmb_transport.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_transport.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_transport.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_transport.Name = "cmb_transport"
        '
        'txt_transport_brdok
        '
        resources.ApplyResources(Me.txt_transport_brdok, "txt_transport_brdok")
        Me.txt_transport_brdok.Name = "txt_transport_brdok"
        '
        'UltraLabel28
        '
        resources.ApplyResources(Me.UltraLabel28, "UltraLabel28")
        resources.ApplyResources(Appearance55, "Appearance55")
        Me.UltraLabel28.Appearance = Appearance55
        Me.UltraLabel28.Name = "UltraLabel28"
        '
        'UltraLabel27
        '
        resources.ApplyResources(Me.UltraLabel27, "UltraLabel27")
        resources.ApplyResources(Appearance56, "Appearance56")
        Me.UltraLabel27.Appearance = Appearance56
        Me.UltraLabel27.Name = "UltraLabel27"
        '
        'UltraLabel18
        '
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        resources.ApplyResources(Appearance57, "Appearance57")
        Me.UltraLabel18.Appearance = Appearance57
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'UltraLabel19
        '
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        resources.ApplyResources(Appearance58, "Appearance58")
        Me.UltraLabel19.Appearance = Appearance58
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'UltraLabel20
        '
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        resources.ApplyResources(Appearance59, "Appearance59")
        Me.UltraLabel20.Appearance = Appearance59
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'UltraLabel23
        '
        resources.ApplyResources(Me.UltraLabel23, "UltraLabel23")
        resources.ApplyResources(Appearance60, "Appearance60")
        Me.UltraLabel23.Appearance = Appearance60
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'UltraButton4
        '
        resources.ApplyResources(Me.UltraButton4, "UltraButton4")
        Appearance61.Image = My.Resources.Resources._32_plus
        resources.ApplyResources(Appearance61, "Appearance61")
        Me.UltraButton4.Appearance = Appearance61
        Me.UltraButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.TabStop = False
        Me.UltraButton4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_Transport_DDV18
        '
        resources.ApplyResources(Me.txt_Transport_DDV18, "txt_Transport_DDV18")
        Me.txt_Transport_DDV18.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_Transport_DDV18.Name = "txt_Transport_DDV18"
        Me.txt_Transport_DDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.txt_Transport_DDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel24
        '
        resources.ApplyResources(Me.UltraLabel24, "UltraLabel24")
        Me.UltraLabel24.Name = "UltraLabel24"
        '
        'txt_Transport_DDV5
        '
        resources.ApplyResources(Me.txt_Transport_DDV5, "txt_Transport_DDV5")
        Me.txt_Transport_DDV5.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_Transport_DDV5.Name = "txt_Transport_DDV5"
        Me.txt_Transport_DDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.txt_Transport_DDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_osig_brfakture
        '
        resources.ApplyResources(Me.txt_osig_brfakture, "txt_osig_brfakture")
        Me.txt_osig_brfakture.Name = "txt_osig_brfakture"
        '
        'txt_Osig_Iznos_DDV18
        '
        resources.ApplyResources(Me.txt_Osig_Iznos_DDV18, "txt_Osig_Iznos_DDV18")
        Me.txt_Osig_Iznos_DDV18.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_Osig_Iznos_DDV18.Name = "txt_Osig_Iznos_DDV18"
        Me.txt_Osig_Iznos_DDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.txt_Osig_Iznos_DDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_transport_Iznos
        '
        resources.ApplyResources(Me.txt_transport_Iznos, "txt_transport_Iznos")
        Me.txt_transport_Iznos.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_transport_Iznos.Name = "txt_transport_Iznos"
        Me.txt_transport_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.txt_transport_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Osig_Iznos_DDV5
        '
        resources.ApplyResources(Me.txt_Osig_Iznos_DDV5, "txt_Osig_Iznos_DDV5")
        Me.txt_Osig_Iznos_DDV5.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_Osig_Iznos_DDV5.Name = "txt_Osig_Iznos_DDV5"
        Me.txt_Osig_Iznos_DDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.txt_Osig_Iznos_DDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'cmb_osiguruvanje
        '
        resources.ApplyResources(Me.cmb_osiguruvanje, "cmb_osiguruvanje")
        resources.ApplyResources(EditorButton4, "EditorButton4")
        EditorButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.cmb_osiguruvanje.ButtonsRight.Add(EditorButton4)
        Appearance62.BackColor = System.Drawing.SystemColors.Window
        Appearance62.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance62, "Appearance62")
        Me.cmb_osiguruvanje.DisplayLayout.Appearance = Appearance62
        Me.cmb_osiguruvanje.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_osiguruvanje.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance63.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance63.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance63.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance63, "Appearance63")
        Me.cmb_osiguruvanje.DisplayLayout.GroupByBox.Appearance = Appearance63
        Appearance64.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance64, "Appearance64")
        Me.cmb_osiguruvanje.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance64
        Me.cmb_osiguruvanje.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance65.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance65.BackColor2 = System.Drawing.SystemColors.Control
        Appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance65.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance65, "Appearance65")
        Me.cmb_osiguruvanje.DisplayLayout.GroupByBox.PromptAppearance = Appearance65
        Me.cmb_osiguruvanje.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_osiguruvanje.DisplayLayout.MaxRowScrollRegions = 1
        Appearance66.BackColor = System.Drawing.SystemColors.Window
        Appearance66.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance66, "Appearance66")
        Me.cmb_osiguruvanje.DisplayLayout.Override.ActiveCellAppearance = Appearance66
        Appearance67.BackColor = System.Drawing.SystemColors.Highlight
        Appearance67.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance67, "Appearance67")
        Me.cmb_osiguruvanje.DisplayLayout.Override.ActiveRowAppearance = Appearance67
        Me.cmb_osiguruvanje.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_osiguruvanje.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance68.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance68, "Appearance68")
        Me.cmb_osiguruvanje.DisplayLayout.Override.CardAreaAppearance = Appearance68
        Appearance69.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance69, "Appearance69")
        Appearance69.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_osiguruvanje.DisplayLayout.Override.CellAppearance = Appearance69
        Me.cmb_osiguruvanje.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_osiguruvanje.DisplayLayout.Override.CellPadding = 0
        Appearance70.BackColor = System.Drawing.SystemColors.Control
        Appearance70.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance70.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance70.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance70, "Appearance70")
        Me.cmb_osiguruvanje.DisplayLayout.Override.GroupByRowAppearance = Appearance70
        Me.cmb_osiguruvanje.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_osiguruvanje.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance71.BackColor = System.Drawing.SystemColors.Window
        Appearance71.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance71, "Appearance71")
        Me.cmb_osiguruvanje.DisplayLayout.Override.RowAppearance = Appearance71
        Me.cmb_osiguruvanje.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance72.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance72, "Appearance72")
        Me.cmb_osiguruvanje.DisplayLayout.Override.TemplateAddRowAppearance = Appearance72
        Me.cmb_osiguruvanje.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_osiguruvanje.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_osiguruvanje.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_osiguruvanje.Name = "cmb_osiguruvanje"
        '
        'txt_Osig_Iznos
        '
        resources.ApplyResources(Me.txt_Osig_Iznos, "txt_Osig_Iznos")
        Me.txt_Osig_Iznos.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_Osig_Iznos.Name = "txt_Osig_Iznos"
        Me.txt_Osig_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.txt_Osig_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_drugo_brdok
        '
        resources.ApplyResources(Me.txt_drugo_brdok, "txt_drugo_brdok")
        Me.txt_drugo_brdok.Name = "txt_drugo_brdok"
        '
        'txt_drugo_iznos_DDV18
        '
        resources.ApplyResources(Me.txt_drugo_iznos_DDV18, "txt_drugo_iznos_DDV18")
        Me.txt_drugo_iznos_DDV18.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_drugo_iznos_DDV18.Name = "txt_drugo_iznos_DDV18"
        Me.txt_drugo_iznos_DDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.txt_drugo_iznos_DDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraButton7
        '
        resources.ApplyResources(Me.UltraButton7, "UltraButton7")
        Appearance73.Image = My.Resources.Resources._32_plus
        resources.ApplyResources(Appearance73, "Appearance73")
        Me.UltraButton7.Appearance = Appearance73
        Me.UltraButton7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.UltraButton7.Name = "UltraButton7"
        Me.UltraButton7.TabStop = False
        Me.UltraButton7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_drugo_iznos_DDV5
        '
        resources.ApplyResources(Me.txt_drugo_iznos_DDV5, "txt_drugo_iznos_DDV5")
        Me.txt_drugo_iznos_DDV5.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_drugo_iznos_DDV5.Name = "txt_drugo_iznos_DDV5"
        Me.txt_drugo_iznos_DDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.txt_drugo_iznos_DDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_TrosociVkupno
        '
        resources.ApplyResources(Me.txt_TrosociVkupno, "txt_TrosociVkupno")
        Me.txt_TrosociVkupno.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_TrosociVkupno.Name = "txt_TrosociVkupno"
        Me.txt_TrosociVkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.txt_TrosociVkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_drugo_iznos
        '
        resources.ApplyResources(Me.txt_drugo_iznos, "txt_drugo_iznos")
        Me.txt_drugo_iznos.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_drugo_iznos.Name = "txt_drugo_iznos"
        Me.txt_drugo_iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.txt_drugo_iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraButton9
        '
        resources.ApplyResources(Me.UltraButton9, "UltraButton9")
        Appearance74.Image = My.Resources.Resources._32_plus
        resources.ApplyResources(Appearance74, "Appearance74")
        Me.UltraButton9.Appearance = Appearance74
        Me.UltraButton9.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.UltraButton9.Name = "UltraButton9"
        Me.UltraButton9.TabStop = False
        Me.UltraButton9.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel25
        '
        resources.ApplyResources(Me.UltraLabel25, "UltraLabel25")
        Me.UltraLabel25.Name = "UltraLabel25"
        '
        'UltraLabel26
        '
        resources.ApplyResources(Me.UltraLabel26, "UltraLabel26")
        Me.UltraLabel26.Name = "UltraLabel26"
        '
        'cmb_Drugo
        '
        resources.ApplyResources(Me.cmb_Drugo, "cmb_Drugo")
        resources.ApplyResources(EditorButton5, "EditorButton5")
        EditorButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.cmb_Drugo.ButtonsRight.Add(EditorButton5)
        Appearance75.BackColor = System.Drawing.SystemColors.Window
        Appearance75.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance75, "Appearance75")
        Me.cmb_Drugo.DisplayLayout.Appearance = Appearance75
        Me.cmb_Drugo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Drugo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance76.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance76.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance76.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance76.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance76, "Appearance76")
        Me.cmb_Drugo.DisplayLayout.GroupByBox.Appearance = Appearance76
        Appearance77.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance77, "Appearance77")
        Me.cmb_Drugo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance77
        Me.cmb_Drugo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance78.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance78.BackColor2 = System.Drawing.SystemColors.Control
        Appearance78.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance78.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance78, "Appearance78")
        Me.cmb_Drugo.DisplayLayout.GroupByBox.PromptAppearance = Appearance78
        Me.cmb_Drugo.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Drugo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance79.BackColor = System.Drawing.SystemColors.Window
        Appearance79.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance79, "Appearance79")
        Me.cmb_Drugo.DisplayLayout.Override.ActiveCellAppearance = Appearance79
        Appearance80.BackColor = System.Drawing.SystemColors.Highlight
        Appearance80.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance80, "Appearance80")
        Me.cmb_Drugo.DisplayLayout.Override.ActiveRowAppearance = Appearance80
        Me.cmb_Drugo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Drugo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance81.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance81, "Appearance81")
        Me.cmb_Drugo.DisplayLayout.Override.CardAreaAppearance = Appearance81
        Appearance82.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance82, "Appearance82")
        Appearance82.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Drugo.DisplayLayout.Override.CellAppearance = Appearance82
        Me.cmb_Drugo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Drugo.DisplayLayout.Override.CellPadding = 0
        Appearance83.BackColor = System.Drawing.SystemColors.Control
        Appearance83.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance83.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance83.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance83.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance83, "Appearance83")
        Me.cmb_Drugo.DisplayLayout.Override.GroupByRowAppearance = Appearance83
        resources.ApplyResources(Appearance84, "Appearance84")
        Me.cmb_Drugo.DisplayLayout.Override.HeaderAppearance = Appearance84
        Me.cmb_Drugo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Drugo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance85.BackColor = System.Drawing.SystemColors.Window
        Appearance85.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance85, "Appearance85")
        Me.cmb_Drugo.DisplayLayout.Override.RowAppearance = Appearance85
        Me.cmb_Drugo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance86.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance86, "Appearance86")
        Me.cmb_Drugo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance86
        Me.cmb_Drugo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Drugo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Drugo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Drugo.Name = "cmb_Drugo"
        '
        'UltraLabel29
        '
        resources.ApplyResources(Me.UltraLabel29, "UltraLabel29")
        Me.UltraLabel29.Name = "UltraLabel29"
        '
        'txt_BrDok
        '
        resources.ApplyResources(Me.txt_BrDok, "txt_BrDok")
        Me.txt_BrDok.AlwaysInEditMode = True
        Me.txt_BrDok.FormatString = ""
        Me.txt_BrDok.MaskInput = "nnn"
        Me.txt_BrDok.Name = "txt_BrDok"
        Me.txt_BrDok.Nullable = True
        Me.txt_BrDok.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.txt_BrDok.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_BrDok.ReadOnly = True
        Me.txt_BrDok.TabStop = False
        '
        'plateno_Opt_Box
        '
        resources.ApplyResources(Me.plateno_Opt_Box, "plateno_Opt_Box")
        Appearance87.BorderAlpha = Infragistics.Win.Alpha.Transparent
        resources.ApplyResources(Appearance87, "Appearance87")
        Me.plateno_Opt_Box.Appearance = Appearance87
        Me.plateno_Opt_Box.CheckedIndex = 0
        ValueListItem1.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem1, "ValueListItem3")
        ValueListItem1.ForceApplyResources = ""
        ValueListItem2.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem2, "ValueListItem4")
        ValueListItem2.ForceApplyResources = ""
        Me.plateno_Opt_Box.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.plateno_Opt_Box.Name = "plateno_Opt_Box"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'cmb_datumPLateno
        '
        resources.ApplyResources(Me.cmb_datumPLateno, "cmb_datumPLateno")
        Me.cmb_datumPLateno.DateTime = New Date(2014, 2, 23, 0, 0, 0, 0)
        Me.cmb_datumPLateno.MaskInput = "{date}"
        Me.cmb_datumPLateno.Name = "cmb_datumPLateno"
        Me.cmb_datumPLateno.Value = New Date(2014, 2, 23, 0, 0, 0, 0)
        '
        'lbl_datumPLateno
        '
        resources.ApplyResources(Me.lbl_datumPLateno, "lbl_datumPLateno")
        Me.lbl_datumPLateno.Name = "lbl_datumPLateno"
        '
        'MatEX__Vlezni_Priemnici_Par
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbl_datumPLateno)
        Me.Controls.Add(Me.cmb_datumPLateno)
        Me.Controls.Add(Me.plateno_Opt_Box)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraGroupBox2)
        Me.Controls.Add(Me.btn_stavki)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Controls.Add(Me.btn_Dobavuvac)
        Me.Controls.Add(Me.txt_BrDok)
        Me.Controls.Add(Me.txt_rokplacanje)
        Me.Controls.Add(Me.cmb_data)
        Me.Controls.Add(Me.txt_fakturabr)
        Me.Controls.Add(Me.cmb_Dobavuvac)
        Me.Controls.Add(Me.cmb_vrsta_Dok)
        Me.Controls.Add(Me.cmb_usluga)
        Me.Controls.Add(Me.UltraLabel29)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel22)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Name = "MatEX__Vlezni_Priemnici_Par"
        CType(Me.txt_rokplacanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_fakturabr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Dobavuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_usluga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.cmb_transport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_transport_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Transport_DDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Transport_DDV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_osig_brfakture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osig_Iznos_DDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_transport_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osig_Iznos_DDV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_osiguruvanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osig_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_drugo_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_drugo_iznos_DDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_drugo_iznos_DDV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_TrosociVkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_drugo_iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Drugo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_BrDok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.plateno_Opt_Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_datumPLateno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
