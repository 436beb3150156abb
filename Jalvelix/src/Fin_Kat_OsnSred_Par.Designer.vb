Partial Class Fin_Kat_OsnSred_Par
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton9 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton8 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton10 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.chk_active = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.t_emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_amort_grupa = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_konto_pop_sub = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_konto_pop = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.text_kontoSub = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_konto_sub = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_konto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_Dobavuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.t_dataupot = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.t_datanab = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.cmb_Location = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.t_amort_vrednost = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_nabvred = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_amort = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_id = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_int_Br = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.T_Int_Idt = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraPictureBox1 = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.t_opis = New Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.BTN_PRODOLZI = New Infragistics.Win.Misc.UltraButton()
        Me.Tabi = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Godina = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.chk_active, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.cmb_amort_grupa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_konto_pop_sub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_konto_pop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_konto_sub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Dobavuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_dataupot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_datanab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Location, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_amort_vrednost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_nabvred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_amort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_int_Br, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.Tabi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tabi.SuspendLayout()
        CType(Me.t_Godina, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.t_Godina)
        Me.UltraTabPageControl1.Controls.Add(Me.chk_active)
        Me.UltraTabPageControl1.Controls.Add(Me.t_emri)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraGroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.cmb_Dobavuvac)
        Me.UltraTabPageControl1.Controls.Add(Me.t_dataupot)
        Me.UltraTabPageControl1.Controls.Add(Me.t_datanab)
        Me.UltraTabPageControl1.Controls.Add(Me.cmb_Location)
        Me.UltraTabPageControl1.Controls.Add(Me.t_amort_vrednost)
        Me.UltraTabPageControl1.Controls.Add(Me.t_nabvred)
        Me.UltraTabPageControl1.Controls.Add(Me.t_amort)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl1.Controls.Add(Me.t_id)
        Me.UltraTabPageControl1.Controls.Add(Me.t_int_Br)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl1.Controls.Add(Me.t_brdok)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl1.Controls.Add(Me.T_Int_Idt)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(974, 460)
        '
        'chk_active
        '
        Me.chk_active.Location = New System.Drawing.Point(294, 33)
        Me.chk_active.Name = "chk_active"
        Me.chk_active.Size = New System.Drawing.Size(155, 20)
        Me.chk_active.TabIndex = 72
        Me.chk_active.Text = "Активна"
        '
        't_emri
        '
        Me.t_emri.Location = New System.Drawing.Point(181, 120)
        Me.t_emri.Name = "t_emri"
        Me.t_emri.Size = New System.Drawing.Size(268, 24)
        Me.t_emri.TabIndex = 71
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel15)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel14)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_amort_grupa)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_konto_pop_sub)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel12)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_konto_pop)
        Me.UltraGroupBox1.Controls.Add(Me.text_kontoSub)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_konto_sub)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_konto)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(478, 79)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(485, 289)
        Me.UltraGroupBox1.TabIndex = 70
        Me.UltraGroupBox1.Text = "Финансиско"
        '
        'UltraLabel15
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance1
        Me.UltraLabel15.Location = New System.Drawing.Point(14, 244)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(175, 24)
        Me.UltraLabel15.TabIndex = 68
        Me.UltraLabel15.Text = "Аморт. Група :"
        '
        'UltraLabel14
        '
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance27
        Me.UltraLabel14.Location = New System.Drawing.Point(14, 123)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(175, 24)
        Me.UltraLabel14.TabIndex = 68
        Me.UltraLabel14.Text = "Субаналитика :"
        '
        'cmb_amort_grupa
        '
        Appearance67.BackColor = System.Drawing.SystemColors.Window
        Appearance67.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_amort_grupa.DisplayLayout.Appearance = Appearance67
        Me.cmb_amort_grupa.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_amort_grupa.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance68.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance68.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance68.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_amort_grupa.DisplayLayout.GroupByBox.Appearance = Appearance68
        Appearance23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_amort_grupa.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance23
        Me.cmb_amort_grupa.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance24.BackColor2 = System.Drawing.SystemColors.Control
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_amort_grupa.DisplayLayout.GroupByBox.PromptAppearance = Appearance24
        Me.cmb_amort_grupa.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_amort_grupa.DisplayLayout.MaxRowScrollRegions = 1
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_amort_grupa.DisplayLayout.Override.ActiveCellAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.SystemColors.Highlight
        Appearance26.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_amort_grupa.DisplayLayout.Override.ActiveRowAppearance = Appearance26
        Me.cmb_amort_grupa.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_amort_grupa.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance74.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_amort_grupa.DisplayLayout.Override.CardAreaAppearance = Appearance74
        Appearance2.BorderColor = System.Drawing.Color.Silver
        Appearance2.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_amort_grupa.DisplayLayout.Override.CellAppearance = Appearance2
        Me.cmb_amort_grupa.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_amort_grupa.DisplayLayout.Override.CellPadding = 0
        Appearance3.BackColor = System.Drawing.SystemColors.Control
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_amort_grupa.DisplayLayout.Override.GroupByRowAppearance = Appearance3
        Appearance4.TextHAlignAsString = "Left"
        Me.cmb_amort_grupa.DisplayLayout.Override.HeaderAppearance = Appearance4
        Me.cmb_amort_grupa.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_amort_grupa.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.BorderColor = System.Drawing.Color.Silver
        Me.cmb_amort_grupa.DisplayLayout.Override.RowAppearance = Appearance5
        Me.cmb_amort_grupa.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_amort_grupa.DisplayLayout.Override.TemplateAddRowAppearance = Appearance6
        Me.cmb_amort_grupa.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_amort_grupa.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_amort_grupa.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_amort_grupa.Location = New System.Drawing.Point(195, 244)
        Me.cmb_amort_grupa.Name = "cmb_amort_grupa"
        Me.cmb_amort_grupa.Size = New System.Drawing.Size(274, 25)
        Me.cmb_amort_grupa.TabIndex = 69
        '
        'cmb_konto_pop_sub
        '
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_konto_pop_sub.DisplayLayout.Appearance = Appearance44
        Me.cmb_konto_pop_sub.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_konto_pop_sub.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance45.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance45.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance45.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_pop_sub.DisplayLayout.GroupByBox.Appearance = Appearance45
        Appearance46.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_pop_sub.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance46
        Me.cmb_konto_pop_sub.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance47.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance47.BackColor2 = System.Drawing.SystemColors.Control
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance47.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_pop_sub.DisplayLayout.GroupByBox.PromptAppearance = Appearance47
        Me.cmb_konto_pop_sub.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_konto_pop_sub.DisplayLayout.MaxRowScrollRegions = 1
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_konto_pop_sub.DisplayLayout.Override.ActiveCellAppearance = Appearance48
        Appearance49.BackColor = System.Drawing.SystemColors.Highlight
        Appearance49.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_konto_pop_sub.DisplayLayout.Override.ActiveRowAppearance = Appearance49
        Me.cmb_konto_pop_sub.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_konto_pop_sub.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance65.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_pop_sub.DisplayLayout.Override.CardAreaAppearance = Appearance65
        Appearance28.BorderColor = System.Drawing.Color.Silver
        Appearance28.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_konto_pop_sub.DisplayLayout.Override.CellAppearance = Appearance28
        Me.cmb_konto_pop_sub.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_konto_pop_sub.DisplayLayout.Override.CellPadding = 0
        Appearance30.BackColor = System.Drawing.SystemColors.Control
        Appearance30.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance30.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance30.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_pop_sub.DisplayLayout.Override.GroupByRowAppearance = Appearance30
        Appearance31.TextHAlignAsString = "Left"
        Me.cmb_konto_pop_sub.DisplayLayout.Override.HeaderAppearance = Appearance31
        Me.cmb_konto_pop_sub.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_konto_pop_sub.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Me.cmb_konto_pop_sub.DisplayLayout.Override.RowAppearance = Appearance32
        Me.cmb_konto_pop_sub.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_konto_pop_sub.DisplayLayout.Override.TemplateAddRowAppearance = Appearance38
        Me.cmb_konto_pop_sub.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_konto_pop_sub.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_konto_pop_sub.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_konto_pop_sub.Location = New System.Drawing.Point(195, 123)
        Me.cmb_konto_pop_sub.Name = "cmb_konto_pop_sub"
        Me.cmb_konto_pop_sub.Size = New System.Drawing.Size(274, 25)
        Me.cmb_konto_pop_sub.TabIndex = 69
        '
        'UltraLabel12
        '
        Appearance39.BackColor = System.Drawing.Color.Transparent
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance39
        Me.UltraLabel12.Location = New System.Drawing.Point(3, 93)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(186, 24)
        Me.UltraLabel12.TabIndex = 68
        Me.UltraLabel12.Text = "Конто Аналитика корекција :"
        '
        'cmb_konto_pop
        '
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Appearance40.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_konto_pop.DisplayLayout.Appearance = Appearance40
        Me.cmb_konto_pop.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_konto_pop.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance41.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance41.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance41.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_pop.DisplayLayout.GroupByBox.Appearance = Appearance41
        Appearance42.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_pop.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance42
        Me.cmb_konto_pop.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance43.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance43.BackColor2 = System.Drawing.SystemColors.Control
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance43.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_pop.DisplayLayout.GroupByBox.PromptAppearance = Appearance43
        Me.cmb_konto_pop.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_konto_pop.DisplayLayout.MaxRowScrollRegions = 1
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_konto_pop.DisplayLayout.Override.ActiveCellAppearance = Appearance50
        Appearance51.BackColor = System.Drawing.SystemColors.Highlight
        Appearance51.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_konto_pop.DisplayLayout.Override.ActiveRowAppearance = Appearance51
        Me.cmb_konto_pop.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_konto_pop.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance60.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_pop.DisplayLayout.Override.CardAreaAppearance = Appearance60
        Appearance7.BorderColor = System.Drawing.Color.Silver
        Appearance7.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_konto_pop.DisplayLayout.Override.CellAppearance = Appearance7
        Me.cmb_konto_pop.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_konto_pop.DisplayLayout.Override.CellPadding = 0
        Appearance8.BackColor = System.Drawing.SystemColors.Control
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_pop.DisplayLayout.Override.GroupByRowAppearance = Appearance8
        Appearance11.TextHAlignAsString = "Left"
        Me.cmb_konto_pop.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.cmb_konto_pop.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_konto_pop.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Me.cmb_konto_pop.DisplayLayout.Override.RowAppearance = Appearance22
        Me.cmb_konto_pop.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance86.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_konto_pop.DisplayLayout.Override.TemplateAddRowAppearance = Appearance86
        Me.cmb_konto_pop.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_konto_pop.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_konto_pop.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_konto_pop.Location = New System.Drawing.Point(195, 92)
        Me.cmb_konto_pop.Name = "cmb_konto_pop"
        Me.cmb_konto_pop.Size = New System.Drawing.Size(274, 25)
        Me.cmb_konto_pop.TabIndex = 69
        '
        'text_kontoSub
        '
        Appearance69.BackColor = System.Drawing.Color.Transparent
        Appearance69.TextHAlignAsString = "Right"
        Appearance69.TextVAlignAsString = "Middle"
        Me.text_kontoSub.Appearance = Appearance69
        Me.text_kontoSub.Location = New System.Drawing.Point(14, 48)
        Me.text_kontoSub.Name = "text_kontoSub"
        Me.text_kontoSub.Size = New System.Drawing.Size(175, 24)
        Me.text_kontoSub.TabIndex = 68
        Me.text_kontoSub.Text = "Субаналитика :"
        '
        'cmb_konto_sub
        '
        Appearance70.BackColor = System.Drawing.SystemColors.Window
        Appearance70.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_konto_sub.DisplayLayout.Appearance = Appearance70
        Me.cmb_konto_sub.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_konto_sub.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance71.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance71.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance71.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_sub.DisplayLayout.GroupByBox.Appearance = Appearance71
        Appearance72.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_sub.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance72
        Me.cmb_konto_sub.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance73.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance73.BackColor2 = System.Drawing.SystemColors.Control
        Appearance73.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance73.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_sub.DisplayLayout.GroupByBox.PromptAppearance = Appearance73
        Me.cmb_konto_sub.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_konto_sub.DisplayLayout.MaxRowScrollRegions = 1
        Appearance75.BackColor = System.Drawing.SystemColors.Window
        Appearance75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_konto_sub.DisplayLayout.Override.ActiveCellAppearance = Appearance75
        Appearance76.BackColor = System.Drawing.SystemColors.Highlight
        Appearance76.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_konto_sub.DisplayLayout.Override.ActiveRowAppearance = Appearance76
        Me.cmb_konto_sub.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_konto_sub.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance77.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_sub.DisplayLayout.Override.CardAreaAppearance = Appearance77
        Appearance78.BorderColor = System.Drawing.Color.Silver
        Appearance78.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_konto_sub.DisplayLayout.Override.CellAppearance = Appearance78
        Me.cmb_konto_sub.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_konto_sub.DisplayLayout.Override.CellPadding = 0
        Appearance79.BackColor = System.Drawing.SystemColors.Control
        Appearance79.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance79.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance79.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance79.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_sub.DisplayLayout.Override.GroupByRowAppearance = Appearance79
        Appearance80.TextHAlignAsString = "Left"
        Me.cmb_konto_sub.DisplayLayout.Override.HeaderAppearance = Appearance80
        Me.cmb_konto_sub.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_konto_sub.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance81.BackColor = System.Drawing.SystemColors.Window
        Appearance81.BorderColor = System.Drawing.Color.Silver
        Me.cmb_konto_sub.DisplayLayout.Override.RowAppearance = Appearance81
        Me.cmb_konto_sub.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance82.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_konto_sub.DisplayLayout.Override.TemplateAddRowAppearance = Appearance82
        Me.cmb_konto_sub.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_konto_sub.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_konto_sub.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_konto_sub.Location = New System.Drawing.Point(195, 48)
        Me.cmb_konto_sub.Name = "cmb_konto_sub"
        Me.cmb_konto_sub.Size = New System.Drawing.Size(274, 25)
        Me.cmb_konto_sub.TabIndex = 69
        '
        'UltraLabel10
        '
        Appearance83.BackColor = System.Drawing.Color.Transparent
        Appearance83.TextHAlignAsString = "Right"
        Appearance83.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance83
        Me.UltraLabel10.Location = New System.Drawing.Point(14, 18)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(175, 24)
        Me.UltraLabel10.TabIndex = 68
        Me.UltraLabel10.Text = "Аналитика :"
        '
        'cmb_konto
        '
        Appearance84.BackColor = System.Drawing.SystemColors.Window
        Appearance84.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_konto.DisplayLayout.Appearance = Appearance84
        Me.cmb_konto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_konto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance85.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance85.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance85.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance85.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto.DisplayLayout.GroupByBox.Appearance = Appearance85
        Appearance62.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance62
        Me.cmb_konto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance63.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance63.BackColor2 = System.Drawing.SystemColors.Control
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance63.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto.DisplayLayout.GroupByBox.PromptAppearance = Appearance63
        Me.cmb_konto.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_konto.DisplayLayout.MaxRowScrollRegions = 1
        Appearance64.BackColor = System.Drawing.SystemColors.Window
        Appearance64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_konto.DisplayLayout.Override.ActiveCellAppearance = Appearance64
        Appearance66.BackColor = System.Drawing.SystemColors.Highlight
        Appearance66.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_konto.DisplayLayout.Override.ActiveRowAppearance = Appearance66
        Me.cmb_konto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_konto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_konto.DisplayLayout.Override.CardAreaAppearance = Appearance57
        Appearance58.BorderColor = System.Drawing.Color.Silver
        Appearance58.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_konto.DisplayLayout.Override.CellAppearance = Appearance58
        Me.cmb_konto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_konto.DisplayLayout.Override.CellPadding = 0
        Appearance59.BackColor = System.Drawing.SystemColors.Control
        Appearance59.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance59.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance59.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance59.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto.DisplayLayout.Override.GroupByRowAppearance = Appearance59
        Appearance55.TextHAlignAsString = "Left"
        Me.cmb_konto.DisplayLayout.Override.HeaderAppearance = Appearance55
        Me.cmb_konto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_konto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance56.BackColor = System.Drawing.SystemColors.Window
        Appearance56.BorderColor = System.Drawing.Color.Silver
        Me.cmb_konto.DisplayLayout.Override.RowAppearance = Appearance56
        Me.cmb_konto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance61.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_konto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance61
        Me.cmb_konto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_konto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_konto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_konto.Location = New System.Drawing.Point(195, 17)
        Me.cmb_konto.Name = "cmb_konto"
        Me.cmb_konto.Size = New System.Drawing.Size(274, 25)
        Me.cmb_konto.TabIndex = 69
        '
        'cmb_Dobavuvac
        '
        Appearance88.BackColor = System.Drawing.SystemColors.Window
        Appearance88.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Dobavuvac.DisplayLayout.Appearance = Appearance88
        Me.cmb_Dobavuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Dobavuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance89.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance89.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance89.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance89.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.Appearance = Appearance89
        Appearance90.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance90
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance91.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance91.BackColor2 = System.Drawing.SystemColors.Control
        Appearance91.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance91.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance91
        Me.cmb_Dobavuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Dobavuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance92.BackColor = System.Drawing.SystemColors.Window
        Appearance92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Dobavuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance92
        Appearance93.BackColor = System.Drawing.SystemColors.Highlight
        Appearance93.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Dobavuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance93
        Me.cmb_Dobavuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Dobavuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance94.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Dobavuvac.DisplayLayout.Override.CardAreaAppearance = Appearance94
        Appearance95.BorderColor = System.Drawing.Color.Silver
        Appearance95.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Dobavuvac.DisplayLayout.Override.CellAppearance = Appearance95
        Me.cmb_Dobavuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_Dobavuvac.DisplayLayout.Override.CellPadding = 0
        Appearance96.BackColor = System.Drawing.SystemColors.Control
        Appearance96.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance96.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance96.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance96.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Dobavuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance96
        Appearance97.TextHAlignAsString = "Left"
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderAppearance = Appearance97
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance98.BackColor = System.Drawing.SystemColors.Window
        Appearance98.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Dobavuvac.DisplayLayout.Override.RowAppearance = Appearance98
        Me.cmb_Dobavuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance99.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Dobavuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance99
        Me.cmb_Dobavuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Dobavuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Dobavuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Dobavuvac.Location = New System.Drawing.Point(181, 181)
        Me.cmb_Dobavuvac.Name = "cmb_Dobavuvac"
        Me.cmb_Dobavuvac.Size = New System.Drawing.Size(268, 25)
        Me.cmb_Dobavuvac.TabIndex = 4
        '
        't_dataupot
        '
        EditorButton9.Text = "X"
        Me.t_dataupot.ButtonsRight.Add(EditorButton9)
        Me.t_dataupot.DateTime = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.t_dataupot.Location = New System.Drawing.Point(181, 243)
        Me.t_dataupot.Name = "t_dataupot"
        Me.t_dataupot.Size = New System.Drawing.Size(147, 24)
        Me.t_dataupot.TabIndex = 8
        Me.t_dataupot.Value = Nothing
        '
        't_datanab
        '
        EditorButton8.Text = "X"
        Me.t_datanab.ButtonsRight.Add(EditorButton8)
        Me.t_datanab.DateTime = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.t_datanab.Location = New System.Drawing.Point(181, 212)
        Me.t_datanab.Name = "t_datanab"
        Me.t_datanab.Size = New System.Drawing.Size(147, 24)
        Me.t_datanab.TabIndex = 7
        Me.t_datanab.Value = Nothing
        '
        'cmb_Location
        '
        EditorButton10.Text = "X"
        Me.cmb_Location.ButtonsRight.Add(EditorButton10)
        Appearance100.BackColor = System.Drawing.SystemColors.Window
        Appearance100.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Location.DisplayLayout.Appearance = Appearance100
        Me.cmb_Location.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Location.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance101.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance101.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance101.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance101.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Location.DisplayLayout.GroupByBox.Appearance = Appearance101
        Appearance102.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Location.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance102
        Me.cmb_Location.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance103.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance103.BackColor2 = System.Drawing.SystemColors.Control
        Appearance103.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance103.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Location.DisplayLayout.GroupByBox.PromptAppearance = Appearance103
        Me.cmb_Location.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Location.DisplayLayout.MaxRowScrollRegions = 1
        Appearance104.BackColor = System.Drawing.SystemColors.Window
        Appearance104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Location.DisplayLayout.Override.ActiveCellAppearance = Appearance104
        Appearance105.BackColor = System.Drawing.SystemColors.Highlight
        Appearance105.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Location.DisplayLayout.Override.ActiveRowAppearance = Appearance105
        Me.cmb_Location.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Location.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance106.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Location.DisplayLayout.Override.CardAreaAppearance = Appearance106
        Appearance107.BorderColor = System.Drawing.Color.Silver
        Appearance107.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Location.DisplayLayout.Override.CellAppearance = Appearance107
        Me.cmb_Location.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_Location.DisplayLayout.Override.CellPadding = 0
        Appearance108.BackColor = System.Drawing.SystemColors.Control
        Appearance108.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance108.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance108.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance108.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Location.DisplayLayout.Override.GroupByRowAppearance = Appearance108
        Appearance109.TextHAlignAsString = "Left"
        Me.cmb_Location.DisplayLayout.Override.HeaderAppearance = Appearance109
        Me.cmb_Location.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Location.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance110.BackColor = System.Drawing.SystemColors.Window
        Appearance110.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Location.DisplayLayout.Override.RowAppearance = Appearance110
        Me.cmb_Location.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance111.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Location.DisplayLayout.Override.TemplateAddRowAppearance = Appearance111
        Me.cmb_Location.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Location.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Location.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Location.Location = New System.Drawing.Point(181, 150)
        Me.cmb_Location.Name = "cmb_Location"
        Me.cmb_Location.Size = New System.Drawing.Size(268, 25)
        Me.cmb_Location.TabIndex = 2
        '
        't_amort_vrednost
        '
        Me.t_amort_vrednost.Location = New System.Drawing.Point(181, 410)
        Me.t_amort_vrednost.MaskInput = "-nnn,nnn,nnn.nn"
        Me.t_amort_vrednost.Name = "t_amort_vrednost"
        Me.t_amort_vrednost.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_amort_vrednost.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_amort_vrednost.Size = New System.Drawing.Size(105, 24)
        Me.t_amort_vrednost.TabIndex = 10
        '
        't_nabvred
        '
        Me.t_nabvred.Location = New System.Drawing.Point(181, 303)
        Me.t_nabvred.MaskInput = "-nnn,nnn,nnn.nn"
        Me.t_nabvred.Name = "t_nabvred"
        Me.t_nabvred.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_nabvred.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_nabvred.Size = New System.Drawing.Size(105, 24)
        Me.t_nabvred.TabIndex = 10
        '
        't_amort
        '
        Me.t_amort.Location = New System.Drawing.Point(181, 273)
        Me.t_amort.MaskInput = "nnn.nn"
        Me.t_amort.Name = "t_amort"
        Me.t_amort.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_amort.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_amort.Size = New System.Drawing.Size(105, 24)
        Me.t_amort.TabIndex = 9
        '
        'UltraLabel13
        '
        Appearance112.BackColor = System.Drawing.Color.Transparent
        Appearance112.TextHAlignAsString = "Right"
        Me.UltraLabel13.Appearance = Appearance112
        Me.UltraLabel13.Location = New System.Drawing.Point(100, 29)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(75, 24)
        Me.UltraLabel13.TabIndex = 66
        Me.UltraLabel13.Text = "ИД  :"
        '
        't_id
        '
        Me.t_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_id.Location = New System.Drawing.Point(181, 29)
        Me.t_id.MaxLength = 13
        Me.t_id.Name = "t_id"
        Me.t_id.ReadOnly = True
        Me.t_id.Size = New System.Drawing.Size(105, 24)
        Me.t_id.TabIndex = 0
        Me.t_id.TabStop = False
        '
        't_int_Br
        '
        Me.t_int_Br.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_int_Br.Location = New System.Drawing.Point(181, 59)
        Me.t_int_Br.MaxLength = 6
        Me.t_int_Br.Name = "t_int_Br"
        Me.t_int_Br.Size = New System.Drawing.Size(156, 24)
        Me.t_int_Br.TabIndex = 0
        '
        'UltraLabel16
        '
        Appearance113.BackColor = System.Drawing.Color.Transparent
        Appearance113.TextHAlignAsString = "Right"
        Appearance113.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance113
        Me.UltraLabel16.Location = New System.Drawing.Point(9, 410)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel16.TabIndex = 59
        Me.UltraLabel16.Text = "Вкупна Амортизација :"
        '
        't_brdok
        '
        Me.t_brdok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_brdok.Location = New System.Drawing.Point(181, 89)
        Me.t_brdok.MaxLength = 50
        Me.t_brdok.Name = "t_brdok"
        Me.t_brdok.Size = New System.Drawing.Size(157, 24)
        Me.t_brdok.TabIndex = 6
        '
        'UltraLabel18
        '
        Appearance114.BackColor = System.Drawing.Color.Transparent
        Appearance114.TextHAlignAsString = "Right"
        Appearance114.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance114
        Me.UltraLabel18.Location = New System.Drawing.Point(9, 303)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel18.TabIndex = 59
        Me.UltraLabel18.Text = "Набавна вред. без ДДВ:"
        '
        'UltraLabel7
        '
        Appearance115.BackColor = System.Drawing.Color.Transparent
        Appearance115.TextHAlignAsString = "Left"
        Appearance115.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance115
        Me.UltraLabel7.Location = New System.Drawing.Point(292, 274)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(45, 24)
        Me.UltraLabel7.TabIndex = 59
        Me.UltraLabel7.Text = "%"
        '
        'UltraLabel6
        '
        Appearance116.BackColor = System.Drawing.Color.Transparent
        Appearance116.TextHAlignAsString = "Right"
        Appearance116.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance116
        Me.UltraLabel6.Location = New System.Drawing.Point(28, 274)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(147, 24)
        Me.UltraLabel6.TabIndex = 59
        Me.UltraLabel6.Text = "Стапка на Аморт.:"
        '
        'UltraLabel5
        '
        Appearance117.BackColor = System.Drawing.Color.Transparent
        Appearance117.TextHAlignAsString = "Right"
        Appearance117.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance117
        Me.UltraLabel5.Location = New System.Drawing.Point(9, 244)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel5.TabIndex = 59
        Me.UltraLabel5.Text = "Датум на Употреба :"
        '
        'UltraLabel4
        '
        Appearance118.BackColor = System.Drawing.Color.Transparent
        Appearance118.TextHAlignAsString = "Right"
        Appearance118.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance118
        Me.UltraLabel4.Location = New System.Drawing.Point(9, 213)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel4.TabIndex = 59
        Me.UltraLabel4.Text = "Датум на набавка :"
        '
        'UltraLabel3
        '
        Appearance119.BackColor = System.Drawing.Color.Transparent
        Appearance119.TextHAlignAsString = "Right"
        Appearance119.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance119
        Me.UltraLabel3.Location = New System.Drawing.Point(9, 89)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel3.TabIndex = 59
        Me.UltraLabel3.Text = "Бр. на Док / Арх. Бр.:"
        '
        'T_Int_Idt
        '
        Appearance120.BackColor = System.Drawing.Color.Transparent
        Appearance120.TextHAlignAsString = "Right"
        Appearance120.TextVAlignAsString = "Middle"
        Me.T_Int_Idt.Appearance = Appearance120
        Me.T_Int_Idt.Location = New System.Drawing.Point(5, 59)
        Me.T_Int_Idt.Name = "T_Int_Idt"
        Me.T_Int_Idt.Size = New System.Drawing.Size(170, 24)
        Me.T_Int_Idt.TabIndex = 68
        Me.T_Int_Idt.Text = "Инт. Бр. / Barcode :"
        '
        'UltraLabel9
        '
        Appearance121.BackColor = System.Drawing.Color.Transparent
        Appearance121.TextHAlignAsString = "Right"
        Appearance121.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance121
        Me.UltraLabel9.Location = New System.Drawing.Point(57, 178)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(118, 24)
        Me.UltraLabel9.TabIndex = 59
        Me.UltraLabel9.Text = "Добавувач :"
        '
        'UltraLabel2
        '
        Appearance122.BackColor = System.Drawing.Color.Transparent
        Appearance122.TextHAlignAsString = "Right"
        Appearance122.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance122
        Me.UltraLabel2.Location = New System.Drawing.Point(57, 150)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(118, 24)
        Me.UltraLabel2.TabIndex = 59
        Me.UltraLabel2.Text = "Локација :"
        '
        'UltraLabel1
        '
        Appearance123.BackColor = System.Drawing.Color.Transparent
        Appearance123.TextHAlignAsString = "Right"
        Appearance123.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance123
        Me.UltraLabel1.Location = New System.Drawing.Point(5, 120)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(170, 24)
        Me.UltraLabel1.TabIndex = 68
        Me.UltraLabel1.Text = "Име :"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.UltraButton2)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraButton1)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraPictureBox1)
        Me.UltraTabPageControl2.Controls.Add(Me.t_opis)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(974, 460)
        '
        'UltraButton2
        '
        Me.UltraButton2.Location = New System.Drawing.Point(224, 394)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(91, 43)
        Me.UltraButton2.TabIndex = 72
        Me.UltraButton2.Text = "Вчитај"
        '
        'UltraButton1
        '
        Me.UltraButton1.Location = New System.Drawing.Point(16, 394)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(91, 43)
        Me.UltraButton1.TabIndex = 72
        Me.UltraButton1.Text = "Бриши"
        '
        'UltraPictureBox1
        '
        Me.UltraPictureBox1.BorderShadowColor = System.Drawing.Color.Empty
        Me.UltraPictureBox1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraPictureBox1.Location = New System.Drawing.Point(16, 141)
        Me.UltraPictureBox1.Name = "UltraPictureBox1"
        Me.UltraPictureBox1.Size = New System.Drawing.Size(356, 247)
        Me.UltraPictureBox1.TabIndex = 71
        '
        't_opis
        '
        Me.t_opis.Location = New System.Drawing.Point(16, 33)
        Me.t_opis.Name = "t_opis"
        Me.t_opis.Size = New System.Drawing.Size(645, 102)
        Me.t_opis.TabIndex = 70
        Me.t_opis.Value = ""
        '
        'UltraLabel8
        '
        Appearance124.BackColor = System.Drawing.Color.Transparent
        Appearance124.TextHAlignAsString = "Left"
        Appearance124.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance124
        Me.UltraLabel8.Location = New System.Drawing.Point(16, 3)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(73, 24)
        Me.UltraLabel8.TabIndex = 69
        Me.UltraLabel8.Text = "Опис :"
        '
        'btn_Otkazi
        '
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btn_Otkazi.Location = New System.Drawing.Point(530, 505)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.Size = New System.Drawing.Size(105, 45)
        Me.btn_Otkazi.TabIndex = 2
        Me.btn_Otkazi.Text = "Откажи"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'BTN_PRODOLZI
        '
        Appearance87.Image = My.Resources.Resources.F9_lanvitec_24
        Me.BTN_PRODOLZI.Appearance = Appearance87
        Me.BTN_PRODOLZI.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.BTN_PRODOLZI.ImageSize = New System.Drawing.Size(24, 24)
        Me.BTN_PRODOLZI.Location = New System.Drawing.Point(273, 505)
        Me.BTN_PRODOLZI.Name = "BTN_PRODOLZI"
        Me.BTN_PRODOLZI.Size = New System.Drawing.Size(189, 45)
        Me.BTN_PRODOLZI.TabIndex = 1
        Me.BTN_PRODOLZI.Text = "Сними  Продолжи"
        Me.BTN_PRODOLZI.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Tabi
        '
        Me.Tabi.Controls.Add(Me.UltraTabPageControl1)
        Me.Tabi.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.Tabi.Controls.Add(Me.UltraTabPageControl2)
        Me.Tabi.Location = New System.Drawing.Point(12, 12)
        Me.Tabi.Name = "Tabi"
        Me.Tabi.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.Tabi.Size = New System.Drawing.Size(978, 487)
        Me.Tabi.TabIndex = 0
        UltraTab1.Key = "t0"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Основни Податоци"
        UltraTab2.Key = "t1"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Дополнителни"
        Me.Tabi.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(974, 460)
        '
        'UltraLabel11
        '
        Appearance125.BackColor = System.Drawing.Color.Transparent
        Appearance125.TextHAlignAsString = "Right"
        Appearance125.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance125
        Me.UltraLabel11.Location = New System.Drawing.Point(9, 344)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel11.TabIndex = 59
        Me.UltraLabel11.Text = "Последна Година која е пресметана Аморт."
        '
        't_Godina
        '
        ValueListItem1.DataValue = "2021"
        ValueListItem3.DataValue = "2022"
        ValueListItem4.DataValue = "2023"
        ValueListItem5.DataValue = "2024"
        ValueListItem6.DataValue = "2025"
        ValueListItem7.DataValue = "2026"
        ValueListItem8.DataValue = "2027"
        ValueListItem9.DataValue = "2028"
        ValueListItem10.DataValue = "2029"
        ValueListItem2.DataValue = "2030"
        Me.t_Godina.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10, ValueListItem2})
        Me.t_Godina.Location = New System.Drawing.Point(181, 344)
        Me.t_Godina.Name = "t_Godina"
        Me.t_Godina.Size = New System.Drawing.Size(105, 24)
        Me.t_Godina.TabIndex = 73
        '
        'Fin_Kat_OsnSred_Par
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(993, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.Tabi)
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Controls.Add(Me.BTN_PRODOLZI)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Fin_Kat_OsnSred_Par"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Основно Средство"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.chk_active, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.cmb_amort_grupa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_konto_pop_sub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_konto_pop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_konto_sub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Dobavuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_dataupot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_datanab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Location, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_amort_vrednost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_nabvred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_amort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_int_Br, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.Tabi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tabi.ResumeLayout(False)
        CType(Me.t_Godina, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
