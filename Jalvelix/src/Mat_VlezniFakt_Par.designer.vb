<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_VlezniFakt_Par
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_VlezniFakt_Par))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.cmb_ProdMesto1 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmb_Dobavuvac = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txt_fakturabr = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txt_IznosFaktura = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_Pren_DDV_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_Pren_DDV_18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_Nab_VredBezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btn_Dobavuvac = New Infragistics.Win.Misc.UltraButton
        Me.txt_nab_5_1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_nab_18_1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_nab_marzha = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel
        Me.lbl53 = New Infragistics.Win.Misc.UltraLabel
        Me.lbl183 = New Infragistics.Win.Misc.UltraLabel
        Me.lbl02 = New Infragistics.Win.Misc.UltraLabel
        Me.Grp_Marza1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.M_10_4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_0_4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_V_4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_18_4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_5_4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel
        Me.M_10_3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_0_3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_V_3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_18_3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_5_3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_0_2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_V_2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_18_2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_10_2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_5_2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_0_1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_V_1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_18_1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_5_1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.M_10_1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel
        Me.lbl_669 = New Infragistics.Win.Misc.UltraLabel
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton
        Me.btn_stavki = New Infragistics.Win.Misc.UltraButton
        Me.txt_rokplacanje = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.t_Brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cmb_datado = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.cmb_Analitika = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.chk_Plateno_Kesh = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_Pren_DDV_10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_nab_10_1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_nab_0_1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.cmb_marza = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_arhivBR = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cmb_vrsta_Dok = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.txt_kontrola = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.chk_Dobavuvac_NeeDDV = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        CType(Me.cmb_ProdMesto1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Dobavuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_fakturabr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_IznosFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pren_DDV_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pren_DDV_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Nab_VredBezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_opis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nab_5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nab_18_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nab_marzha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grp_Marza1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grp_Marza1.SuspendLayout()
        CType(Me.M_10_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_0_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_V_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_18_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_5_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_10_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_0_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_V_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_18_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_5_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_0_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_V_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_18_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_10_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_0_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_V_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_18_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.M_10_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_rokplacanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_datado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Analitika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Plateno_Kesh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pren_DDV_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nab_10_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nab_0_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_marza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_arhivBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kontrola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Dobavuvac_NeeDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.UltraLabel3.Appearance = Appearance2
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.UltraLabel4.Appearance = Appearance3
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel6.Appearance = Appearance4
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.UltraLabel5.Appearance = Appearance5
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.UltraLabel8.Appearance = Appearance6
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'UltraLabel9
        '
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.UltraLabel9.Appearance = Appearance7
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'UltraLabel10
        '
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.UltraLabel10.Appearance = Appearance8
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'UltraLabel11
        '
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel11.Appearance = Appearance9
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'UltraLabel12
        '
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.UltraLabel12.Appearance = Appearance10
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'cmb_ProdMesto1
        '
        resources.ApplyResources(Me.cmb_ProdMesto1, "cmb_ProdMesto1")
        resources.ApplyResources(EditorButton1, "EditorButton1")
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.cmb_ProdMesto1.ButtonsRight.Add(EditorButton1)
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.cmb_ProdMesto1.DisplayLayout.Appearance = Appearance11
        Me.cmb_ProdMesto1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_ProdMesto1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.cmb_ProdMesto1.DisplayLayout.GroupByBox.Appearance = Appearance12
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.cmb_ProdMesto1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
        Me.cmb_ProdMesto1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance14.BackColor2 = System.Drawing.SystemColors.Control
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.cmb_ProdMesto1.DisplayLayout.GroupByBox.PromptAppearance = Appearance14
        Me.cmb_ProdMesto1.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_ProdMesto1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.cmb_ProdMesto1.DisplayLayout.Override.ActiveCellAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.SystemColors.Highlight
        Appearance16.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.cmb_ProdMesto1.DisplayLayout.Override.ActiveRowAppearance = Appearance16
        Me.cmb_ProdMesto1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_ProdMesto1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.cmb_ProdMesto1.DisplayLayout.Override.CardAreaAppearance = Appearance17
        Appearance18.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance18, "Appearance18")
        Appearance18.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_ProdMesto1.DisplayLayout.Override.CellAppearance = Appearance18
        Me.cmb_ProdMesto1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_ProdMesto1.DisplayLayout.Override.CellPadding = 0
        Appearance19.BackColor = System.Drawing.SystemColors.Control
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.cmb_ProdMesto1.DisplayLayout.Override.GroupByRowAppearance = Appearance19
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.cmb_ProdMesto1.DisplayLayout.Override.HeaderAppearance = Appearance20
        Me.cmb_ProdMesto1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_ProdMesto1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.cmb_ProdMesto1.DisplayLayout.Override.RowAppearance = Appearance21
        Me.cmb_ProdMesto1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.cmb_ProdMesto1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance22
        Me.cmb_ProdMesto1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_ProdMesto1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_ProdMesto1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_ProdMesto1.Name = "cmb_ProdMesto1"
        '
        'cmb_Dobavuvac
        '
        resources.ApplyResources(Me.cmb_Dobavuvac, "cmb_Dobavuvac")
        resources.ApplyResources(EditorButton2, "EditorButton2")
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.cmb_Dobavuvac.ButtonsRight.Add(EditorButton2)
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.cmb_Dobavuvac.DisplayLayout.Appearance = Appearance23
        Me.cmb_Dobavuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Dobavuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.Appearance = Appearance24
        Appearance25.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance25
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance26.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance26.BackColor2 = System.Drawing.SystemColors.Control
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance26.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance26
        Me.cmb_Dobavuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Dobavuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.cmb_Dobavuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.SystemColors.Highlight
        Appearance28.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.cmb_Dobavuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance28
        Me.cmb_Dobavuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Dobavuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.cmb_Dobavuvac.DisplayLayout.Override.CardAreaAppearance = Appearance29
        Appearance30.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance30, "Appearance30")
        Appearance30.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Dobavuvac.DisplayLayout.Override.CellAppearance = Appearance30
        Me.cmb_Dobavuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Dobavuvac.DisplayLayout.Override.CellPadding = 0
        Appearance31.BackColor = System.Drawing.SystemColors.Control
        Appearance31.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance31.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance31.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance31, "Appearance31")
        Me.cmb_Dobavuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance31
        resources.ApplyResources(Appearance32, "Appearance32")
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderAppearance = Appearance32
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance33, "Appearance33")
        Me.cmb_Dobavuvac.DisplayLayout.Override.RowAppearance = Appearance33
        Me.cmb_Dobavuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance34, "Appearance34")
        Me.cmb_Dobavuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance34
        Me.cmb_Dobavuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Dobavuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Dobavuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Dobavuvac.Name = "cmb_Dobavuvac"
        '
        'txt_fakturabr
        '
        resources.ApplyResources(Me.txt_fakturabr, "txt_fakturabr")
        Me.txt_fakturabr.Name = "txt_fakturabr"
        '
        'cmb_data
        '
        resources.ApplyResources(Me.cmb_data, "cmb_data")
        Me.cmb_data.DateTime = New Date(2014, 2, 23, 0, 0, 0, 0)
        Me.cmb_data.MaskInput = "{date}"
        Me.cmb_data.Name = "cmb_data"
        Me.cmb_data.Value = New Date(2014, 2, 23, 0, 0, 0, 0)
        '
        'txt_IznosFaktura
        '
        resources.ApplyResources(Me.txt_IznosFaktura, "txt_IznosFaktura")
        Me.txt_IznosFaktura.FormatString = ""
        Me.txt_IznosFaktura.MaskInput = "-nnn,nnn,nnn"
        Me.txt_IznosFaktura.Name = "txt_IznosFaktura"
        Me.txt_IznosFaktura.Nullable = True
        Me.txt_IznosFaktura.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_IznosFaktura.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Pren_DDV_5
        '
        resources.ApplyResources(Me.txt_Pren_DDV_5, "txt_Pren_DDV_5")
        Me.txt_Pren_DDV_5.FormatString = ""
        Me.txt_Pren_DDV_5.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Pren_DDV_5.Name = "txt_Pren_DDV_5"
        Me.txt_Pren_DDV_5.Nullable = True
        Me.txt_Pren_DDV_5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_Pren_DDV_5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Pren_DDV_18
        '
        resources.ApplyResources(Me.txt_Pren_DDV_18, "txt_Pren_DDV_18")
        Me.txt_Pren_DDV_18.FormatString = ""
        Me.txt_Pren_DDV_18.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Pren_DDV_18.Name = "txt_Pren_DDV_18"
        Me.txt_Pren_DDV_18.Nullable = True
        Me.txt_Pren_DDV_18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_Pren_DDV_18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Nab_VredBezDDV
        '
        resources.ApplyResources(Me.txt_Nab_VredBezDDV, "txt_Nab_VredBezDDV")
        Me.txt_Nab_VredBezDDV.FormatString = ""
        Me.txt_Nab_VredBezDDV.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Nab_VredBezDDV.Name = "txt_Nab_VredBezDDV"
        Me.txt_Nab_VredBezDDV.Nullable = True
        Me.txt_Nab_VredBezDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_Nab_VredBezDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Nab_VredBezDDV.ReadOnly = True
        Me.txt_Nab_VredBezDDV.TabStop = False
        '
        'txt_opis
        '
        resources.ApplyResources(Me.txt_opis, "txt_opis")
        Me.txt_opis.Name = "txt_opis"
        '
        'btn_Dobavuvac
        '
        resources.ApplyResources(Me.btn_Dobavuvac, "btn_Dobavuvac")
        Appearance35.Image = My.Resources.Resources._32_plus
        resources.ApplyResources(Appearance35, "Appearance35")
        Me.btn_Dobavuvac.Appearance = Appearance35
        Me.btn_Dobavuvac.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btn_Dobavuvac.ImageSize = New System.Drawing.Size(32, 32)
        Me.btn_Dobavuvac.Name = "btn_Dobavuvac"
        Me.btn_Dobavuvac.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_nab_5_1
        '
        resources.ApplyResources(Me.txt_nab_5_1, "txt_nab_5_1")
        Me.txt_nab_5_1.AlwaysInEditMode = True
        Me.txt_nab_5_1.FormatString = ""
        Me.txt_nab_5_1.MaskInput = "-nnn,nnn,nnn"
        Me.txt_nab_5_1.Name = "txt_nab_5_1"
        Me.txt_nab_5_1.Nullable = True
        Me.txt_nab_5_1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_nab_5_1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_nab_18_1
        '
        resources.ApplyResources(Me.txt_nab_18_1, "txt_nab_18_1")
        Me.txt_nab_18_1.AlwaysInEditMode = True
        Me.txt_nab_18_1.FormatString = ""
        Me.txt_nab_18_1.MaskInput = "-nnn,nnn,nnn"
        Me.txt_nab_18_1.Name = "txt_nab_18_1"
        Me.txt_nab_18_1.Nullable = True
        Me.txt_nab_18_1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_nab_18_1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_nab_marzha
        '
        resources.ApplyResources(Me.txt_nab_marzha, "txt_nab_marzha")
        Me.txt_nab_marzha.FormatString = ""
        Me.txt_nab_marzha.MaskInput = "-nn,nnn.nn"
        Me.txt_nab_marzha.Name = "txt_nab_marzha"
        Me.txt_nab_marzha.Nullable = True
        Me.txt_nab_marzha.NullText = "0"
        Me.txt_nab_marzha.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_nab_marzha.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel19
        '
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'lbl53
        '
        resources.ApplyResources(Me.lbl53, "lbl53")
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.lbl53.Appearance = Appearance36
        Me.lbl53.Name = "lbl53"
        '
        'lbl183
        '
        resources.ApplyResources(Me.lbl183, "lbl183")
        resources.ApplyResources(Appearance37, "Appearance37")
        Me.lbl183.Appearance = Appearance37
        Me.lbl183.Name = "lbl183"
        '
        'lbl02
        '
        resources.ApplyResources(Me.lbl02, "lbl02")
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.lbl02.Appearance = Appearance38
        Me.lbl02.Name = "lbl02"
        '
        'Grp_Marza1
        '
        resources.ApplyResources(Me.Grp_Marza1, "Grp_Marza1")
        Me.Grp_Marza1.Controls.Add(Me.M_10_4)
        Me.Grp_Marza1.Controls.Add(Me.M_0_4)
        Me.Grp_Marza1.Controls.Add(Me.M_V_4)
        Me.Grp_Marza1.Controls.Add(Me.M_18_4)
        Me.Grp_Marza1.Controls.Add(Me.M_5_4)
        Me.Grp_Marza1.Controls.Add(Me.UltraLabel26)
        Me.Grp_Marza1.Controls.Add(Me.UltraLabel25)
        Me.Grp_Marza1.Controls.Add(Me.UltraLabel24)
        Me.Grp_Marza1.Controls.Add(Me.UltraLabel23)
        Me.Grp_Marza1.Controls.Add(Me.M_10_3)
        Me.Grp_Marza1.Controls.Add(Me.txt_nab_marzha)
        Me.Grp_Marza1.Controls.Add(Me.M_0_3)
        Me.Grp_Marza1.Controls.Add(Me.UltraLabel19)
        Me.Grp_Marza1.Controls.Add(Me.M_V_3)
        Me.Grp_Marza1.Controls.Add(Me.M_18_3)
        Me.Grp_Marza1.Controls.Add(Me.M_5_3)
        Me.Grp_Marza1.Controls.Add(Me.M_0_2)
        Me.Grp_Marza1.Controls.Add(Me.M_V_2)
        Me.Grp_Marza1.Controls.Add(Me.M_18_2)
        Me.Grp_Marza1.Controls.Add(Me.M_10_2)
        Me.Grp_Marza1.Controls.Add(Me.M_5_2)
        Me.Grp_Marza1.Controls.Add(Me.M_0_1)
        Me.Grp_Marza1.Controls.Add(Me.M_V_1)
        Me.Grp_Marza1.Controls.Add(Me.M_18_1)
        Me.Grp_Marza1.Controls.Add(Me.M_5_1)
        Me.Grp_Marza1.Controls.Add(Me.M_10_1)
        Me.Grp_Marza1.Controls.Add(Me.lbl53)
        Me.Grp_Marza1.Controls.Add(Me.lbl183)
        Me.Grp_Marza1.Controls.Add(Me.lbl02)
        Me.Grp_Marza1.Controls.Add(Me.UltraLabel2)
        Me.Grp_Marza1.Controls.Add(Me.UltraLabel17)
        Me.Grp_Marza1.Name = "Grp_Marza1"
        '
        'M_10_4
        '
        resources.ApplyResources(Me.M_10_4, "M_10_4")
        Me.M_10_4.AlwaysInEditMode = True
        Me.M_10_4.FormatString = ""
        Me.M_10_4.MaskInput = "-nnn,nnn,nnn"
        Me.M_10_4.Name = "M_10_4"
        Me.M_10_4.Nullable = True
        Me.M_10_4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_10_4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'M_0_4
        '
        resources.ApplyResources(Me.M_0_4, "M_0_4")
        Me.M_0_4.AlwaysInEditMode = True
        Me.M_0_4.FormatString = ""
        Me.M_0_4.MaskInput = "-nnn,nnn,nnn"
        Me.M_0_4.Name = "M_0_4"
        Me.M_0_4.Nullable = True
        Me.M_0_4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_0_4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'M_V_4
        '
        resources.ApplyResources(Me.M_V_4, "M_V_4")
        Me.M_V_4.AlwaysInEditMode = True
        Me.M_V_4.FormatString = ""
        Me.M_V_4.MaskInput = "-nnn,nnn,nnn"
        Me.M_V_4.Name = "M_V_4"
        Me.M_V_4.Nullable = True
        Me.M_V_4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_V_4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_V_4.ReadOnly = True
        Me.M_V_4.TabStop = False
        '
        'M_18_4
        '
        resources.ApplyResources(Me.M_18_4, "M_18_4")
        Me.M_18_4.AlwaysInEditMode = True
        Me.M_18_4.FormatString = ""
        Me.M_18_4.MaskInput = "-nnn,nnn,nnn"
        Me.M_18_4.Name = "M_18_4"
        Me.M_18_4.Nullable = True
        Me.M_18_4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_18_4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'M_5_4
        '
        resources.ApplyResources(Me.M_5_4, "M_5_4")
        Me.M_5_4.AlwaysInEditMode = True
        Me.M_5_4.FormatString = ""
        Me.M_5_4.MaskInput = "-nnn,nnn,nnn"
        Me.M_5_4.Name = "M_5_4"
        Me.M_5_4.Nullable = True
        Me.M_5_4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_5_4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel26
        '
        resources.ApplyResources(Me.UltraLabel26, "UltraLabel26")
        Me.UltraLabel26.Name = "UltraLabel26"
        '
        'UltraLabel25
        '
        resources.ApplyResources(Me.UltraLabel25, "UltraLabel25")
        Me.UltraLabel25.Name = "UltraLabel25"
        '
        'UltraLabel24
        '
        resources.ApplyResources(Me.UltraLabel24, "UltraLabel24")
        Me.UltraLabel24.Name = "UltraLabel24"
        '
        'UltraLabel23
        '
        resources.ApplyResources(Me.UltraLabel23, "UltraLabel23")
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'M_10_3
        '
        resources.ApplyResources(Me.M_10_3, "M_10_3")
        Me.M_10_3.AlwaysInEditMode = True
        Me.M_10_3.FormatString = ""
        Me.M_10_3.MaskInput = "-nnn,nnn,nnn"
        Me.M_10_3.Name = "M_10_3"
        Me.M_10_3.Nullable = True
        Me.M_10_3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_10_3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_10_3.ReadOnly = True
        Me.M_10_3.TabStop = False
        '
        'M_0_3
        '
        resources.ApplyResources(Me.M_0_3, "M_0_3")
        Me.M_0_3.AlwaysInEditMode = True
        Me.M_0_3.FormatString = ""
        Me.M_0_3.MaskInput = "-nnn,nnn,nnn"
        Me.M_0_3.Name = "M_0_3"
        Me.M_0_3.Nullable = True
        Me.M_0_3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_0_3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_0_3.ReadOnly = True
        Me.M_0_3.TabStop = False
        '
        'M_V_3
        '
        resources.ApplyResources(Me.M_V_3, "M_V_3")
        Me.M_V_3.AlwaysInEditMode = True
        Me.M_V_3.FormatString = ""
        Me.M_V_3.MaskInput = "-nnn,nnn,nnn"
        Me.M_V_3.Name = "M_V_3"
        Me.M_V_3.Nullable = True
        Me.M_V_3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_V_3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_V_3.ReadOnly = True
        Me.M_V_3.TabStop = False
        '
        'M_18_3
        '
        resources.ApplyResources(Me.M_18_3, "M_18_3")
        Me.M_18_3.AlwaysInEditMode = True
        Me.M_18_3.FormatString = ""
        Me.M_18_3.MaskInput = "-nnn,nnn,nnn"
        Me.M_18_3.Name = "M_18_3"
        Me.M_18_3.Nullable = True
        Me.M_18_3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_18_3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_18_3.ReadOnly = True
        Me.M_18_3.TabStop = False
        '
        'M_5_3
        '
        resources.ApplyResources(Me.M_5_3, "M_5_3")
        Me.M_5_3.AlwaysInEditMode = True
        Me.M_5_3.FormatString = ""
        Me.M_5_3.MaskInput = "-nnn,nnn,nnn"
        Me.M_5_3.Name = "M_5_3"
        Me.M_5_3.Nullable = True
        Me.M_5_3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_5_3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_5_3.ReadOnly = True
        Me.M_5_3.TabStop = False
        '
        'M_0_2
        '
        resources.ApplyResources(Me.M_0_2, "M_0_2")
        Me.M_0_2.AlwaysInEditMode = True
        Me.M_0_2.FormatString = ""
        Me.M_0_2.MaskInput = "-nnn,nnn,nnn"
        Me.M_0_2.Name = "M_0_2"
        Me.M_0_2.Nullable = True
        Me.M_0_2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_0_2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_0_2.ReadOnly = True
        Me.M_0_2.TabStop = False
        '
        'M_V_2
        '
        resources.ApplyResources(Me.M_V_2, "M_V_2")
        Me.M_V_2.AlwaysInEditMode = True
        Me.M_V_2.FormatString = ""
        Me.M_V_2.MaskInput = "-nnn,nnn,nnn"
        Me.M_V_2.Name = "M_V_2"
        Me.M_V_2.Nullable = True
        Me.M_V_2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_V_2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_V_2.ReadOnly = True
        Me.M_V_2.TabStop = False
        '
        'M_18_2
        '
        resources.ApplyResources(Me.M_18_2, "M_18_2")
        Me.M_18_2.AlwaysInEditMode = True
        Me.M_18_2.FormatString = ""
        Me.M_18_2.MaskInput = "-nnn,nnn,nnn"
        Me.M_18_2.Name = "M_18_2"
        Me.M_18_2.Nullable = True
        Me.M_18_2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_18_2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_18_2.ReadOnly = True
        Me.M_18_2.TabStop = False
        '
        'M_10_2
        '
        resources.ApplyResources(Me.M_10_2, "M_10_2")
        Me.M_10_2.AlwaysInEditMode = True
        Me.M_10_2.FormatString = ""
        Me.M_10_2.MaskInput = "-nnn,nnn,nnn"
        Me.M_10_2.Name = "M_10_2"
        Me.M_10_2.Nullable = True
        Me.M_10_2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_10_2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_10_2.ReadOnly = True
        Me.M_10_2.TabStop = False
        '
        'M_5_2
        '
        resources.ApplyResources(Me.M_5_2, "M_5_2")
        Me.M_5_2.AlwaysInEditMode = True
        Me.M_5_2.FormatString = ""
        Me.M_5_2.MaskInput = "-nnn,nnn,nnn"
        Me.M_5_2.Name = "M_5_2"
        Me.M_5_2.Nullable = True
        Me.M_5_2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_5_2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_5_2.ReadOnly = True
        Me.M_5_2.TabStop = False
        '
        'M_0_1
        '
        resources.ApplyResources(Me.M_0_1, "M_0_1")
        Me.M_0_1.AlwaysInEditMode = True
        Me.M_0_1.FormatString = ""
        Me.M_0_1.MaskInput = "-nnn,nnn,nnn"
        Me.M_0_1.Name = "M_0_1"
        Me.M_0_1.Nullable = True
        Me.M_0_1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_0_1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_0_1.ReadOnly = True
        Me.M_0_1.TabStop = False
        '
        'M_V_1
        '
        resources.ApplyResources(Me.M_V_1, "M_V_1")
        Me.M_V_1.AlwaysInEditMode = True
        Me.M_V_1.FormatString = ""
        Me.M_V_1.MaskInput = "-nnn,nnn,nnn"
        Me.M_V_1.Name = "M_V_1"
        Me.M_V_1.Nullable = True
        Me.M_V_1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_V_1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_V_1.ReadOnly = True
        Me.M_V_1.TabStop = False
        '
        'M_18_1
        '
        resources.ApplyResources(Me.M_18_1, "M_18_1")
        Me.M_18_1.AlwaysInEditMode = True
        Me.M_18_1.FormatString = ""
        Me.M_18_1.MaskInput = "-nnn,nnn,nnn"
        Me.M_18_1.Name = "M_18_1"
        Me.M_18_1.Nullable = True
        Me.M_18_1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_18_1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_18_1.ReadOnly = True
        Me.M_18_1.TabStop = False
        '
        'M_5_1
        '
        resources.ApplyResources(Me.M_5_1, "M_5_1")
        Me.M_5_1.AlwaysInEditMode = True
        Me.M_5_1.FormatString = ""
        Me.M_5_1.MaskInput = "-nnn,nnn,nnn"
        Me.M_5_1.Name = "M_5_1"
        Me.M_5_1.Nullable = True
        Me.M_5_1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_5_1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_5_1.ReadOnly = True
        Me.M_5_1.TabStop = False
        '
        'M_10_1
        '
        resources.ApplyResources(Me.M_10_1, "M_10_1")
        Me.M_10_1.AlwaysInEditMode = True
        Me.M_10_1.FormatString = ""
        Me.M_10_1.MaskInput = "-nnn,nnn,nnn"
        Me.M_10_1.Name = "M_10_1"
        Me.M_10_1.Nullable = True
        Me.M_10_1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.M_10_1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.M_10_1.ReadOnly = True
        Me.M_10_1.TabStop = False
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.UltraLabel2.Appearance = Appearance39
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel17
        '
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'lbl_669
        '
        resources.ApplyResources(Me.lbl_669, "lbl_669")
        Me.lbl_669.Name = "lbl_669"
        '
        'btn_prodolzi
        '
        resources.ApplyResources(Me.btn_prodolzi, "btn_prodolzi")
        Appearance40.Image = My.Resources.Resources.F9_lanvitec_24
        resources.ApplyResources(Appearance40, "Appearance40")
        Me.btn_prodolzi.Appearance = Appearance40
        Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btn_prodolzi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_otkazi
        '
        resources.ApplyResources(Me.btn_otkazi, "btn_otkazi")
        Appearance41.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance41, "Appearance41")
        Me.btn_otkazi.Appearance = Appearance41
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btn_otkazi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_stavki
        '
        resources.ApplyResources(Me.btn_stavki, "btn_stavki")
        Appearance42.Image = My.Resources.Resources._32_invoice
        resources.ApplyResources(Appearance42, "Appearance42")
        Me.btn_stavki.Appearance = Appearance42
        Me.btn_stavki.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btn_stavki.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_stavki.Name = "btn_stavki"
        Me.btn_stavki.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_rokplacanje
        '
        resources.ApplyResources(Me.txt_rokplacanje, "txt_rokplacanje")
        Me.txt_rokplacanje.AlwaysInEditMode = True
        Me.txt_rokplacanje.FormatString = ""
        Me.txt_rokplacanje.MaskInput = "nnn"
        Me.txt_rokplacanje.Name = "txt_rokplacanje"
        Me.txt_rokplacanje.Nullable = True
        Me.txt_rokplacanje.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_rokplacanje.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel15
        '
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'UltraLabel21
        '
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'UltraLabel27
        '
        resources.ApplyResources(Me.UltraLabel27, "UltraLabel27")
        Me.UltraLabel27.Name = "UltraLabel27"
        '
        't_Brdok
        '
        resources.ApplyResources(Me.t_Brdok, "t_Brdok")
        Me.t_Brdok.Name = "t_Brdok"
        Me.t_Brdok.ReadOnly = True
        Me.t_Brdok.TabStop = False
        '
        'cmb_datado
        '
        resources.ApplyResources(Me.cmb_datado, "cmb_datado")
        Me.cmb_datado.DateTime = New Date(2014, 2, 23, 0, 0, 0, 0)
        Me.cmb_datado.MaskInput = "{date}"
        Me.cmb_datado.Name = "cmb_datado"
        Me.cmb_datado.Value = New Date(2014, 2, 23, 0, 0, 0, 0)
        '
        'cmb_Analitika
        '
        resources.ApplyResources(Me.cmb_Analitika, "cmb_Analitika")
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance43, "Appearance43")
        Me.cmb_Analitika.DisplayLayout.Appearance = Appearance43
        Me.cmb_Analitika.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Analitika.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance44.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance44.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance44.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance44, "Appearance44")
        Me.cmb_Analitika.DisplayLayout.GroupByBox.Appearance = Appearance44
        Appearance45.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance45, "Appearance45")
        Me.cmb_Analitika.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance45
        Me.cmb_Analitika.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance46.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance46.BackColor2 = System.Drawing.SystemColors.Control
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance46.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance46, "Appearance46")
        Me.cmb_Analitika.DisplayLayout.GroupByBox.PromptAppearance = Appearance46
        Me.cmb_Analitika.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Analitika.DisplayLayout.MaxRowScrollRegions = 1
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance47, "Appearance47")
        Me.cmb_Analitika.DisplayLayout.Override.ActiveCellAppearance = Appearance47
        Appearance48.BackColor = System.Drawing.SystemColors.Highlight
        Appearance48.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance48, "Appearance48")
        Me.cmb_Analitika.DisplayLayout.Override.ActiveRowAppearance = Appearance48
        Me.cmb_Analitika.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Analitika.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance49.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance49, "Appearance49")
        Me.cmb_Analitika.DisplayLayout.Override.CardAreaAppearance = Appearance49
        Appearance50.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance50, "Appearance50")
        Appearance50.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Analitika.DisplayLayout.Override.CellAppearance = Appearance50
        Me.cmb_Analitika.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Analitika.DisplayLayout.Override.CellPadding = 0
        Appearance51.BackColor = System.Drawing.SystemColors.Control
        Appearance51.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance51.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance51.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance51, "Appearance51")
        Me.cmb_Analitika.DisplayLayout.Override.GroupByRowAppearance = Appearance51
        resources.ApplyResources(Appearance52, "Appearance52")
        Me.cmb_Analitika.DisplayLayout.Override.HeaderAppearance = Appearance52
        Me.cmb_Analitika.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Analitika.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        Appearance53.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance53, "Appearance53")
        Me.cmb_Analitika.DisplayLayout.Override.RowAppearance = Appearance53
        Me.cmb_Analitika.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance54.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance54, "Appearance54")
        Me.cmb_Analitika.DisplayLayout.Override.TemplateAddRowAppearance = Appearance54
        Me.cmb_Analitika.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Analitika.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Analitika.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Analitika.Name = "cmb_Analitika"
        '
        'UltraLabel14
        '
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        resources.ApplyResources(Appearance55, "Appearance55")
        Me.UltraLabel14.Appearance = Appearance55
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'chk_Plateno_Kesh
        '
        resources.ApplyResources(Me.chk_Plateno_Kesh, "chk_Plateno_Kesh")
        Me.chk_Plateno_Kesh.Name = "chk_Plateno_Kesh"
        '
        'UltraLabel28
        '
        resources.ApplyResources(Me.UltraLabel28, "UltraLabel28")
        Me.UltraLabel28.Name = "UltraLabel28"
        '
        'UltraLabel29
        '
        resources.ApplyResources(Me.UltraLabel29, "UltraLabel29")
        resources.ApplyResources(Appearance56, "Appearance56")
        Me.UltraLabel29.Appearance = Appearance56
        Me.UltraLabel29.Name = "UltraLabel29"
        '
        'txt_Pren_DDV_10
        '
        resources.ApplyResources(Me.txt_Pren_DDV_10, "txt_Pren_DDV_10")
        Me.txt_Pren_DDV_10.FormatString = ""
        Me.txt_Pren_DDV_10.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Pren_DDV_10.Name = "txt_Pren_DDV_10"
        Me.txt_Pren_DDV_10.Nullable = True
        Me.txt_Pren_DDV_10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_Pren_DDV_10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_nab_10_1
        '
        resources.ApplyResources(Me.txt_nab_10_1, "txt_nab_10_1")
        Me.txt_nab_10_1.AlwaysInEditMode = True
        Me.txt_nab_10_1.FormatString = ""
        Me.txt_nab_10_1.MaskInput = "-nnn,nnn,nnn"
        Me.txt_nab_10_1.Name = "txt_nab_10_1"
        Me.txt_nab_10_1.Nullable = True
        Me.txt_nab_10_1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_nab_10_1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_nab_0_1
        '
        resources.ApplyResources(Me.txt_nab_0_1, "txt_nab_0_1")
        Me.txt_nab_0_1.AlwaysInEditMode = True
        Me.txt_nab_0_1.FormatString = ""
        Me.txt_nab_0_1.MaskInput = "-nnn,nnn,nnn"
        Me.txt_nab_0_1.Name = "txt_nab_0_1"
        Me.txt_nab_0_1.Nullable = True
        Me.txt_nab_0_1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_nab_0_1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'cmb_marza
        '
        resources.ApplyResources(Me.cmb_marza, "cmb_marza")
        resources.ApplyResources(EditorButton3, "EditorButton3")
        EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.cmb_marza.ButtonsRight.Add(EditorButton3)
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Appearance57.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance57, "Appearance57")
        Me.cmb_marza.DisplayLayout.Appearance = Appearance57
        Me.cmb_marza.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_marza.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance58.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance58.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance58.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance58, "Appearance58")
        Me.cmb_marza.DisplayLayout.GroupByBox.Appearance = Appearance58
        Appearance59.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance59, "Appearance59")
        Me.cmb_marza.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance59
        Me.cmb_marza.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance60.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance60.BackColor2 = System.Drawing.SystemColors.Control
        Appearance60.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance60.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance60, "Appearance60")
        Me.cmb_marza.DisplayLayout.GroupByBox.PromptAppearance = Appearance60
        Me.cmb_marza.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_marza.DisplayLayout.MaxRowScrollRegions = 1
        Appearance61.BackColor = System.Drawing.SystemColors.Window
        Appearance61.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance61, "Appearance61")
        Me.cmb_marza.DisplayLayout.Override.ActiveCellAppearance = Appearance61
        Appearance62.BackColor = System.Drawing.SystemColors.Highlight
        Appearance62.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance62, "Appearance62")
        Me.cmb_marza.DisplayLayout.Override.ActiveRowAppearance = Appearance62
        Me.cmb_marza.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_marza.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance63.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance63, "Appearance63")
        Me.cmb_marza.DisplayLayout.Override.CardAreaAppearance = Appearance63
        Appearance64.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance64, "Appearance64")
        Appearance64.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_marza.DisplayLayout.Override.CellAppearance = Appearance64
        Me.cmb_marza.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_marza.DisplayLayout.Override.CellPadding = 0
        Appearance65.BackColor = System.Drawing.SystemColors.Control
        Appearance65.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance65.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance65.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance65.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance65, "Appearance65")
        Me.cmb_marza.DisplayLayout.Override.GroupByRowAppearance = Appearance65
        resources.ApplyResources(Appearance66, "Appearance66")
        Me.cmb_marza.DisplayLayout.Override.HeaderAppearance = Appearance66
        Me.cmb_marza.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_marza.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance67.BackColor = System.Drawing.SystemColors.Window
        Appearance67.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance67, "Appearance67")
        Me.cmb_marza.DisplayLayout.Override.RowAppearance = Appearance67
        Me.cmb_marza.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance68.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance68, "Appearance68")
        Me.cmb_marza.DisplayLayout.Override.TemplateAddRowAppearance = Appearance68
        Me.cmb_marza.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_marza.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_marza.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_marza.Name = "cmb_marza"
        '
        'UltraLabel18
        '
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        resources.ApplyResources(Appearance69, "Appearance69")
        Me.UltraLabel18.Appearance = Appearance69
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'txt_arhivBR
        '
        resources.ApplyResources(Me.txt_arhivBR, "txt_arhivBR")
        Me.txt_arhivBR.Name = "txt_arhivBR"
        '
        'cmb_vrsta_Dok
        '
        resources.ApplyResources(Me.cmb_vrsta_Dok, "cmb_vrsta_Dok")
        ValueListItem1.DataValue = "000001"
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        ValueListItem2.DataValue = "663201"
        resources.ApplyResources(ValueListItem2, "ValueListItem2")
        ValueListItem2.ForceApplyResources = ""
        Me.cmb_vrsta_Dok.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.cmb_vrsta_Dok.Name = "cmb_vrsta_Dok"
        '
        'txt_kontrola
        '
        resources.ApplyResources(Me.txt_kontrola, "txt_kontrola")
        Me.txt_kontrola.FormatString = ""
        Me.txt_kontrola.MaskInput = "-nnn,nnn,nnn"
        Me.txt_kontrola.Name = "txt_kontrola"
        Me.txt_kontrola.Nullable = True
        Me.txt_kontrola.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_kontrola.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_kontrola.ReadOnly = True
        Me.txt_kontrola.TabStop = False
        '
        'chk_Dobavuvac_NeeDDV
        '
        resources.ApplyResources(Me.chk_Dobavuvac_NeeDDV, "chk_Dobavuvac_NeeDDV")
        Me.chk_Dobavuvac_NeeDDV.Name = "chk_Dobavuvac_NeeDDV"
        '
        'Mat_VlezniFakt_Par
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.cmb_vrsta_Dok)
        Me.Controls.Add(Me.chk_Dobavuvac_NeeDDV)
        Me.Controls.Add(Me.chk_Plateno_Kesh)
        Me.Controls.Add(Me.cmb_Analitika)
        Me.Controls.Add(Me.txt_nab_18_1)
        Me.Controls.Add(Me.txt_nab_10_1)
        Me.Controls.Add(Me.txt_nab_0_1)
        Me.Controls.Add(Me.txt_nab_5_1)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.cmb_datado)
        Me.Controls.Add(Me.Grp_Marza1)
        Me.Controls.Add(Me.btn_stavki)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.lbl_669)
        Me.Controls.Add(Me.btn_Dobavuvac)
        Me.Controls.Add(Me.txt_kontrola)
        Me.Controls.Add(Me.txt_Nab_VredBezDDV)
        Me.Controls.Add(Me.txt_Pren_DDV_10)
        Me.Controls.Add(Me.txt_Pren_DDV_18)
        Me.Controls.Add(Me.txt_Pren_DDV_5)
        Me.Controls.Add(Me.txt_rokplacanje)
        Me.Controls.Add(Me.txt_IznosFaktura)
        Me.Controls.Add(Me.cmb_data)
        Me.Controls.Add(Me.txt_arhivBR)
        Me.Controls.Add(Me.txt_opis)
        Me.Controls.Add(Me.t_Brdok)
        Me.Controls.Add(Me.txt_fakturabr)
        Me.Controls.Add(Me.cmb_Dobavuvac)
        Me.Controls.Add(Me.cmb_marza)
        Me.Controls.Add(Me.UltraLabel18)
        Me.Controls.Add(Me.cmb_ProdMesto1)
        Me.Controls.Add(Me.UltraLabel12)
        Me.Controls.Add(Me.UltraLabel29)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.UltraLabel28)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel21)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel27)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Name = "Mat_VlezniFakt_Par"
        Me.ShowInTaskbar = False
        CType(Me.cmb_ProdMesto1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Dobavuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_fakturabr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_IznosFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pren_DDV_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pren_DDV_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Nab_VredBezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_opis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nab_5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nab_18_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nab_marzha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grp_Marza1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grp_Marza1.ResumeLayout(False)
        Me.Grp_Marza1.PerformLayout()
        CType(Me.M_10_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_0_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_V_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_18_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_5_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_10_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_0_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_V_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_18_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_5_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_0_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_V_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_18_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_10_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_0_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_V_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_18_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.M_10_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_rokplacanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_datado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Analitika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Plateno_Kesh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pren_DDV_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nab_10_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nab_0_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_marza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_arhivBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_kontrola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Dobavuvac_NeeDDV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Nab_VredBezDDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_opis As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btn_Dobavuvac As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl53 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl183 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl02 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Grp_Marza1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel24 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel23 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_669 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_stavki As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_rokplacanje As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel21 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Brdok As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
