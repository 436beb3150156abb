<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Vlezni_trosoci_Par
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Vlezni_trosoci_Par))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Me.btn_Dobavuvac = New Infragistics.Win.Misc.UltraButton()
        Me.btn_usluga = New Infragistics.Win.Misc.UltraButton()
        Me.txt_Nab_VredBezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Pren_DDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Pren_DDV_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_rokplacanje = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_IznosFaktura = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txt_fakturabr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_Dobavuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_vrsta_Dok = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_usluga = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Kamata = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.btn_Kamata = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_kamata = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Osn_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Osn_18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_datado = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.cmb_Analitika = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.chk_Plateno_Kesh = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.txt_arhiv_br = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Pren_DDV_10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Osn_10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_ProdMesto1 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_kontrola = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.chk_Dobavuvac_NeeDDV = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        CType(Me.txt_Nab_VredBezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pren_DDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pren_DDV_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_rokplacanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_IznosFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_fakturabr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Dobavuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_usluga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Kamata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kamata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.txt_Osn_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osn_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_datado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Analitika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Plateno_Kesh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_arhiv_br, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pren_DDV_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osn_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_ProdMesto1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kontrola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Dobavuvac_NeeDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Dobavuvac
        '
        resources.ApplyResources(Me.btn_Dobavuvac, "btn_Dobavuvac")
        Appearance1.Image = My.Resources.Resources._32_plus
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.btn_Dobavuvac.Appearance = Appearance1
        Me.btn_Dobavuvac.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_Dobavuvac.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_Dobavuvac.Name = "btn_Dobavuvac"
        Me.btn_Dobavuvac.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_usluga
        '
        resources.ApplyResources(Me.btn_usluga, "btn_usluga")
        Appearance2.Image = My.Resources.Resources._32_plus
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.btn_usluga.Appearance = Appearance2
        Me.btn_usluga.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_usluga.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_usluga.Name = "btn_usluga"
        Me.btn_usluga.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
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
        'txt_Pren_DDV18
        '
        resources.ApplyResources(Me.txt_Pren_DDV18, "txt_Pren_DDV18")
        Me.txt_Pren_DDV18.FormatString = ""
        Me.txt_Pren_DDV18.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Pren_DDV18.Name = "txt_Pren_DDV18"
        Me.txt_Pren_DDV18.Nullable = True
        Me.txt_Pren_DDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_Pren_DDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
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
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.cmb_Dobavuvac.ButtonsRight.Add(EditorButton1)
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.cmb_Dobavuvac.DisplayLayout.Appearance = Appearance3
        Me.cmb_Dobavuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Dobavuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.[Vertical]
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance5
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance6.BackColor2 = System.Drawing.SystemColors.Control
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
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
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.cmb_Dobavuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.cmb_Dobavuvac.DisplayLayout.Override.RowAppearance = Appearance13
        Me.cmb_Dobavuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.cmb_Dobavuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance14
        Me.cmb_Dobavuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Dobavuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Dobavuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Dobavuvac.Name = "cmb_Dobavuvac"
        '
        'cmb_vrsta_Dok
        '
        resources.ApplyResources(Me.cmb_vrsta_Dok, "cmb_vrsta_Dok")
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.cmb_vrsta_Dok.DisplayLayout.Appearance = Appearance15
        Me.cmb_vrsta_Dok.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_vrsta_Dok.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.[Vertical]
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.cmb_vrsta_Dok.DisplayLayout.GroupByBox.Appearance = Appearance16
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.cmb_vrsta_Dok.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance17
        Me.cmb_vrsta_Dok.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance18.BackColor2 = System.Drawing.SystemColors.Control
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.cmb_vrsta_Dok.DisplayLayout.GroupByBox.PromptAppearance = Appearance18
        Me.cmb_vrsta_Dok.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_vrsta_Dok.DisplayLayout.MaxRowScrollRegions = 1
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.ActiveCellAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.SystemColors.Highlight
        Appearance20.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Me.cmb_vrsta_Dok.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_vrsta_Dok.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.CardAreaAppearance = Appearance21
        Appearance22.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance22, "Appearance22")
        Appearance22.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_vrsta_Dok.DisplayLayout.Override.CellAppearance = Appearance22
        Me.cmb_vrsta_Dok.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_vrsta_Dok.DisplayLayout.Override.CellPadding = 0
        Appearance23.BackColor = System.Drawing.SystemColors.Control
        Appearance23.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance23.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance23.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.GroupByRowAppearance = Appearance23
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.HeaderAppearance = Appearance24
        Me.cmb_vrsta_Dok.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_vrsta_Dok.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.RowAppearance = Appearance25
        Me.cmb_vrsta_Dok.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.TemplateAddRowAppearance = Appearance26
        Me.cmb_vrsta_Dok.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_vrsta_Dok.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_vrsta_Dok.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_vrsta_Dok.Name = "cmb_vrsta_Dok"
        '
        'cmb_usluga
        '
        resources.ApplyResources(Me.cmb_usluga, "cmb_usluga")
        resources.ApplyResources(EditorButton2, "EditorButton2")
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.cmb_usluga.ButtonsRight.Add(EditorButton2)
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.cmb_usluga.DisplayLayout.Appearance = Appearance27
        Me.cmb_usluga.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_usluga.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.[Vertical]
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.cmb_usluga.DisplayLayout.GroupByBox.Appearance = Appearance28
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.cmb_usluga.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance29
        Me.cmb_usluga.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance30.BackColor2 = System.Drawing.SystemColors.Control
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance30, "Appearance30")
        Me.cmb_usluga.DisplayLayout.GroupByBox.PromptAppearance = Appearance30
        Me.cmb_usluga.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_usluga.DisplayLayout.MaxRowScrollRegions = 1
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance31, "Appearance31")
        Me.cmb_usluga.DisplayLayout.Override.ActiveCellAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.SystemColors.Highlight
        Appearance32.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance32, "Appearance32")
        Me.cmb_usluga.DisplayLayout.Override.ActiveRowAppearance = Appearance32
        Me.cmb_usluga.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_usluga.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance33, "Appearance33")
        Me.cmb_usluga.DisplayLayout.Override.CardAreaAppearance = Appearance33
        Appearance34.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance34, "Appearance34")
        Appearance34.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_usluga.DisplayLayout.Override.CellAppearance = Appearance34
        Me.cmb_usluga.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_usluga.DisplayLayout.Override.CellPadding = 0
        Appearance35.BackColor = System.Drawing.SystemColors.Control
        Appearance35.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance35.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance35.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance35, "Appearance35")
        Me.cmb_usluga.DisplayLayout.Override.GroupByRowAppearance = Appearance35
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.cmb_usluga.DisplayLayout.Override.HeaderAppearance = Appearance36
        Me.cmb_usluga.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_usluga.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance37, "Appearance37")
        Me.cmb_usluga.DisplayLayout.Override.RowAppearance = Appearance37
        Me.cmb_usluga.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.cmb_usluga.DisplayLayout.Override.TemplateAddRowAppearance = Appearance38
        Me.cmb_usluga.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_usluga.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_usluga.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_usluga.Name = "cmb_usluga"
        '
        'UltraLabel11
        '
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.UltraLabel11.Appearance = Appearance39
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'UltraLabel10
        '
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        resources.ApplyResources(Appearance40, "Appearance40")
        Me.UltraLabel10.Appearance = Appearance40
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        resources.ApplyResources(Appearance41, "Appearance41")
        Me.UltraLabel16.Appearance = Appearance41
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'UltraLabel21
        '
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        resources.ApplyResources(Appearance42, "Appearance42")
        Me.UltraLabel21.Appearance = Appearance42
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'UltraLabel15
        '
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        resources.ApplyResources(Appearance43, "Appearance43")
        Me.UltraLabel15.Appearance = Appearance43
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'UltraLabel9
        '
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        resources.ApplyResources(Appearance44, "Appearance44")
        Me.UltraLabel9.Appearance = Appearance44
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        resources.ApplyResources(Appearance45, "Appearance45")
        Me.UltraLabel8.Appearance = Appearance45
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'UltraLabel14
        '
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        resources.ApplyResources(Appearance46, "Appearance46")
        Me.UltraLabel14.Appearance = Appearance46
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        resources.ApplyResources(Appearance47, "Appearance47")
        Me.UltraLabel7.Appearance = Appearance47
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        resources.ApplyResources(Appearance48, "Appearance48")
        Me.UltraLabel5.Appearance = Appearance48
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        resources.ApplyResources(Appearance49, "Appearance49")
        Me.UltraLabel6.Appearance = Appearance49
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        resources.ApplyResources(Appearance50, "Appearance50")
        Me.UltraLabel4.Appearance = Appearance50
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraLabel22
        '
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        resources.ApplyResources(Appearance51, "Appearance51")
        Me.UltraLabel22.Appearance = Appearance51
        Me.UltraLabel22.Name = "UltraLabel22"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        resources.ApplyResources(Appearance52, "Appearance52")
        Me.UltraLabel3.Appearance = Appearance52
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'btn_otkazi
        '
        resources.ApplyResources(Me.btn_otkazi, "btn_otkazi")
        Appearance53.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance53, "Appearance53")
        Me.btn_otkazi.Appearance = Appearance53
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_otkazi.ImageSize = New System.Drawing.Size(32, 32)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_prodolzi
        '
        resources.ApplyResources(Me.btn_prodolzi, "btn_prodolzi")
        Appearance54.Image = My.Resources.Resources.F9_incizo_24
        resources.ApplyResources(Appearance54, "Appearance54")
        Me.btn_prodolzi.Appearance = Appearance54
        Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_prodolzi.ImageSize = New System.Drawing.Size(32, 32)
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        resources.ApplyResources(Appearance55, "Appearance55")
        Me.UltraLabel1.Appearance = Appearance55
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'cmb_Kamata
        '
        resources.ApplyResources(Me.cmb_Kamata, "cmb_Kamata")
        resources.ApplyResources(EditorButton3, "EditorButton3")
        EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.cmb_Kamata.ButtonsRight.Add(EditorButton3)
        Appearance56.BackColor = System.Drawing.SystemColors.Window
        Appearance56.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance56, "Appearance56")
        Me.cmb_Kamata.DisplayLayout.Appearance = Appearance56
        Me.cmb_Kamata.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Kamata.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance57.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance57.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance57.BackGradientStyle = Infragistics.Win.GradientStyle.[Vertical]
        Appearance57.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance57, "Appearance57")
        Me.cmb_Kamata.DisplayLayout.GroupByBox.Appearance = Appearance57
        Appearance58.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance58, "Appearance58")
        Me.cmb_Kamata.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance58
        Me.cmb_Kamata.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance59.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance59.BackColor2 = System.Drawing.SystemColors.Control
        Appearance59.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance59.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance59, "Appearance59")
        Me.cmb_Kamata.DisplayLayout.GroupByBox.PromptAppearance = Appearance59
        Me.cmb_Kamata.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Kamata.DisplayLayout.MaxRowScrollRegions = 1
        Appearance60.BackColor = System.Drawing.SystemColors.Window
        Appearance60.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance60, "Appearance60")
        Me.cmb_Kamata.DisplayLayout.Override.ActiveCellAppearance = Appearance60
        Appearance61.BackColor = System.Drawing.SystemColors.Highlight
        Appearance61.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance61, "Appearance61")
        Me.cmb_Kamata.DisplayLayout.Override.ActiveRowAppearance = Appearance61
        Me.cmb_Kamata.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Kamata.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance62.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance62, "Appearance62")
        Me.cmb_Kamata.DisplayLayout.Override.CardAreaAppearance = Appearance62
        Appearance63.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance63, "Appearance63")
        Appearance63.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Kamata.DisplayLayout.Override.CellAppearance = Appearance63
        Me.cmb_Kamata.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Kamata.DisplayLayout.Override.CellPadding = 0
        Appearance64.BackColor = System.Drawing.SystemColors.Control
        Appearance64.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance64.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance64.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance64, "Appearance64")
        Me.cmb_Kamata.DisplayLayout.Override.GroupByRowAppearance = Appearance64
        resources.ApplyResources(Appearance65, "Appearance65")
        Me.cmb_Kamata.DisplayLayout.Override.HeaderAppearance = Appearance65
        Me.cmb_Kamata.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Kamata.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance66.BackColor = System.Drawing.SystemColors.Window
        Appearance66.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance66, "Appearance66")
        Me.cmb_Kamata.DisplayLayout.Override.RowAppearance = Appearance66
        Me.cmb_Kamata.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance67.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance67, "Appearance67")
        Me.cmb_Kamata.DisplayLayout.Override.TemplateAddRowAppearance = Appearance67
        Me.cmb_Kamata.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Kamata.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Kamata.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Kamata.Name = "cmb_Kamata"
        '
        'btn_Kamata
        '
        resources.ApplyResources(Me.btn_Kamata, "btn_Kamata")
        Appearance68.Image = My.Resources.Resources._32_plus
        resources.ApplyResources(Appearance68, "Appearance68")
        Me.btn_Kamata.Appearance = Appearance68
        Me.btn_Kamata.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_Kamata.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_Kamata.Name = "btn_Kamata"
        Me.btn_Kamata.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        resources.ApplyResources(Appearance69, "Appearance69")
        Me.UltraLabel2.Appearance = Appearance69
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel12
        '
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        resources.ApplyResources(Appearance70, "Appearance70")
        Me.UltraLabel12.Appearance = Appearance70
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'txt_kamata
        '
        resources.ApplyResources(Me.txt_kamata, "txt_kamata")
        Me.txt_kamata.FormatString = ""
        Me.txt_kamata.MaskInput = "-nnn,nnn,nnn"
        Me.txt_kamata.Name = "txt_kamata"
        Me.txt_kamata.Nullable = True
        Me.txt_kamata.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_kamata.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraGroupBox1
        '
        resources.ApplyResources(Me.UltraGroupBox1, "UltraGroupBox1")
        Me.UltraGroupBox1.Controls.Add(Me.btn_Kamata)
        Me.UltraGroupBox1.Controls.Add(Me.txt_kamata)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_Kamata)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel12)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel1)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        '
        'UltraLabel13
        '
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        resources.ApplyResources(Appearance71, "Appearance71")
        Me.UltraLabel13.Appearance = Appearance71
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel17
        '
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        resources.ApplyResources(Appearance72, "Appearance72")
        Me.UltraLabel17.Appearance = Appearance72
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'txt_Osn_5
        '
        resources.ApplyResources(Me.txt_Osn_5, "txt_Osn_5")
        Me.txt_Osn_5.FormatString = ""
        Me.txt_Osn_5.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Osn_5.Name = "txt_Osn_5"
        Me.txt_Osn_5.Nullable = True
        Me.txt_Osn_5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_Osn_5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Osn_18
        '
        resources.ApplyResources(Me.txt_Osn_18, "txt_Osn_18")
        Me.txt_Osn_18.FormatString = ""
        Me.txt_Osn_18.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Osn_18.Name = "txt_Osn_18"
        Me.txt_Osn_18.Nullable = True
        Me.txt_Osn_18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_Osn_18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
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
        Appearance73.BackColor = System.Drawing.SystemColors.Window
        Appearance73.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance73, "Appearance73")
        Me.cmb_Analitika.DisplayLayout.Appearance = Appearance73
        Me.cmb_Analitika.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Analitika.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance74.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance74.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance74.BackGradientStyle = Infragistics.Win.GradientStyle.[Vertical]
        Appearance74.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance74, "Appearance74")
        Me.cmb_Analitika.DisplayLayout.GroupByBox.Appearance = Appearance74
        Appearance75.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance75, "Appearance75")
        Me.cmb_Analitika.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance75
        Me.cmb_Analitika.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance76.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance76.BackColor2 = System.Drawing.SystemColors.Control
        Appearance76.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance76.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance76, "Appearance76")
        Me.cmb_Analitika.DisplayLayout.GroupByBox.PromptAppearance = Appearance76
        Me.cmb_Analitika.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Analitika.DisplayLayout.MaxRowScrollRegions = 1
        Appearance77.BackColor = System.Drawing.SystemColors.Window
        Appearance77.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance77, "Appearance77")
        Me.cmb_Analitika.DisplayLayout.Override.ActiveCellAppearance = Appearance77
        Appearance78.BackColor = System.Drawing.SystemColors.Highlight
        Appearance78.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance78, "Appearance78")
        Me.cmb_Analitika.DisplayLayout.Override.ActiveRowAppearance = Appearance78
        Me.cmb_Analitika.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Analitika.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance79.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance79, "Appearance79")
        Me.cmb_Analitika.DisplayLayout.Override.CardAreaAppearance = Appearance79
        Appearance80.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance80, "Appearance80")
        Appearance80.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Analitika.DisplayLayout.Override.CellAppearance = Appearance80
        Me.cmb_Analitika.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Analitika.DisplayLayout.Override.CellPadding = 0
        Appearance81.BackColor = System.Drawing.SystemColors.Control
        Appearance81.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance81.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance81.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance81.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance81, "Appearance81")
        Me.cmb_Analitika.DisplayLayout.Override.GroupByRowAppearance = Appearance81
        resources.ApplyResources(Appearance82, "Appearance82")
        Me.cmb_Analitika.DisplayLayout.Override.HeaderAppearance = Appearance82
        Me.cmb_Analitika.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Analitika.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance83.BackColor = System.Drawing.SystemColors.Window
        Appearance83.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance83, "Appearance83")
        Me.cmb_Analitika.DisplayLayout.Override.RowAppearance = Appearance83
        Me.cmb_Analitika.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance84.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance84, "Appearance84")
        Me.cmb_Analitika.DisplayLayout.Override.TemplateAddRowAppearance = Appearance84
        Me.cmb_Analitika.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Analitika.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Analitika.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Analitika.Name = "cmb_Analitika"
        '
        'UltraLabel18
        '
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        resources.ApplyResources(Appearance85, "Appearance85")
        Me.UltraLabel18.Appearance = Appearance85
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'chk_Plateno_Kesh
        '
        resources.ApplyResources(Me.chk_Plateno_Kesh, "chk_Plateno_Kesh")
        Me.chk_Plateno_Kesh.Name = "chk_Plateno_Kesh"
        '
        'txt_arhiv_br
        '
        resources.ApplyResources(Me.txt_arhiv_br, "txt_arhiv_br")
        Me.txt_arhiv_br.Name = "txt_arhiv_br"
        '
        'UltraLabel19
        '
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        resources.ApplyResources(Appearance86, "Appearance86")
        Me.UltraLabel19.Appearance = Appearance86
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'UltraLabel20
        '
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        resources.ApplyResources(Appearance87, "Appearance87")
        Me.UltraLabel20.Appearance = Appearance87
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'UltraLabel23
        '
        resources.ApplyResources(Me.UltraLabel23, "UltraLabel23")
        resources.ApplyResources(Appearance88, "Appearance88")
        Me.UltraLabel23.Appearance = Appearance88
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'UltraLabel24
        '
        resources.ApplyResources(Me.UltraLabel24, "UltraLabel24")
        resources.ApplyResources(Appearance89, "Appearance89")
        Me.UltraLabel24.Appearance = Appearance89
        Me.UltraLabel24.Name = "UltraLabel24"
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
        'txt_Osn_10
        '
        resources.ApplyResources(Me.txt_Osn_10, "txt_Osn_10")
        Me.txt_Osn_10.FormatString = ""
        Me.txt_Osn_10.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Osn_10.Name = "txt_Osn_10"
        Me.txt_Osn_10.Nullable = True
        Me.txt_Osn_10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_Osn_10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'cmb_ProdMesto1
        '
        resources.ApplyResources(Me.cmb_ProdMesto1, "cmb_ProdMesto1")
        resources.ApplyResources(EditorButton4, "EditorButton4")
        EditorButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.cmb_ProdMesto1.ButtonsRight.Add(EditorButton4)
        Appearance90.BackColor = System.Drawing.SystemColors.Window
        Appearance90.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance90, "Appearance90")
        Me.cmb_ProdMesto1.DisplayLayout.Appearance = Appearance90
        Me.cmb_ProdMesto1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_ProdMesto1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance91.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance91.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance91.BackGradientStyle = Infragistics.Win.GradientStyle.[Vertical]
        Appearance91.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance91, "Appearance91")
        Me.cmb_ProdMesto1.DisplayLayout.GroupByBox.Appearance = Appearance91
        Appearance92.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance92, "Appearance92")
        Me.cmb_ProdMesto1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance92
        Me.cmb_ProdMesto1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance93.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance93.BackColor2 = System.Drawing.SystemColors.Control
        Appearance93.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance93.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance93, "Appearance93")
        Me.cmb_ProdMesto1.DisplayLayout.GroupByBox.PromptAppearance = Appearance93
        Me.cmb_ProdMesto1.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_ProdMesto1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance94.BackColor = System.Drawing.SystemColors.Window
        Appearance94.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance94, "Appearance94")
        Me.cmb_ProdMesto1.DisplayLayout.Override.ActiveCellAppearance = Appearance94
        Appearance95.BackColor = System.Drawing.SystemColors.Highlight
        Appearance95.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance95, "Appearance95")
        Me.cmb_ProdMesto1.DisplayLayout.Override.ActiveRowAppearance = Appearance95
        Me.cmb_ProdMesto1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_ProdMesto1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance96.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance96, "Appearance96")
        Me.cmb_ProdMesto1.DisplayLayout.Override.CardAreaAppearance = Appearance96
        Appearance97.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance97, "Appearance97")
        Appearance97.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_ProdMesto1.DisplayLayout.Override.CellAppearance = Appearance97
        Me.cmb_ProdMesto1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_ProdMesto1.DisplayLayout.Override.CellPadding = 0
        Appearance98.BackColor = System.Drawing.SystemColors.Control
        Appearance98.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance98.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance98.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance98.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance98, "Appearance98")
        Me.cmb_ProdMesto1.DisplayLayout.Override.GroupByRowAppearance = Appearance98
        Me.cmb_ProdMesto1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_ProdMesto1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance99.BackColor = System.Drawing.SystemColors.Window
        Appearance99.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance99, "Appearance99")
        Me.cmb_ProdMesto1.DisplayLayout.Override.RowAppearance = Appearance99
        Me.cmb_ProdMesto1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance100.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance100, "Appearance100")
        Me.cmb_ProdMesto1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance100
        Me.cmb_ProdMesto1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_ProdMesto1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_ProdMesto1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_ProdMesto1.Name = "cmb_ProdMesto1"
        '
        'UltraLabel25
        '
        resources.ApplyResources(Me.UltraLabel25, "UltraLabel25")
        resources.ApplyResources(Appearance101, "Appearance101")
        Me.UltraLabel25.Appearance = Appearance101
        Me.UltraLabel25.Name = "UltraLabel25"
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
        'Mat_Vlezni_trosoci_Par
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.chk_Dobavuvac_NeeDDV)
        Me.Controls.Add(Me.cmb_ProdMesto1)
        Me.Controls.Add(Me.UltraLabel25)
        Me.Controls.Add(Me.txt_arhiv_br)
        Me.Controls.Add(Me.UltraLabel19)
        Me.Controls.Add(Me.chk_Plateno_Kesh)
        Me.Controls.Add(Me.cmb_Analitika)
        Me.Controls.Add(Me.UltraLabel18)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.btn_Dobavuvac)
        Me.Controls.Add(Me.btn_usluga)
        Me.Controls.Add(Me.txt_kontrola)
        Me.Controls.Add(Me.txt_Nab_VredBezDDV)
        Me.Controls.Add(Me.txt_Osn_18)
        Me.Controls.Add(Me.txt_Pren_DDV18)
        Me.Controls.Add(Me.txt_Osn_10)
        Me.Controls.Add(Me.txt_Osn_5)
        Me.Controls.Add(Me.txt_Pren_DDV_10)
        Me.Controls.Add(Me.txt_Pren_DDV_5)
        Me.Controls.Add(Me.txt_rokplacanje)
        Me.Controls.Add(Me.txt_IznosFaktura)
        Me.Controls.Add(Me.cmb_datado)
        Me.Controls.Add(Me.cmb_data)
        Me.Controls.Add(Me.txt_fakturabr)
        Me.Controls.Add(Me.cmb_Dobavuvac)
        Me.Controls.Add(Me.cmb_vrsta_Dok)
        Me.Controls.Add(Me.cmb_usluga)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.UltraLabel17)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel24)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraLabel23)
        Me.Controls.Add(Me.UltraLabel21)
        Me.Controls.Add(Me.UltraLabel20)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel22)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Name = "Mat_Vlezni_trosoci_Par"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        CType(Me.txt_Nab_VredBezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pren_DDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pren_DDV_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_rokplacanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_IznosFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_fakturabr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Dobavuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_usluga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Kamata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_kamata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.txt_Osn_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osn_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_datado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Analitika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Plateno_Kesh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_arhiv_br, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pren_DDV_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osn_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_ProdMesto1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_kontrola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Dobavuvac_NeeDDV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
