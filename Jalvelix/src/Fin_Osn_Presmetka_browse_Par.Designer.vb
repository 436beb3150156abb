Partial Class Fin_Osn_Presmetka_browse_Par
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.t_reval_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_amort_grupa = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_konto_Revalor_sub = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_konto_pop_sub = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_konto_Revalor = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_konto_pop = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.text_kontoSub = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_konto_sub = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_konto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.t_Vkalk_Amortizacija = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_Mesecna_Amort = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_Meseci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_Tekovna = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_revalor_vlera = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_amort_vrednost = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_nabvred = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_amortPOOSTO = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_presmID = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_amortID = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.BTN_PRODOLZI = New Infragistics.Win.Misc.UltraButton()
        Me.Tabi = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.t_reval_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.cmb_amort_grupa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_konto_Revalor_sub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_konto_pop_sub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_konto_Revalor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_konto_pop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_konto_sub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Vkalk_Amortizacija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Mesecna_Amort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Meseci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Tekovna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_revalor_vlera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_amort_vrednost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_nabvred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_amortPOOSTO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_presmID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_amortID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tabi.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.t_reval_brdok)
        Me.UltraTabPageControl1.Controls.Add(Me.t_emri)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraGroupBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.t_Vkalk_Amortizacija)
        Me.UltraTabPageControl1.Controls.Add(Me.t_Mesecna_Amort)
        Me.UltraTabPageControl1.Controls.Add(Me.t_Meseci)
        Me.UltraTabPageControl1.Controls.Add(Me.t_Tekovna)
        Me.UltraTabPageControl1.Controls.Add(Me.t_revalor_vlera)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl1.Controls.Add(Me.t_amort_vrednost)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl1.Controls.Add(Me.t_nabvred)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl1.Controls.Add(Me.t_amortPOOSTO)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl1.Controls.Add(Me.t_presmID)
        Me.UltraTabPageControl1.Controls.Add(Me.t_amortID)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(974, 460)
        '
        't_reval_brdok
        '
        Me.t_reval_brdok.Location = New System.Drawing.Point(309, 183)
        Me.t_reval_brdok.Name = "t_reval_brdok"
        Me.t_reval_brdok.Size = New System.Drawing.Size(159, 24)
        Me.t_reval_brdok.TabIndex = 72
        '
        't_emri
        '
        Me.t_emri.Location = New System.Drawing.Point(198, 84)
        Me.t_emri.Name = "t_emri"
        Me.t_emri.ReadOnly = True
        Me.t_emri.Size = New System.Drawing.Size(412, 24)
        Me.t_emri.TabIndex = 71
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel17)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_amort_grupa)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel15)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel14)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_konto_Revalor_sub)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel11)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_konto_pop_sub)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_konto_Revalor)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel12)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_konto_pop)
        Me.UltraGroupBox1.Controls.Add(Me.text_kontoSub)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_konto_sub)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_konto)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(474, 123)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(485, 289)
        Me.UltraGroupBox1.TabIndex = 70
        Me.UltraGroupBox1.Text = "Финансиско"
        '
        'UltraLabel17
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance1
        Me.UltraLabel17.Location = New System.Drawing.Point(14, 249)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(175, 24)
        Me.UltraLabel17.TabIndex = 70
        Me.UltraLabel17.Text = "Аморт. Група :"
        '
        'cmb_amort_grupa
        '
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_amort_grupa.DisplayLayout.Appearance = Appearance2
        Me.cmb_amort_grupa.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_amort_grupa.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_amort_grupa.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_amort_grupa.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.cmb_amort_grupa.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_amort_grupa.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.cmb_amort_grupa.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_amort_grupa.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_amort_grupa.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_amort_grupa.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.cmb_amort_grupa.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_amort_grupa.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_amort_grupa.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_amort_grupa.DisplayLayout.Override.CellAppearance = Appearance9
        Me.cmb_amort_grupa.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_amort_grupa.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_amort_grupa.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        Appearance11.TextHAlignAsString = "Left"
        Me.cmb_amort_grupa.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.cmb_amort_grupa.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_amort_grupa.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.cmb_amort_grupa.DisplayLayout.Override.RowAppearance = Appearance12
        Me.cmb_amort_grupa.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_amort_grupa.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.cmb_amort_grupa.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_amort_grupa.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_amort_grupa.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_amort_grupa.Location = New System.Drawing.Point(195, 249)
        Me.cmb_amort_grupa.Name = "cmb_amort_grupa"
        Me.cmb_amort_grupa.Size = New System.Drawing.Size(274, 25)
        Me.cmb_amort_grupa.TabIndex = 71
        '
        'UltraLabel15
        '
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance14
        Me.UltraLabel15.Location = New System.Drawing.Point(14, 205)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(175, 24)
        Me.UltraLabel15.TabIndex = 68
        Me.UltraLabel15.Text = "Севалоризациа Суб :"
        '
        'UltraLabel14
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance15
        Me.UltraLabel14.Location = New System.Drawing.Point(14, 123)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(175, 24)
        Me.UltraLabel14.TabIndex = 68
        Me.UltraLabel14.Text = "Субаналитика :"
        '
        'cmb_konto_Revalor_sub
        '
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_konto_Revalor_sub.DisplayLayout.Appearance = Appearance16
        Me.cmb_konto_Revalor_sub.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_konto_Revalor_sub.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_Revalor_sub.DisplayLayout.GroupByBox.Appearance = Appearance17
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_Revalor_sub.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance18
        Me.cmb_konto_Revalor_sub.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance19.BackColor2 = System.Drawing.SystemColors.Control
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_Revalor_sub.DisplayLayout.GroupByBox.PromptAppearance = Appearance19
        Me.cmb_konto_Revalor_sub.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_konto_Revalor_sub.DisplayLayout.MaxRowScrollRegions = 1
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.ActiveCellAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.SystemColors.Highlight
        Appearance21.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.ActiveRowAppearance = Appearance21
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.CardAreaAppearance = Appearance22
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Appearance23.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.CellAppearance = Appearance23
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.CellPadding = 0
        Appearance24.BackColor = System.Drawing.SystemColors.Control
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.GroupByRowAppearance = Appearance24
        Appearance25.TextHAlignAsString = "Left"
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.HeaderAppearance = Appearance25
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.BorderColor = System.Drawing.Color.Silver
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.RowAppearance = Appearance26
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_konto_Revalor_sub.DisplayLayout.Override.TemplateAddRowAppearance = Appearance27
        Me.cmb_konto_Revalor_sub.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_konto_Revalor_sub.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_konto_Revalor_sub.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_konto_Revalor_sub.Location = New System.Drawing.Point(195, 205)
        Me.cmb_konto_Revalor_sub.Name = "cmb_konto_Revalor_sub"
        Me.cmb_konto_Revalor_sub.Size = New System.Drawing.Size(274, 25)
        Me.cmb_konto_Revalor_sub.TabIndex = 69
        '
        'UltraLabel11
        '
        Appearance28.BackColor = System.Drawing.Color.Transparent
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance28
        Me.UltraLabel11.Location = New System.Drawing.Point(3, 175)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(186, 24)
        Me.UltraLabel11.TabIndex = 68
        Me.UltraLabel11.Text = "Ревалоризација Конто :"
        '
        'cmb_konto_pop_sub
        '
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_konto_pop_sub.DisplayLayout.Appearance = Appearance29
        Me.cmb_konto_pop_sub.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_konto_pop_sub.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance30.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance30.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_pop_sub.DisplayLayout.GroupByBox.Appearance = Appearance30
        Appearance31.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_pop_sub.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance31
        Me.cmb_konto_pop_sub.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance32.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance32.BackColor2 = System.Drawing.SystemColors.Control
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance32.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_pop_sub.DisplayLayout.GroupByBox.PromptAppearance = Appearance32
        Me.cmb_konto_pop_sub.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_konto_pop_sub.DisplayLayout.MaxRowScrollRegions = 1
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_konto_pop_sub.DisplayLayout.Override.ActiveCellAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.SystemColors.Highlight
        Appearance34.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_konto_pop_sub.DisplayLayout.Override.ActiveRowAppearance = Appearance34
        Me.cmb_konto_pop_sub.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_konto_pop_sub.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_pop_sub.DisplayLayout.Override.CardAreaAppearance = Appearance35
        Appearance36.BorderColor = System.Drawing.Color.Silver
        Appearance36.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_konto_pop_sub.DisplayLayout.Override.CellAppearance = Appearance36
        Me.cmb_konto_pop_sub.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_konto_pop_sub.DisplayLayout.Override.CellPadding = 0
        Appearance37.BackColor = System.Drawing.SystemColors.Control
        Appearance37.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance37.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance37.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_pop_sub.DisplayLayout.Override.GroupByRowAppearance = Appearance37
        Appearance38.TextHAlignAsString = "Left"
        Me.cmb_konto_pop_sub.DisplayLayout.Override.HeaderAppearance = Appearance38
        Me.cmb_konto_pop_sub.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_konto_pop_sub.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.Color.Silver
        Me.cmb_konto_pop_sub.DisplayLayout.Override.RowAppearance = Appearance39
        Me.cmb_konto_pop_sub.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_konto_pop_sub.DisplayLayout.Override.TemplateAddRowAppearance = Appearance40
        Me.cmb_konto_pop_sub.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_konto_pop_sub.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_konto_pop_sub.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_konto_pop_sub.Location = New System.Drawing.Point(195, 123)
        Me.cmb_konto_pop_sub.Name = "cmb_konto_pop_sub"
        Me.cmb_konto_pop_sub.Size = New System.Drawing.Size(274, 25)
        Me.cmb_konto_pop_sub.TabIndex = 69
        '
        'cmb_konto_Revalor
        '
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Appearance41.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_konto_Revalor.DisplayLayout.Appearance = Appearance41
        Me.cmb_konto_Revalor.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_konto_Revalor.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance42.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance42.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance42.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_Revalor.DisplayLayout.GroupByBox.Appearance = Appearance42
        Appearance43.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_Revalor.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance43
        Me.cmb_konto_Revalor.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance44.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance44.BackColor2 = System.Drawing.SystemColors.Control
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance44.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_Revalor.DisplayLayout.GroupByBox.PromptAppearance = Appearance44
        Me.cmb_konto_Revalor.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_konto_Revalor.DisplayLayout.MaxRowScrollRegions = 1
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Appearance45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_konto_Revalor.DisplayLayout.Override.ActiveCellAppearance = Appearance45
        Appearance46.BackColor = System.Drawing.SystemColors.Highlight
        Appearance46.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_konto_Revalor.DisplayLayout.Override.ActiveRowAppearance = Appearance46
        Me.cmb_konto_Revalor.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_konto_Revalor.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_Revalor.DisplayLayout.Override.CardAreaAppearance = Appearance47
        Appearance48.BorderColor = System.Drawing.Color.Silver
        Appearance48.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_konto_Revalor.DisplayLayout.Override.CellAppearance = Appearance48
        Me.cmb_konto_Revalor.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_konto_Revalor.DisplayLayout.Override.CellPadding = 0
        Appearance49.BackColor = System.Drawing.SystemColors.Control
        Appearance49.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance49.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance49.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_Revalor.DisplayLayout.Override.GroupByRowAppearance = Appearance49
        Appearance50.TextHAlignAsString = "Left"
        Me.cmb_konto_Revalor.DisplayLayout.Override.HeaderAppearance = Appearance50
        Me.cmb_konto_Revalor.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_konto_Revalor.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.BorderColor = System.Drawing.Color.Silver
        Me.cmb_konto_Revalor.DisplayLayout.Override.RowAppearance = Appearance51
        Me.cmb_konto_Revalor.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance52.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_konto_Revalor.DisplayLayout.Override.TemplateAddRowAppearance = Appearance52
        Me.cmb_konto_Revalor.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_konto_Revalor.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_konto_Revalor.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_konto_Revalor.Location = New System.Drawing.Point(195, 174)
        Me.cmb_konto_Revalor.Name = "cmb_konto_Revalor"
        Me.cmb_konto_Revalor.Size = New System.Drawing.Size(274, 25)
        Me.cmb_konto_Revalor.TabIndex = 69
        '
        'UltraLabel12
        '
        Appearance53.BackColor = System.Drawing.Color.Transparent
        Appearance53.TextHAlignAsString = "Right"
        Appearance53.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance53
        Me.UltraLabel12.Location = New System.Drawing.Point(3, 93)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(186, 24)
        Me.UltraLabel12.TabIndex = 68
        Me.UltraLabel12.Text = "Конто Аналитика корекција :"
        '
        'cmb_konto_pop
        '
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_konto_pop.DisplayLayout.Appearance = Appearance54
        Me.cmb_konto_pop.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_konto_pop.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance55.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_pop.DisplayLayout.GroupByBox.Appearance = Appearance55
        Appearance56.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_pop.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance56
        Me.cmb_konto_pop.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance57.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance57.BackColor2 = System.Drawing.SystemColors.Control
        Appearance57.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance57.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_pop.DisplayLayout.GroupByBox.PromptAppearance = Appearance57
        Me.cmb_konto_pop.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_konto_pop.DisplayLayout.MaxRowScrollRegions = 1
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        Appearance58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_konto_pop.DisplayLayout.Override.ActiveCellAppearance = Appearance58
        Appearance59.BackColor = System.Drawing.SystemColors.Highlight
        Appearance59.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_konto_pop.DisplayLayout.Override.ActiveRowAppearance = Appearance59
        Me.cmb_konto_pop.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_konto_pop.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance60.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_pop.DisplayLayout.Override.CardAreaAppearance = Appearance60
        Appearance61.BorderColor = System.Drawing.Color.Silver
        Appearance61.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_konto_pop.DisplayLayout.Override.CellAppearance = Appearance61
        Me.cmb_konto_pop.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_konto_pop.DisplayLayout.Override.CellPadding = 0
        Appearance62.BackColor = System.Drawing.SystemColors.Control
        Appearance62.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance62.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance62.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance62.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_pop.DisplayLayout.Override.GroupByRowAppearance = Appearance62
        Appearance63.TextHAlignAsString = "Left"
        Me.cmb_konto_pop.DisplayLayout.Override.HeaderAppearance = Appearance63
        Me.cmb_konto_pop.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_konto_pop.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance64.BackColor = System.Drawing.SystemColors.Window
        Appearance64.BorderColor = System.Drawing.Color.Silver
        Me.cmb_konto_pop.DisplayLayout.Override.RowAppearance = Appearance64
        Me.cmb_konto_pop.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance65.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_konto_pop.DisplayLayout.Override.TemplateAddRowAppearance = Appearance65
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
        Appearance66.BackColor = System.Drawing.Color.Transparent
        Appearance66.TextHAlignAsString = "Right"
        Appearance66.TextVAlignAsString = "Middle"
        Me.text_kontoSub.Appearance = Appearance66
        Me.text_kontoSub.Location = New System.Drawing.Point(14, 48)
        Me.text_kontoSub.Name = "text_kontoSub"
        Me.text_kontoSub.Size = New System.Drawing.Size(175, 24)
        Me.text_kontoSub.TabIndex = 68
        Me.text_kontoSub.Text = "Субаналитика :"
        '
        'cmb_konto_sub
        '
        Appearance67.BackColor = System.Drawing.SystemColors.Window
        Appearance67.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_konto_sub.DisplayLayout.Appearance = Appearance67
        Me.cmb_konto_sub.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_konto_sub.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance68.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance68.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance68.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_sub.DisplayLayout.GroupByBox.Appearance = Appearance68
        Appearance69.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_sub.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance69
        Me.cmb_konto_sub.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance70.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance70.BackColor2 = System.Drawing.SystemColors.Control
        Appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance70.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto_sub.DisplayLayout.GroupByBox.PromptAppearance = Appearance70
        Me.cmb_konto_sub.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_konto_sub.DisplayLayout.MaxRowScrollRegions = 1
        Appearance71.BackColor = System.Drawing.SystemColors.Window
        Appearance71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_konto_sub.DisplayLayout.Override.ActiveCellAppearance = Appearance71
        Appearance72.BackColor = System.Drawing.SystemColors.Highlight
        Appearance72.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_konto_sub.DisplayLayout.Override.ActiveRowAppearance = Appearance72
        Me.cmb_konto_sub.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_konto_sub.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance73.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_sub.DisplayLayout.Override.CardAreaAppearance = Appearance73
        Appearance74.BorderColor = System.Drawing.Color.Silver
        Appearance74.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_konto_sub.DisplayLayout.Override.CellAppearance = Appearance74
        Me.cmb_konto_sub.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_konto_sub.DisplayLayout.Override.CellPadding = 0
        Appearance75.BackColor = System.Drawing.SystemColors.Control
        Appearance75.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance75.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance75.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance75.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto_sub.DisplayLayout.Override.GroupByRowAppearance = Appearance75
        Appearance76.TextHAlignAsString = "Left"
        Me.cmb_konto_sub.DisplayLayout.Override.HeaderAppearance = Appearance76
        Me.cmb_konto_sub.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_konto_sub.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance77.BackColor = System.Drawing.SystemColors.Window
        Appearance77.BorderColor = System.Drawing.Color.Silver
        Me.cmb_konto_sub.DisplayLayout.Override.RowAppearance = Appearance77
        Me.cmb_konto_sub.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance78.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_konto_sub.DisplayLayout.Override.TemplateAddRowAppearance = Appearance78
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
        Appearance79.BackColor = System.Drawing.Color.Transparent
        Appearance79.TextHAlignAsString = "Right"
        Appearance79.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance79
        Me.UltraLabel10.Location = New System.Drawing.Point(14, 18)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(175, 24)
        Me.UltraLabel10.TabIndex = 68
        Me.UltraLabel10.Text = "Аналитика :"
        '
        'cmb_konto
        '
        Appearance80.BackColor = System.Drawing.SystemColors.Window
        Appearance80.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_konto.DisplayLayout.Appearance = Appearance80
        Me.cmb_konto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_konto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance81.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance81.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance81.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance81.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto.DisplayLayout.GroupByBox.Appearance = Appearance81
        Appearance82.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance82
        Me.cmb_konto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance83.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance83.BackColor2 = System.Drawing.SystemColors.Control
        Appearance83.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance83.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_konto.DisplayLayout.GroupByBox.PromptAppearance = Appearance83
        Me.cmb_konto.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_konto.DisplayLayout.MaxRowScrollRegions = 1
        Appearance84.BackColor = System.Drawing.SystemColors.Window
        Appearance84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_konto.DisplayLayout.Override.ActiveCellAppearance = Appearance84
        Appearance85.BackColor = System.Drawing.SystemColors.Highlight
        Appearance85.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_konto.DisplayLayout.Override.ActiveRowAppearance = Appearance85
        Me.cmb_konto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_konto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance86.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_konto.DisplayLayout.Override.CardAreaAppearance = Appearance86
        Appearance87.BorderColor = System.Drawing.Color.Silver
        Appearance87.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_konto.DisplayLayout.Override.CellAppearance = Appearance87
        Me.cmb_konto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_konto.DisplayLayout.Override.CellPadding = 0
        Appearance88.BackColor = System.Drawing.SystemColors.Control
        Appearance88.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance88.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance88.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance88.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_konto.DisplayLayout.Override.GroupByRowAppearance = Appearance88
        Appearance89.TextHAlignAsString = "Left"
        Me.cmb_konto.DisplayLayout.Override.HeaderAppearance = Appearance89
        Me.cmb_konto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_konto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance90.BackColor = System.Drawing.SystemColors.Window
        Appearance90.BorderColor = System.Drawing.Color.Silver
        Me.cmb_konto.DisplayLayout.Override.RowAppearance = Appearance90
        Me.cmb_konto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance91.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_konto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance91
        Me.cmb_konto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_konto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_konto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_konto.Location = New System.Drawing.Point(195, 17)
        Me.cmb_konto.Name = "cmb_konto"
        Me.cmb_konto.Size = New System.Drawing.Size(274, 25)
        Me.cmb_konto.TabIndex = 69
        '
        't_Vkalk_Amortizacija
        '
        Me.t_Vkalk_Amortizacija.Location = New System.Drawing.Point(198, 368)
        Me.t_Vkalk_Amortizacija.MaskInput = "-nnn,nnn,nnn"
        Me.t_Vkalk_Amortizacija.Name = "t_Vkalk_Amortizacija"
        Me.t_Vkalk_Amortizacija.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Vkalk_Amortizacija.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Vkalk_Amortizacija.ReadOnly = True
        Me.t_Vkalk_Amortizacija.Size = New System.Drawing.Size(105, 24)
        Me.t_Vkalk_Amortizacija.TabIndex = 10
        '
        't_Mesecna_Amort
        '
        Me.t_Mesecna_Amort.Location = New System.Drawing.Point(198, 303)
        Me.t_Mesecna_Amort.MaskInput = "-nnn,nnn,nnn"
        Me.t_Mesecna_Amort.Name = "t_Mesecna_Amort"
        Me.t_Mesecna_Amort.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Mesecna_Amort.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Mesecna_Amort.ReadOnly = True
        Me.t_Mesecna_Amort.Size = New System.Drawing.Size(105, 24)
        Me.t_Mesecna_Amort.TabIndex = 10
        '
        't_Meseci
        '
        Me.t_Meseci.Location = New System.Drawing.Point(198, 273)
        Me.t_Meseci.MaskInput = "-nnn,nnn,nnn"
        Me.t_Meseci.Name = "t_Meseci"
        Me.t_Meseci.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Meseci.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Meseci.Size = New System.Drawing.Size(105, 24)
        Me.t_Meseci.TabIndex = 10
        '
        't_Tekovna
        '
        Me.t_Tekovna.Location = New System.Drawing.Point(198, 213)
        Me.t_Tekovna.MaskInput = "-nnn,nnn,nnn"
        Me.t_Tekovna.Name = "t_Tekovna"
        Me.t_Tekovna.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Tekovna.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Tekovna.ReadOnly = True
        Me.t_Tekovna.Size = New System.Drawing.Size(105, 24)
        Me.t_Tekovna.TabIndex = 10
        '
        't_revalor_vlera
        '
        Me.t_revalor_vlera.Location = New System.Drawing.Point(198, 183)
        Me.t_revalor_vlera.MaskInput = "-nnn,nnn,nnn"
        Me.t_revalor_vlera.Name = "t_revalor_vlera"
        Me.t_revalor_vlera.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_revalor_vlera.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_revalor_vlera.Size = New System.Drawing.Size(105, 24)
        Me.t_revalor_vlera.TabIndex = 10
        '
        'UltraLabel9
        '
        Appearance92.BackColor = System.Drawing.Color.Transparent
        Appearance92.TextHAlignAsString = "Right"
        Appearance92.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance92
        Me.UltraLabel9.Location = New System.Drawing.Point(26, 368)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel9.TabIndex = 59
        Me.UltraLabel9.Text = "Вкалкулирана Амортизација :"
        '
        't_amort_vrednost
        '
        Me.t_amort_vrednost.Location = New System.Drawing.Point(198, 153)
        Me.t_amort_vrednost.MaskInput = "-nnn,nnn,nnn"
        Me.t_amort_vrednost.Name = "t_amort_vrednost"
        Me.t_amort_vrednost.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_amort_vrednost.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_amort_vrednost.Size = New System.Drawing.Size(105, 24)
        Me.t_amort_vrednost.TabIndex = 10
        '
        'UltraLabel5
        '
        Appearance93.BackColor = System.Drawing.Color.Transparent
        Appearance93.TextHAlignAsString = "Right"
        Appearance93.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance93
        Me.UltraLabel5.Location = New System.Drawing.Point(26, 303)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel5.TabIndex = 59
        Me.UltraLabel5.Text = "Месечна Амортизација :"
        '
        't_nabvred
        '
        Me.t_nabvred.Location = New System.Drawing.Point(198, 123)
        Me.t_nabvred.MaskInput = "-nnn,nnn,nnn"
        Me.t_nabvred.Name = "t_nabvred"
        Me.t_nabvred.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_nabvred.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_nabvred.ReadOnly = True
        Me.t_nabvred.Size = New System.Drawing.Size(105, 24)
        Me.t_nabvred.TabIndex = 10
        '
        'UltraLabel4
        '
        Appearance94.BackColor = System.Drawing.Color.Transparent
        Appearance94.TextHAlignAsString = "Right"
        Appearance94.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance94
        Me.UltraLabel4.Location = New System.Drawing.Point(26, 273)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel4.TabIndex = 59
        Me.UltraLabel4.Text = "Месеци :"
        '
        't_amortPOOSTO
        '
        Me.t_amortPOOSTO.Location = New System.Drawing.Point(198, 243)
        Me.t_amortPOOSTO.MaskInput = "nnn.nn"
        Me.t_amortPOOSTO.Name = "t_amortPOOSTO"
        Me.t_amortPOOSTO.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_amortPOOSTO.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_amortPOOSTO.Size = New System.Drawing.Size(105, 24)
        Me.t_amortPOOSTO.TabIndex = 9
        '
        'UltraLabel3
        '
        Appearance95.BackColor = System.Drawing.Color.Transparent
        Appearance95.TextHAlignAsString = "Right"
        Appearance95.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance95
        Me.UltraLabel3.Location = New System.Drawing.Point(26, 213)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel3.TabIndex = 59
        Me.UltraLabel3.Text = "Тековна Вредност :"
        '
        'UltraLabel8
        '
        Appearance96.BackColor = System.Drawing.Color.Transparent
        Appearance96.TextHAlignAsString = "Right"
        Me.UltraLabel8.Appearance = Appearance96
        Me.UltraLabel8.Location = New System.Drawing.Point(74, 24)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(118, 24)
        Me.UltraLabel8.TabIndex = 66
        Me.UltraLabel8.Text = "Пресметка  ИД  :"
        '
        'UltraLabel13
        '
        Appearance97.BackColor = System.Drawing.Color.Transparent
        Appearance97.TextHAlignAsString = "Right"
        Me.UltraLabel13.Appearance = Appearance97
        Me.UltraLabel13.Location = New System.Drawing.Point(117, 54)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(75, 24)
        Me.UltraLabel13.TabIndex = 66
        Me.UltraLabel13.Text = "Amort ИД  :"
        '
        'UltraLabel2
        '
        Appearance98.BackColor = System.Drawing.Color.Transparent
        Appearance98.TextHAlignAsString = "Right"
        Appearance98.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance98
        Me.UltraLabel2.Location = New System.Drawing.Point(26, 183)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel2.TabIndex = 59
        Me.UltraLabel2.Text = "Ревалоризација :"
        '
        't_presmID
        '
        Me.t_presmID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_presmID.Location = New System.Drawing.Point(198, 24)
        Me.t_presmID.MaxLength = 13
        Me.t_presmID.Name = "t_presmID"
        Me.t_presmID.ReadOnly = True
        Me.t_presmID.Size = New System.Drawing.Size(105, 24)
        Me.t_presmID.TabIndex = 0
        Me.t_presmID.TabStop = False
        '
        't_amortID
        '
        Me.t_amortID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_amortID.Location = New System.Drawing.Point(198, 54)
        Me.t_amortID.MaxLength = 13
        Me.t_amortID.Name = "t_amortID"
        Me.t_amortID.ReadOnly = True
        Me.t_amortID.Size = New System.Drawing.Size(105, 24)
        Me.t_amortID.TabIndex = 0
        Me.t_amortID.TabStop = False
        '
        'UltraLabel19
        '
        Appearance99.BackColor = System.Drawing.Color.Transparent
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance99
        Me.UltraLabel19.Location = New System.Drawing.Point(309, 153)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(159, 24)
        Me.UltraLabel19.TabIndex = 59
        Me.UltraLabel19.Text = "Ревал. Бр. Док :"
        '
        'UltraLabel16
        '
        Appearance100.BackColor = System.Drawing.Color.Transparent
        Appearance100.TextHAlignAsString = "Right"
        Appearance100.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance100
        Me.UltraLabel16.Location = New System.Drawing.Point(26, 153)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel16.TabIndex = 59
        Me.UltraLabel16.Text = "Вкупна Амортизација :"
        '
        'UltraLabel18
        '
        Appearance101.BackColor = System.Drawing.Color.Transparent
        Appearance101.TextHAlignAsString = "Right"
        Appearance101.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance101
        Me.UltraLabel18.Location = New System.Drawing.Point(26, 123)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(166, 24)
        Me.UltraLabel18.TabIndex = 59
        Me.UltraLabel18.Text = "Набавна вред. без ДДВ:"
        '
        'UltraLabel7
        '
        Appearance102.BackColor = System.Drawing.Color.Transparent
        Appearance102.TextHAlignAsString = "Left"
        Appearance102.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance102
        Me.UltraLabel7.Location = New System.Drawing.Point(309, 240)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(45, 24)
        Me.UltraLabel7.TabIndex = 59
        Me.UltraLabel7.Text = "%"
        '
        'UltraLabel6
        '
        Appearance103.BackColor = System.Drawing.Color.Transparent
        Appearance103.TextHAlignAsString = "Right"
        Appearance103.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance103
        Me.UltraLabel6.Location = New System.Drawing.Point(45, 244)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(147, 24)
        Me.UltraLabel6.TabIndex = 59
        Me.UltraLabel6.Text = "Стапка на Аморт.:"
        '
        'UltraLabel1
        '
        Appearance104.BackColor = System.Drawing.Color.Transparent
        Appearance104.TextHAlignAsString = "Right"
        Appearance104.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance104
        Me.UltraLabel1.Location = New System.Drawing.Point(5, 85)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(170, 24)
        Me.UltraLabel1.TabIndex = 68
        Me.UltraLabel1.Text = "Име :"
        '
        'btn_Otkazi
        '
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        Me.btn_Otkazi.Location = New System.Drawing.Point(530, 505)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.Size = New System.Drawing.Size(105, 45)
        Me.btn_Otkazi.TabIndex = 2
        Me.btn_Otkazi.Text = "Откажи"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'BTN_PRODOLZI
        '
        Appearance105.Image = My.Resources.Resources.F9_incizo_24
        Me.BTN_PRODOLZI.Appearance = Appearance105
        Me.BTN_PRODOLZI.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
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
        Me.Tabi.Location = New System.Drawing.Point(12, 12)
        Me.Tabi.Name = "Tabi"
        Me.Tabi.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.Tabi.Size = New System.Drawing.Size(978, 487)
        Me.Tabi.TabIndex = 0
        UltraTab1.Key = "t0"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Основни Податоци"
        Me.Tabi.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(974, 460)
        '
        'Fin_Osn_Presmetka_browse_Par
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
        Me.Name = "Fin_Osn_Presmetka_browse_Par"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Основно Средство"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.t_reval_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.cmb_amort_grupa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_konto_Revalor_sub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_konto_pop_sub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_konto_Revalor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_konto_pop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_konto_sub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Vkalk_Amortizacija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Mesecna_Amort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Meseci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Tekovna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_revalor_vlera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_amort_vrednost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_nabvred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_amortPOOSTO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_presmID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_amortID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tabi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
