<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX__Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX__Vlezni_Priemnici_Stavki))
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
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.Btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.Vkup_Osn5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.Btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.vkup_Osn18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.GRP_BOX = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_IznosDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a_CenaBezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_Cena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_CenaSoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.Vkup_osn_0 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Vred_BezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Nab_Vred = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_osn5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_osn18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Pr1_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_Data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txt_PR1_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Faktura_BR = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Dob_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Dob_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Br_Kalk = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.plateno_Opt_Box = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.DG = New Jalvelix.EnterAsTabDataGridView()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.art_Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.art_CmimiFurnizues = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Art_CmimiShites = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Art_CmimiShumic = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Art_Sherbim = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.Vkup_Osn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vkup_Osn18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRP_BOX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GRP_BOX.SuspendLayout()
        CType(Me.A_IznosDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a_CenaBezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Cena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_CenaSoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vkup_osn_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vred_BezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Nab_Vred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Dob_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Dob_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Br_Kalk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.plateno_Opt_Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Snimi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Vkup_Osn5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Otkazi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Print)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.vkup_Osn18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.GRP_BOX)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Vkup_osn_0)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vred_BezDDV)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Rabat)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Nab_Vred)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel12)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_osn5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel15)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_osn18)
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'Btn_Snimi
        '
        Appearance1.Image = Global.Jalvelix.My.Resources.Resources.F9_incizo_24
        Me.Btn_Snimi.Appearance = Appearance1
        Me.Btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.Btn_Snimi.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.Btn_Snimi, "Btn_Snimi")
        Me.Btn_Snimi.Name = "Btn_Snimi"
        Me.Btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Vkup_Osn5
        '
        resources.ApplyResources(Me.Vkup_Osn5, "Vkup_Osn5")
        Me.Vkup_Osn5.MaskInput = "-nnn,nnn,nnn.nn"
        Me.Vkup_Osn5.Name = "Vkup_Osn5"
        Me.Vkup_Osn5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.Vkup_Osn5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Vkup_Osn5.ReadOnly = True
        Me.Vkup_Osn5.TabStop = False
        '
        'btn_Otkazi
        '
        Appearance2.Image = Global.Jalvelix.My.Resources.Resources.Close_24
        Me.btn_Otkazi.Appearance = Appearance2
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Btn_Print
        '
        Appearance3.Image = Global.Jalvelix.My.Resources.Resources.F6_print_24
        Me.Btn_Print.Appearance = Appearance3
        Me.Btn_Print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.Btn_Print.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.Btn_Print, "Btn_Print")
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'vkup_Osn18
        '
        resources.ApplyResources(Me.vkup_Osn18, "vkup_Osn18")
        Me.vkup_Osn18.MaskInput = "-nnn,nnn,nnn.nn"
        Me.vkup_Osn18.Name = "vkup_Osn18"
        Me.vkup_Osn18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.vkup_Osn18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.vkup_Osn18.ReadOnly = True
        Me.vkup_Osn18.TabStop = False
        '
        'GRP_BOX
        '
        Me.GRP_BOX.Controls.Add(Me.UltraLabel29)
        Me.GRP_BOX.Controls.Add(Me.A_IznosDDV)
        Me.GRP_BOX.Controls.Add(Me.a_CenaBezDDV)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel20)
        Me.GRP_BOX.Controls.Add(Me.A_Rabat)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel19)
        Me.GRP_BOX.Controls.Add(Me.A_Cena)
        Me.GRP_BOX.Controls.Add(Me.A_CenaSoDDV)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel18)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel17)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel16)
        resources.ApplyResources(Me.GRP_BOX, "GRP_BOX")
        Me.GRP_BOX.Name = "GRP_BOX"
        '
        'UltraLabel29
        '
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel29.Appearance = Appearance4
        resources.ApplyResources(Me.UltraLabel29, "UltraLabel29")
        Me.UltraLabel29.Name = "UltraLabel29"
        '
        'A_IznosDDV
        '
        resources.ApplyResources(Me.A_IznosDDV, "A_IznosDDV")
        Me.A_IznosDDV.MaskInput = "-nnn,nnn.nn"
        Me.A_IznosDDV.Name = "A_IznosDDV"
        Me.A_IznosDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_IznosDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_IznosDDV.ReadOnly = True
        Me.A_IznosDDV.TabStop = False
        '
        'a_CenaBezDDV
        '
        resources.ApplyResources(Me.a_CenaBezDDV, "a_CenaBezDDV")
        Me.a_CenaBezDDV.MaskInput = "-nnn,nnn.nn"
        Me.a_CenaBezDDV.Name = "a_CenaBezDDV"
        Me.a_CenaBezDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.a_CenaBezDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a_CenaBezDDV.ReadOnly = True
        Me.a_CenaBezDDV.TabStop = False
        '
        'UltraLabel20
        '
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.UltraLabel20.Appearance = Appearance5
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'A_Rabat
        '
        resources.ApplyResources(Me.A_Rabat, "A_Rabat")
        Me.A_Rabat.MaskInput = "-nnn,nnn.nn"
        Me.A_Rabat.Name = "A_Rabat"
        Me.A_Rabat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Rabat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Rabat.ReadOnly = True
        Me.A_Rabat.TabStop = False
        '
        'UltraLabel19
        '
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.UltraLabel19.Appearance = Appearance6
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'A_Cena
        '
        resources.ApplyResources(Me.A_Cena, "A_Cena")
        Me.A_Cena.MaskInput = "-nnn,nnn.nn"
        Me.A_Cena.Name = "A_Cena"
        Me.A_Cena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Cena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Cena.ReadOnly = True
        Me.A_Cena.TabStop = False
        '
        'A_CenaSoDDV
        '
        resources.ApplyResources(Me.A_CenaSoDDV, "A_CenaSoDDV")
        Me.A_CenaSoDDV.MaskInput = "-nnn,nnn.nn"
        Me.A_CenaSoDDV.Name = "A_CenaSoDDV"
        Me.A_CenaSoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_CenaSoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_CenaSoDDV.ReadOnly = True
        Me.A_CenaSoDDV.TabStop = False
        '
        'UltraLabel18
        '
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.UltraLabel18.Appearance = Appearance7
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'UltraLabel17
        '
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.UltraLabel17.Appearance = Appearance8
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel16.Appearance = Appearance9
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'Vkup_osn_0
        '
        resources.ApplyResources(Me.Vkup_osn_0, "Vkup_osn_0")
        Me.Vkup_osn_0.MaskInput = "-nnn,nnn,nnn.nn"
        Me.Vkup_osn_0.Name = "Vkup_osn_0"
        Me.Vkup_osn_0.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.Vkup_osn_0.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Vkup_osn_0.ReadOnly = True
        Me.Vkup_osn_0.TabStop = False
        '
        'V_Vkupno
        '
        resources.ApplyResources(Me.V_Vkupno, "V_Vkupno")
        Me.V_Vkupno.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vkupno.Name = "V_Vkupno"
        Me.V_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vkupno.ReadOnly = True
        Me.V_Vkupno.TabStop = False
        '
        'V_Vred_BezDDV
        '
        resources.ApplyResources(Me.V_Vred_BezDDV, "V_Vred_BezDDV")
        Me.V_Vred_BezDDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vred_BezDDV.Name = "V_Vred_BezDDV"
        Me.V_Vred_BezDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vred_BezDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vred_BezDDV.ReadOnly = True
        Me.V_Vred_BezDDV.TabStop = False
        '
        'V_Rabat
        '
        resources.ApplyResources(Me.V_Rabat, "V_Rabat")
        Me.V_Rabat.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Rabat.Name = "V_Rabat"
        Me.V_Rabat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Rabat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Rabat.ReadOnly = True
        Me.V_Rabat.TabStop = False
        '
        'V_Nab_Vred
        '
        resources.ApplyResources(Me.V_Nab_Vred, "V_Nab_Vred")
        Me.V_Nab_Vred.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Nab_Vred.Name = "V_Nab_Vred"
        Me.V_Nab_Vred.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Nab_Vred.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Nab_Vred.ReadOnly = True
        Me.V_Nab_Vred.TabStop = False
        '
        'UltraLabel9
        '
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.UltraLabel9.Appearance = Appearance10
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'UltraLabel10
        '
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.UltraLabel10.Appearance = Appearance11
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'UltraLabel12
        '
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.UltraLabel12.Appearance = Appearance12
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'lbl_osn5
        '
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.lbl_osn5.Appearance = Appearance13
        resources.ApplyResources(Me.lbl_osn5, "lbl_osn5")
        Me.lbl_osn5.Name = "lbl_osn5"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.UltraLabel6.Appearance = Appearance14
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel15
        '
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.UltraLabel15.Appearance = Appearance15
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'lbl_osn18
        '
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.lbl_osn18.Appearance = Appearance16
        resources.ApplyResources(Me.lbl_osn18, "lbl_osn18")
        Me.lbl_osn18.Name = "lbl_osn18"
        '
        'UltraLabel31
        '
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.UltraLabel31.Appearance = Appearance17
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        Me.UltraLabel31.Name = "UltraLabel31"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.UltraLabel3.Appearance = Appearance18
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.UltraLabel2.Appearance = Appearance19
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.UltraLabel1.Appearance = Appearance20
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.UltraLabel4.Appearance = Appearance21
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'txt_Pr1_Emri
        '
        resources.ApplyResources(Me.txt_Pr1_Emri, "txt_Pr1_Emri")
        Me.txt_Pr1_Emri.Name = "txt_Pr1_Emri"
        Me.txt_Pr1_Emri.ReadOnly = True
        Me.txt_Pr1_Emri.TabStop = False
        '
        'cmb_Data
        '
        Me.cmb_Data.DateTime = New Date(2014, 3, 10, 0, 0, 0, 0)
        resources.ApplyResources(Me.cmb_Data, "cmb_Data")
        Me.cmb_Data.Name = "cmb_Data"
        Me.cmb_Data.Value = New Date(2014, 3, 10, 0, 0, 0, 0)
        '
        'txt_PR1_konto
        '
        resources.ApplyResources(Me.txt_PR1_konto, "txt_PR1_konto")
        Me.txt_PR1_konto.Name = "txt_PR1_konto"
        Me.txt_PR1_konto.ReadOnly = True
        Me.txt_PR1_konto.TabStop = False
        '
        'txt_Faktura_BR
        '
        resources.ApplyResources(Me.txt_Faktura_BR, "txt_Faktura_BR")
        Me.txt_Faktura_BR.Name = "txt_Faktura_BR"
        '
        'txt_Dob_Emri
        '
        resources.ApplyResources(Me.txt_Dob_Emri, "txt_Dob_Emri")
        Me.txt_Dob_Emri.Name = "txt_Dob_Emri"
        Me.txt_Dob_Emri.ReadOnly = True
        Me.txt_Dob_Emri.TabStop = False
        '
        'txt_Dob_Konto
        '
        resources.ApplyResources(Me.txt_Dob_Konto, "txt_Dob_Konto")
        Me.txt_Dob_Konto.Name = "txt_Dob_Konto"
        Me.txt_Dob_Konto.ReadOnly = True
        Me.txt_Dob_Konto.TabStop = False
        '
        'txt_Br_Kalk
        '
        resources.ApplyResources(Me.txt_Br_Kalk, "txt_Br_Kalk")
        Me.txt_Br_Kalk.MaskInput = "nnnn"
        Me.txt_Br_Kalk.Name = "txt_Br_Kalk"
        Me.txt_Br_Kalk.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Br_Kalk.ReadOnly = True
        Me.txt_Br_Kalk.TabStop = False
        '
        'plateno_Opt_Box
        '
        Appearance22.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.plateno_Opt_Box.Appearance = Appearance22
        ValueListItem3.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem3, "ValueListItem3")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem4.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem4, "ValueListItem4")
        ValueListItem4.ForceApplyResources = ""
        Me.plateno_Opt_Box.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        resources.ApplyResources(Me.plateno_Opt_Box, "plateno_Opt_Box")
        Me.plateno_Opt_Box.Name = "plateno_Opt_Box"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'DG
        '
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle31
        resources.ApplyResources(Me.DG, "DG")
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column1, Me.Column2, Me.Column12, Me.Column3, Me.Column4, Me.Column23, Me.Column5, Me.Column6, Me.Column20, Me.Column28, Me.Column24, Me.Column18, Me.Column25, Me.Column15, Me.Column19, Me.Column7, Me.Column10, Me.Column26, Me.Column14, Me.Column11, Me.Column22, Me.Column8, Me.Column16, Me.Column17, Me.Column27, Me.art_Barcode, Me.art_CmimiFurnizues, Me.Art_CmimiShites, Me.Art_CmimiShumic, Me.Art_Sherbim, Me.Column9, Me.Column21})
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle33
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle34
        Me.DG.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        '
        'Column13
        '
        Me.Column13.FillWeight = 33.3003!
        resources.ApplyResources(Me.Column13, "Column13")
        Me.Column13.Name = "Column13"
        '
        'Column1
        '
        Me.Column1.FillWeight = 43.08253!
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.FillWeight = 52.66116!
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        '
        'Column12
        '
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Column3
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Format = "N2"
        DataGridViewCellStyle35.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle35
        Me.Column3.FillWeight = 62.04042!
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "N2"
        DataGridViewCellStyle36.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle36
        Me.Column4.FillWeight = 71.22449!
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        '
        'Column23
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "N2"
        DataGridViewCellStyle37.NullValue = Nothing
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle37
        resources.ApplyResources(Me.Column23, "Column23")
        Me.Column23.Name = "Column23"
        '
        'Column5
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "N2"
        DataGridViewCellStyle38.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle38
        Me.Column5.FillWeight = 80.21741!
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.Format = "N2"
        DataGridViewCellStyle39.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle39
        Me.Column6.FillWeight = 89.02318!
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column20
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Format = "N2"
        DataGridViewCellStyle40.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle40
        Me.Column20.FillWeight = 97.64565!
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        '
        'Column28
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column28.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Column28, "Column28")
        Me.Column28.Name = "Column28"
        Me.Column28.ReadOnly = True
        '
        'Column24
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Column24, "Column24")
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        '
        'Column18
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column18.FillWeight = 106.0887!
        resources.ApplyResources(Me.Column18, "Column18")
        Me.Column18.Name = "Column18"
        '
        'Column25
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column25, "Column25")
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        '
        'Column15
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'Column19
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.Column19, "Column19")
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        '
        'Column7
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column7.FillWeight = 114.356!
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column10
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column10.FillWeight = 122.4512!
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        '
        'Column26
        '
        resources.ApplyResources(Me.Column26, "Column26")
        Me.Column26.Name = "Column26"
        '
        'Column14
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column14.FillWeight = 130.378!
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        '
        'Column11
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column11.FillWeight = 138.1398!
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        '
        'Column22
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.Column22, "Column22")
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column8.FillWeight = 145.74!
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column16
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.Column17, "Column17")
        Me.Column17.Name = "Column17"
        '
        'Column27
        '
        resources.ApplyResources(Me.Column27, "Column27")
        Me.Column27.Name = "Column27"
        '
        'art_Barcode
        '
        resources.ApplyResources(Me.art_Barcode, "art_Barcode")
        Me.art_Barcode.Name = "art_Barcode"
        '
        'art_CmimiFurnizues
        '
        resources.ApplyResources(Me.art_CmimiFurnizues, "art_CmimiFurnizues")
        Me.art_CmimiFurnizues.Name = "art_CmimiFurnizues"
        '
        'Art_CmimiShites
        '
        resources.ApplyResources(Me.Art_CmimiShites, "Art_CmimiShites")
        Me.Art_CmimiShites.Name = "Art_CmimiShites"
        '
        'Art_CmimiShumic
        '
        resources.ApplyResources(Me.Art_CmimiShumic, "Art_CmimiShumic")
        Me.Art_CmimiShumic.Name = "Art_CmimiShumic"
        '
        'Art_Sherbim
        '
        resources.ApplyResources(Me.Art_Sherbim, "Art_Sherbim")
        Me.Art_Sherbim.Name = "Art_Sherbim"
        '
        'Column9
        '
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        '
        'Column21
        '
        resources.ApplyResources(Me.Column21, "Column21")
        Me.Column21.Name = "Column21"
        '
        'MatEX__Vlezni_Priemnici_Stavki
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.plateno_Opt_Box)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.txt_Pr1_Emri)
        Me.Controls.Add(Me.cmb_Data)
        Me.Controls.Add(Me.txt_PR1_konto)
        Me.Controls.Add(Me.txt_Faktura_BR)
        Me.Controls.Add(Me.txt_Dob_Emri)
        Me.Controls.Add(Me.txt_Dob_Konto)
        Me.Controls.Add(Me.txt_Br_Kalk)
        Me.Name = "MatEX__Vlezni_Priemnici_Stavki"
        Me.ShowIcon = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.Vkup_Osn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vkup_Osn18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRP_BOX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GRP_BOX.ResumeLayout(False)
        Me.GRP_BOX.PerformLayout()
        CType(Me.A_IznosDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a_CenaBezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Cena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_CenaSoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vkup_osn_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vred_BezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Nab_Vred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Dob_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Dob_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Br_Kalk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.plateno_Opt_Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
