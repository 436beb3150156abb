<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form


    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.Btn_Print = New Infragistics.Win.Misc.UltraButton()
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
        Me.Btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_o5 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_o18 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_osn18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_osn5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_tt5 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_tt18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Pr1_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_Data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txt_PR1_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Vlezen_18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Osnovica18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Nab_Vred = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_NabVred_BezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Vlezen_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_usluga_emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Faktura_BR = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Dob_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Dob_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_usluga_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Osnovica5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Iznos_Faktura_SoDDB = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Br_Kalk = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.vkup_Osn18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_VkupnoTroshoci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.Vkup_Osn5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Iznos_faktura_Bez_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.Vkup_osn_0 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_VkupTroshoci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.V_Planski_Razlika = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.V_Pro_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.V_Vkup_DDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Vkup_DDV10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.V_Vkup_DDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.V_Vkupno_Po_PlanskiCeni = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.Vkup_Osn10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.v_nabVredsoTrosh = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Osnsred = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.DG_Menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ПромениДеталиНаАртикалToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txt_Osnovica0 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Osnovica10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Vlezen_10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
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
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GRP_BOX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GRP_BOX.SuspendLayout()
        CType(Me.A_IznosDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a_CenaBezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Cena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_CenaSoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Vlezen_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osnovica18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Nab_Vred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_NabVred_BezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Vlezen_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_usluga_emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Dob_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Dob_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_usluga_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osnovica5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Iznos_Faktura_SoDDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Br_Kalk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vkup_Osn18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_VkupnoTroshoci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vkup_Osn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Iznos_faktura_Bez_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vkup_osn_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_VkupTroshoci, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.V_Planski_Razlika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Pro_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vkup_DDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vkup_DDV10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vkup_DDV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vkupno_Po_PlanskiCeni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vkup_Osn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v_nabVredsoTrosh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DG_Menu.SuspendLayout()
        CType(Me.txt_Osnovica0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osnovica10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Vlezen_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Otkazi
        '
        Appearance89.Image = My.Resources.Resources.Close_24
        Me.btn_Otkazi.Appearance = Appearance89
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_Otkazi.Location = New System.Drawing.Point(230, 156)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.Size = New System.Drawing.Size(144, 46)
        Me.btn_Otkazi.TabIndex = 61
        Me.btn_Otkazi.Text = "Откажи ESC"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Btn_Print
        '
        Appearance86.Image = My.Resources.Resources.F6_print_24
        Me.Btn_Print.Appearance = Appearance86
        Me.Btn_Print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.Btn_Print.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_Print.Location = New System.Drawing.Point(230, 56)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.Size = New System.Drawing.Size(144, 46)
        Me.Btn_Print.TabIndex = 62
        Me.Btn_Print.Text = "Штампај F5"
        Me.Btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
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
        Me.GRP_BOX.Location = New System.Drawing.Point(7, 10)
        Me.GRP_BOX.Name = "GRP_BOX"
        Me.GRP_BOX.Size = New System.Drawing.Size(217, 178)
        Me.GRP_BOX.TabIndex = 60
        Me.GRP_BOX.Text = "Пресметка на набавка  "
        '
        'UltraLabel29
        '
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance17
        Me.UltraLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel29.Location = New System.Drawing.Point(6, 15)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(182, 21)
        Me.UltraLabel29.TabIndex = 3
        Me.UltraLabel29.Text = "Набавна Вредност на стоки"
        '
        'A_IznosDDV
        '
        Me.A_IznosDDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_IznosDDV.Location = New System.Drawing.Point(104, 118)
        Me.A_IznosDDV.MaskInput = "-nnn,nnn.nn"
        Me.A_IznosDDV.Name = "A_IznosDDV"
        Me.A_IznosDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_IznosDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_IznosDDV.ReadOnly = True
        Me.A_IznosDDV.Size = New System.Drawing.Size(84, 21)
        Me.A_IznosDDV.TabIndex = 0
        Me.A_IznosDDV.TabStop = False
        '
        'a_CenaBezDDV
        '
        Me.a_CenaBezDDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.a_CenaBezDDV.Location = New System.Drawing.Point(104, 91)
        Me.a_CenaBezDDV.MaskInput = "-nnn,nnn.nn"
        Me.a_CenaBezDDV.Name = "a_CenaBezDDV"
        Me.a_CenaBezDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.a_CenaBezDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a_CenaBezDDV.ReadOnly = True
        Me.a_CenaBezDDV.Size = New System.Drawing.Size(84, 21)
        Me.a_CenaBezDDV.TabIndex = 0
        Me.a_CenaBezDDV.TabStop = False
        '
        'UltraLabel20
        '
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance7
        Me.UltraLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel20.Location = New System.Drawing.Point(6, 145)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(92, 21)
        Me.UltraLabel20.TabIndex = 3
        Me.UltraLabel20.Text = "Цена со ДДВ :"
        '
        'A_Rabat
        '
        Me.A_Rabat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Rabat.Location = New System.Drawing.Point(104, 64)
        Me.A_Rabat.MaskInput = "-nnn,nnn.nn"
        Me.A_Rabat.Name = "A_Rabat"
        Me.A_Rabat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Rabat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Rabat.ReadOnly = True
        Me.A_Rabat.Size = New System.Drawing.Size(84, 21)
        Me.A_Rabat.TabIndex = 0
        Me.A_Rabat.TabStop = False
        '
        'UltraLabel19
        '
        Appearance71.TextHAlignAsString = "Right"
        Appearance71.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance71
        Me.UltraLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel19.Location = New System.Drawing.Point(6, 118)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(92, 21)
        Me.UltraLabel19.TabIndex = 3
        Me.UltraLabel19.Text = "Износ на ДДВ :"
        '
        'A_Cena
        '
        Me.A_Cena.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Cena.Location = New System.Drawing.Point(104, 37)
        Me.A_Cena.MaskInput = "-nnn,nnn.nn"
        Me.A_Cena.Name = "A_Cena"
        Me.A_Cena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Cena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Cena.ReadOnly = True
        Me.A_Cena.Size = New System.Drawing.Size(84, 21)
        Me.A_Cena.TabIndex = 0
        Me.A_Cena.TabStop = False
        '
        'A_CenaSoDDV
        '
        Me.A_CenaSoDDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_CenaSoDDV.Location = New System.Drawing.Point(104, 145)
        Me.A_CenaSoDDV.MaskInput = "-nnn,nnn.nn"
        Me.A_CenaSoDDV.Name = "A_CenaSoDDV"
        Me.A_CenaSoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_CenaSoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_CenaSoDDV.ReadOnly = True
        Me.A_CenaSoDDV.Size = New System.Drawing.Size(84, 21)
        Me.A_CenaSoDDV.TabIndex = 0
        Me.A_CenaSoDDV.TabStop = False
        '
        'UltraLabel18
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance6
        Me.UltraLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel18.Location = New System.Drawing.Point(6, 91)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(92, 21)
        Me.UltraLabel18.TabIndex = 3
        Me.UltraLabel18.Text = "Цена без ДДВ :"
        '
        'UltraLabel17
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance10
        Me.UltraLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel17.Location = New System.Drawing.Point(6, 64)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(92, 21)
        Me.UltraLabel17.TabIndex = 3
        Me.UltraLabel17.Text = "Рабат :"
        '
        'UltraLabel16
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance9
        Me.UltraLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel16.Location = New System.Drawing.Point(6, 37)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(92, 21)
        Me.UltraLabel16.TabIndex = 3
        Me.UltraLabel16.Text = "Цена :"
        '
        'Btn_Snimi
        '
        Appearance85.Image = My.Resources.Resources.F9_incizo_24
        Me.Btn_Snimi.Appearance = Appearance85
        Me.Btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.Btn_Snimi.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_Snimi.Location = New System.Drawing.Point(230, 4)
        Me.Btn_Snimi.Name = "Btn_Snimi"
        Me.Btn_Snimi.Size = New System.Drawing.Size(144, 46)
        Me.Btn_Snimi.TabIndex = 63
        Me.Btn_Snimi.Text = "Сними F9"
        Me.Btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel31
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance2
        Me.UltraLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel31.Location = New System.Drawing.Point(1030, 58)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(83, 24)
        Me.UltraLabel31.TabIndex = 42
        Me.UltraLabel31.Text = "Фактура број :"
        '
        'UltraLabel3
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance5
        Me.UltraLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(1009, 6)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(100, 24)
        Me.UltraLabel3.TabIndex = 41
        Me.UltraLabel3.Text = "Датум :"
        '
        'UltraLabel32
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel32.Appearance = Appearance3
        Me.UltraLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel32.Location = New System.Drawing.Point(13, 55)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(125, 21)
        Me.UltraLabel32.TabIndex = 45
        Me.UltraLabel32.Text = "Трошоци :"
        '
        'UltraLabel2
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance4
        Me.UltraLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(13, 9)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(125, 24)
        Me.UltraLabel2.TabIndex = 44
        Me.UltraLabel2.Text = "Орган. Единица :"
        '
        'lbl_o5
        '
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lbl_o5.Appearance = Appearance14
        Me.lbl_o5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_o5.Location = New System.Drawing.Point(516, 55)
        Me.lbl_o5.Name = "lbl_o5"
        Me.lbl_o5.Size = New System.Drawing.Size(116, 21)
        Me.lbl_o5.TabIndex = 37
        Me.lbl_o5.Text = "Основица 5 % :"
        '
        'lbl_o18
        '
        Appearance24.TextHAlignAsString = "Right"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lbl_o18.Appearance = Appearance24
        Me.lbl_o18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_o18.Location = New System.Drawing.Point(516, 102)
        Me.lbl_o18.Name = "lbl_o18"
        Me.lbl_o18.Size = New System.Drawing.Size(116, 21)
        Me.lbl_o18.TabIndex = 36
        Me.lbl_o18.Text = "Основица 18 % :"
        '
        'lbl_osn18
        '
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lbl_osn18.Appearance = Appearance15
        Me.lbl_osn18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_osn18.Location = New System.Drawing.Point(634, 139)
        Me.lbl_osn18.Name = "lbl_osn18"
        Me.lbl_osn18.Size = New System.Drawing.Size(111, 21)
        Me.lbl_osn18.TabIndex = 35
        Me.lbl_osn18.Text = "Вк. Основ. 18 % :"
        '
        'UltraLabel34
        '
        Appearance25.TextHAlignAsString = "Right"
        Appearance25.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance25
        Me.UltraLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(374, 33)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(142, 21)
        Me.UltraLabel34.TabIndex = 40
        Me.UltraLabel34.Text = " Трошоци :"
        '
        'UltraLabel15
        '
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance20
        Me.UltraLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel15.Location = New System.Drawing.Point(631, 29)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(114, 21)
        Me.UltraLabel15.TabIndex = 38
        Me.UltraLabel15.Text = "Вкупно :"
        '
        'lbl_osn5
        '
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lbl_osn5.Appearance = Appearance38
        Me.lbl_osn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_osn5.Location = New System.Drawing.Point(634, 84)
        Me.lbl_osn5.Name = "lbl_osn5"
        Me.lbl_osn5.Size = New System.Drawing.Size(111, 21)
        Me.lbl_osn5.TabIndex = 55
        Me.lbl_osn5.Text = "Вк. Основ. 5 % :"
        '
        'UltraLabel12
        '
        Appearance47.TextHAlignAsString = "Right"
        Appearance47.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance47
        Me.UltraLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(631, 3)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(114, 21)
        Me.UltraLabel12.TabIndex = 57
        Me.UltraLabel12.Text = "Вкупна набавна вредност :"
        '
        'UltraLabel10
        '
        Appearance37.TextHAlignAsString = "Right"
        Appearance37.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance37
        Me.UltraLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(374, 139)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(142, 21)
        Me.UltraLabel10.TabIndex = 56
        Me.UltraLabel10.Text = "Рабат :"
        '
        'UltraLabel9
        '
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance39
        Me.UltraLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(374, 112)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(142, 21)
        Me.UltraLabel9.TabIndex = 49
        Me.UltraLabel9.Text = "Набавна Вредност без ДДВ :"
        '
        'lbl_tt5
        '
        Appearance48.TextHAlignAsString = "Right"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lbl_tt5.Appearance = Appearance48
        Me.lbl_tt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tt5.Location = New System.Drawing.Point(768, 55)
        Me.lbl_tt5.Name = "lbl_tt5"
        Me.lbl_tt5.Size = New System.Drawing.Size(101, 24)
        Me.lbl_tt5.TabIndex = 48
        Me.lbl_tt5.Text = "Вл. ДДВ 5 % :"
        '
        'lbl_tt18
        '
        Appearance84.TextHAlignAsString = "Right"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lbl_tt18.Appearance = Appearance84
        Me.lbl_tt18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tt18.Location = New System.Drawing.Point(768, 101)
        Me.lbl_tt18.Name = "lbl_tt18"
        Me.lbl_tt18.Size = New System.Drawing.Size(101, 24)
        Me.lbl_tt18.TabIndex = 47
        Me.lbl_tt18.Text = "Вл. ДДВ 18 % :"
        '
        'UltraLabel1
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(356, 81)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel1.TabIndex = 52
        Me.UltraLabel1.Text = "Бр.Док. :"
        '
        'UltraLabel27
        '
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance8
        Me.UltraLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel27.Location = New System.Drawing.Point(516, 6)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(116, 24)
        Me.UltraLabel27.TabIndex = 43
        Me.UltraLabel27.Text = "Износ по фактура :"
        '
        'UltraLabel5
        '
        Appearance40.TextHAlignAsString = "Right"
        Appearance40.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance40
        Me.UltraLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(751, 7)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(118, 21)
        Me.UltraLabel5.TabIndex = 50
        Me.UltraLabel5.Text = "Износ без ДДВ  :"
        '
        'UltraLabel4
        '
        Appearance41.TextHAlignAsString = "Right"
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance41
        Me.UltraLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(46, 31)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(92, 24)
        Me.UltraLabel4.TabIndex = 51
        Me.UltraLabel4.Text = "Добавувач :"
        '
        'txt_Pr1_Emri
        '
        Me.txt_Pr1_Emri.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pr1_Emri.Location = New System.Drawing.Point(220, 9)
        Me.txt_Pr1_Emri.Name = "txt_Pr1_Emri"
        Me.txt_Pr1_Emri.ReadOnly = True
        Me.txt_Pr1_Emri.Size = New System.Drawing.Size(290, 21)
        Me.txt_Pr1_Emri.TabIndex = 33
        Me.txt_Pr1_Emri.TabStop = False
        '
        'cmb_Data
        '
        Me.cmb_Data.DateTime = New Date(2014, 3, 10, 0, 0, 0, 0)
        Me.cmb_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Data.Location = New System.Drawing.Point(1009, 31)
        Me.cmb_Data.Name = "cmb_Data"
        Me.cmb_Data.Size = New System.Drawing.Size(100, 21)
        Me.cmb_Data.TabIndex = 34
        Me.cmb_Data.Value = New Date(2014, 3, 10, 0, 0, 0, 0)
        '
        'txt_PR1_konto
        '
        Me.txt_PR1_konto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PR1_konto.Location = New System.Drawing.Point(144, 9)
        Me.txt_PR1_konto.Name = "txt_PR1_konto"
        Me.txt_PR1_konto.ReadOnly = True
        Me.txt_PR1_konto.Size = New System.Drawing.Size(70, 21)
        Me.txt_PR1_konto.TabIndex = 26
        Me.txt_PR1_konto.TabStop = False
        '
        'txt_Vlezen_18
        '
        Me.txt_Vlezen_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vlezen_18.Location = New System.Drawing.Point(875, 102)
        Me.txt_Vlezen_18.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Vlezen_18.Name = "txt_Vlezen_18"
        Me.txt_Vlezen_18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Vlezen_18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Vlezen_18.ReadOnly = True
        Me.txt_Vlezen_18.Size = New System.Drawing.Size(85, 21)
        Me.txt_Vlezen_18.TabIndex = 13
        Me.txt_Vlezen_18.TabStop = False
        '
        'txt_Osnovica18
        '
        Me.txt_Osnovica18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Osnovica18.Location = New System.Drawing.Point(638, 102)
        Me.txt_Osnovica18.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Osnovica18.Name = "txt_Osnovica18"
        Me.txt_Osnovica18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Osnovica18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Osnovica18.ReadOnly = True
        Me.txt_Osnovica18.Size = New System.Drawing.Size(100, 21)
        Me.txt_Osnovica18.TabIndex = 15
        Me.txt_Osnovica18.TabStop = False
        '
        'V_Nab_Vred
        '
        Me.V_Nab_Vred.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.V_Nab_Vred.Location = New System.Drawing.Point(751, 3)
        Me.V_Nab_Vred.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Nab_Vred.Name = "V_Nab_Vred"
        Me.V_Nab_Vred.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Nab_Vred.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Nab_Vred.ReadOnly = True
        Me.V_Nab_Vred.Size = New System.Drawing.Size(103, 21)
        Me.V_Nab_Vred.TabIndex = 8
        Me.V_Nab_Vred.TabStop = False
        '
        'V_Rabat
        '
        Me.V_Rabat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.V_Rabat.Location = New System.Drawing.Point(522, 139)
        Me.V_Rabat.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Rabat.Name = "V_Rabat"
        Me.V_Rabat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Rabat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Rabat.ReadOnly = True
        Me.V_Rabat.Size = New System.Drawing.Size(103, 21)
        Me.V_Rabat.TabIndex = 7
        Me.V_Rabat.TabStop = False
        '
        'V_NabVred_BezDDV
        '
        Me.V_NabVred_BezDDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.V_NabVred_BezDDV.Location = New System.Drawing.Point(522, 112)
        Me.V_NabVred_BezDDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_NabVred_BezDDV.Name = "V_NabVred_BezDDV"
        Me.V_NabVred_BezDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_NabVred_BezDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_NabVred_BezDDV.ReadOnly = True
        Me.V_NabVred_BezDDV.Size = New System.Drawing.Size(103, 21)
        Me.V_NabVred_BezDDV.TabIndex = 9
        Me.V_NabVred_BezDDV.TabStop = False
        '
        'txt_Vlezen_5
        '
        Me.txt_Vlezen_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vlezen_5.Location = New System.Drawing.Point(875, 55)
        Me.txt_Vlezen_5.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Vlezen_5.Name = "txt_Vlezen_5"
        Me.txt_Vlezen_5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Vlezen_5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Vlezen_5.ReadOnly = True
        Me.txt_Vlezen_5.Size = New System.Drawing.Size(85, 21)
        Me.txt_Vlezen_5.TabIndex = 11
        Me.txt_Vlezen_5.TabStop = False
        '
        'V_Vkupno
        '
        Me.V_Vkupno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.V_Vkupno.Location = New System.Drawing.Point(751, 31)
        Me.V_Vkupno.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vkupno.Name = "V_Vkupno"
        Me.V_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vkupno.ReadOnly = True
        Me.V_Vkupno.Size = New System.Drawing.Size(103, 21)
        Me.V_Vkupno.TabIndex = 10
        Me.V_Vkupno.TabStop = False
        '
        'txt_usluga_emri
        '
        Me.txt_usluga_emri.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_usluga_emri.Location = New System.Drawing.Point(220, 55)
        Me.txt_usluga_emri.Name = "txt_usluga_emri"
        Me.txt_usluga_emri.ReadOnly = True
        Me.txt_usluga_emri.Size = New System.Drawing.Size(290, 21)
        Me.txt_usluga_emri.TabIndex = 27
        Me.txt_usluga_emri.TabStop = False
        '
        'txt_Faktura_BR
        '
        Me.txt_Faktura_BR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Faktura_BR.Location = New System.Drawing.Point(998, 84)
        Me.txt_Faktura_BR.Name = "txt_Faktura_BR"
        Me.txt_Faktura_BR.Size = New System.Drawing.Size(134, 21)
        Me.txt_Faktura_BR.TabIndex = 32
        '
        'txt_Dob_Emri
        '
        Me.txt_Dob_Emri.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Dob_Emri.Location = New System.Drawing.Point(220, 32)
        Me.txt_Dob_Emri.Name = "txt_Dob_Emri"
        Me.txt_Dob_Emri.ReadOnly = True
        Me.txt_Dob_Emri.Size = New System.Drawing.Size(290, 21)
        Me.txt_Dob_Emri.TabIndex = 29
        Me.txt_Dob_Emri.TabStop = False
        '
        'txt_Dob_Konto
        '
        Me.txt_Dob_Konto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Dob_Konto.Location = New System.Drawing.Point(144, 32)
        Me.txt_Dob_Konto.Name = "txt_Dob_Konto"
        Me.txt_Dob_Konto.ReadOnly = True
        Me.txt_Dob_Konto.Size = New System.Drawing.Size(70, 21)
        Me.txt_Dob_Konto.TabIndex = 30
        Me.txt_Dob_Konto.TabStop = False
        '
        'txt_usluga_Konto
        '
        Me.txt_usluga_Konto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_usluga_Konto.Location = New System.Drawing.Point(144, 55)
        Me.txt_usluga_Konto.Name = "txt_usluga_Konto"
        Me.txt_usluga_Konto.ReadOnly = True
        Me.txt_usluga_Konto.Size = New System.Drawing.Size(70, 21)
        Me.txt_usluga_Konto.TabIndex = 31
        Me.txt_usluga_Konto.TabStop = False
        '
        'txt_Osnovica5
        '
        Me.txt_Osnovica5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Osnovica5.Location = New System.Drawing.Point(638, 54)
        Me.txt_Osnovica5.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Osnovica5.Name = "txt_Osnovica5"
        Me.txt_Osnovica5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Osnovica5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Osnovica5.ReadOnly = True
        Me.txt_Osnovica5.Size = New System.Drawing.Size(100, 21)
        Me.txt_Osnovica5.TabIndex = 23
        Me.txt_Osnovica5.TabStop = False
        '
        'txt_Iznos_Faktura_SoDDB
        '
        Me.txt_Iznos_Faktura_SoDDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Iznos_Faktura_SoDDB.Location = New System.Drawing.Point(638, 6)
        Me.txt_Iznos_Faktura_SoDDB.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Iznos_Faktura_SoDDB.Name = "txt_Iznos_Faktura_SoDDB"
        Me.txt_Iznos_Faktura_SoDDB.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Iznos_Faktura_SoDDB.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Iznos_Faktura_SoDDB.ReadOnly = True
        Me.txt_Iznos_Faktura_SoDDB.Size = New System.Drawing.Size(100, 21)
        Me.txt_Iznos_Faktura_SoDDB.TabIndex = 19
        Me.txt_Iznos_Faktura_SoDDB.TabStop = False
        '
        'txt_Br_Kalk
        '
        Me.txt_Br_Kalk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Br_Kalk.Location = New System.Drawing.Point(451, 81)
        Me.txt_Br_Kalk.MaskInput = "nnnn"
        Me.txt_Br_Kalk.Name = "txt_Br_Kalk"
        Me.txt_Br_Kalk.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Br_Kalk.ReadOnly = True
        Me.txt_Br_Kalk.Size = New System.Drawing.Size(59, 21)
        Me.txt_Br_Kalk.TabIndex = 24
        Me.txt_Br_Kalk.TabStop = False
        '
        'vkup_Osn18
        '
        Me.vkup_Osn18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.vkup_Osn18.Location = New System.Drawing.Point(751, 139)
        Me.vkup_Osn18.MaskInput = "-nnn,nnn,nnn.nn"
        Me.vkup_Osn18.Name = "vkup_Osn18"
        Me.vkup_Osn18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.vkup_Osn18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.vkup_Osn18.ReadOnly = True
        Me.vkup_Osn18.Size = New System.Drawing.Size(103, 21)
        Me.vkup_Osn18.TabIndex = 18
        Me.vkup_Osn18.TabStop = False
        '
        'V_VkupnoTroshoci
        '
        Me.V_VkupnoTroshoci.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.V_VkupnoTroshoci.Location = New System.Drawing.Point(522, 31)
        Me.V_VkupnoTroshoci.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_VkupnoTroshoci.Name = "V_VkupnoTroshoci"
        Me.V_VkupnoTroshoci.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_VkupnoTroshoci.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_VkupnoTroshoci.ReadOnly = True
        Me.V_VkupnoTroshoci.Size = New System.Drawing.Size(103, 21)
        Me.V_VkupnoTroshoci.TabIndex = 14
        Me.V_VkupnoTroshoci.TabStop = False
        '
        'Vkup_Osn5
        '
        Me.Vkup_Osn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Vkup_Osn5.Location = New System.Drawing.Point(751, 84)
        Me.Vkup_Osn5.MaskInput = "-nnn,nnn,nnn.nn"
        Me.Vkup_Osn5.Name = "Vkup_Osn5"
        Me.Vkup_Osn5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.Vkup_Osn5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Vkup_Osn5.ReadOnly = True
        Me.Vkup_Osn5.Size = New System.Drawing.Size(103, 21)
        Me.Vkup_Osn5.TabIndex = 20
        Me.Vkup_Osn5.TabStop = False
        '
        'txt_Iznos_faktura_Bez_DDV
        '
        Me.txt_Iznos_faktura_Bez_DDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Iznos_faktura_Bez_DDV.Location = New System.Drawing.Point(875, 6)
        Me.txt_Iznos_faktura_Bez_DDV.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Iznos_faktura_Bez_DDV.Name = "txt_Iznos_faktura_Bez_DDV"
        Me.txt_Iznos_faktura_Bez_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Iznos_faktura_Bez_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Iznos_faktura_Bez_DDV.ReadOnly = True
        Me.txt_Iznos_faktura_Bez_DDV.Size = New System.Drawing.Size(85, 21)
        Me.txt_Iznos_faktura_Bez_DDV.TabIndex = 21
        Me.txt_Iznos_faktura_Bez_DDV.TabStop = False
        '
        'Vkup_osn_0
        '
        Me.Vkup_osn_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Vkup_osn_0.Location = New System.Drawing.Point(751, 57)
        Me.Vkup_osn_0.MaskInput = "-nnn,nnn,nnn.nn"
        Me.Vkup_osn_0.Name = "Vkup_osn_0"
        Me.Vkup_osn_0.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.Vkup_osn_0.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Vkup_osn_0.ReadOnly = True
        Me.Vkup_osn_0.Size = New System.Drawing.Size(103, 21)
        Me.Vkup_osn_0.TabIndex = 18
        Me.Vkup_osn_0.TabStop = False
        '
        'UltraLabel6
        '
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance11
        Me.UltraLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(634, 57)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(111, 21)
        Me.UltraLabel6.TabIndex = 35
        Me.UltraLabel6.Text = "Вк. Основ. 0 % :"
        '
        'txt_VkupTroshoci
        '
        Me.txt_VkupTroshoci.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_VkupTroshoci.Location = New System.Drawing.Point(250, 82)
        Me.txt_VkupTroshoci.MaskInput = "-nnn,nnn,nnn"
        Me.txt_VkupTroshoci.Name = "txt_VkupTroshoci"
        Me.txt_VkupTroshoci.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_VkupTroshoci.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_VkupTroshoci.ReadOnly = True
        Me.txt_VkupTroshoci.Size = New System.Drawing.Size(100, 21)
        Me.txt_VkupTroshoci.TabIndex = 15
        Me.txt_VkupTroshoci.TabStop = False
        '
        'UltraLabel7
        '
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance12
        Me.UltraLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(39, 81)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(205, 24)
        Me.UltraLabel7.TabIndex = 36
        Me.UltraLabel7.Text = "Вкупно трошоци во цена на чинење :"
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Planski_Razlika)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel23)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Pro_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel21)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vkup_DDV18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vkup_DDV10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel22)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vkup_DDV5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel13)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel14)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vkupno_Po_PlanskiCeni)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel11)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Snimi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Vkup_Osn10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Vkup_Osn5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Otkazi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.v_nabVredsoTrosh)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_VkupnoTroshoci)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Osnsred)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Print)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.vkup_Osn18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.GRP_BOX)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Vkup_osn_0)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_NabVred_BezDDV)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Rabat)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Nab_Vred)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel24)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel12)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_osn5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel15)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_osn18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel34)
        Me.UltraPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 496)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(1146, 205)
        Me.UltraPanel1.TabIndex = 65
        '
        'V_Planski_Razlika
        '
        Me.V_Planski_Razlika.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.V_Planski_Razlika.Location = New System.Drawing.Point(522, 85)
        Me.V_Planski_Razlika.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Planski_Razlika.Name = "V_Planski_Razlika"
        Me.V_Planski_Razlika.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Planski_Razlika.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Planski_Razlika.ReadOnly = True
        Me.V_Planski_Razlika.Size = New System.Drawing.Size(103, 21)
        Me.V_Planski_Razlika.TabIndex = 84
        Me.V_Planski_Razlika.TabStop = False
        '
        'UltraLabel23
        '
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel23.Appearance = Appearance13
        Me.UltraLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel23.Location = New System.Drawing.Point(374, 87)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(142, 21)
        Me.UltraLabel23.TabIndex = 85
        Me.UltraLabel23.Text = "Вкупно  разлика :"
        '
        'V_Pro_Vkupno
        '
        Me.V_Pro_Vkupno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.V_Pro_Vkupno.Location = New System.Drawing.Point(1031, 139)
        Me.V_Pro_Vkupno.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Pro_Vkupno.Name = "V_Pro_Vkupno"
        Me.V_Pro_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Pro_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Pro_Vkupno.ReadOnly = True
        Me.V_Pro_Vkupno.Size = New System.Drawing.Size(103, 21)
        Me.V_Pro_Vkupno.TabIndex = 80
        Me.V_Pro_Vkupno.TabStop = False
        '
        'UltraLabel21
        '
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance16
        Me.UltraLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel21.Location = New System.Drawing.Point(914, 139)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(111, 21)
        Me.UltraLabel21.TabIndex = 83
        Me.UltraLabel21.Text = "Про. ВКУПНО :"
        '
        'V_Vkup_DDV18
        '
        Me.V_Vkup_DDV18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.V_Vkup_DDV18.Location = New System.Drawing.Point(1031, 57)
        Me.V_Vkup_DDV18.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vkup_DDV18.Name = "V_Vkup_DDV18"
        Me.V_Vkup_DDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vkup_DDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vkup_DDV18.ReadOnly = True
        Me.V_Vkup_DDV18.Size = New System.Drawing.Size(103, 21)
        Me.V_Vkup_DDV18.TabIndex = 67
        Me.V_Vkup_DDV18.TabStop = False
        '
        'V_Vkup_DDV10
        '
        Me.V_Vkup_DDV10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.V_Vkup_DDV10.Location = New System.Drawing.Point(1031, 30)
        Me.V_Vkup_DDV10.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vkup_DDV10.Name = "V_Vkup_DDV10"
        Me.V_Vkup_DDV10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vkup_DDV10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vkup_DDV10.ReadOnly = True
        Me.V_Vkup_DDV10.Size = New System.Drawing.Size(103, 21)
        Me.V_Vkup_DDV10.TabIndex = 66
        Me.V_Vkup_DDV10.TabStop = False
        '
        'UltraLabel22
        '
        Appearance26.TextHAlignAsString = "Right"
        Appearance26.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance26
        Me.UltraLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel22.Location = New System.Drawing.Point(914, 30)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(111, 21)
        Me.UltraLabel22.TabIndex = 69
        Me.UltraLabel22.Text = "ДДВ 10 % :"
        '
        'V_Vkup_DDV5
        '
        Me.V_Vkup_DDV5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.V_Vkup_DDV5.Location = New System.Drawing.Point(1031, 3)
        Me.V_Vkup_DDV5.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vkup_DDV5.Name = "V_Vkup_DDV5"
        Me.V_Vkup_DDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vkup_DDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vkup_DDV5.ReadOnly = True
        Me.V_Vkup_DDV5.Size = New System.Drawing.Size(103, 21)
        Me.V_Vkup_DDV5.TabIndex = 66
        Me.V_Vkup_DDV5.TabStop = False
        '
        'UltraLabel13
        '
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance27
        Me.UltraLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel13.Location = New System.Drawing.Point(914, 3)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(111, 21)
        Me.UltraLabel13.TabIndex = 69
        Me.UltraLabel13.Text = "ДДВ 5 % :"
        '
        'UltraLabel14
        '
        Appearance77.TextHAlignAsString = "Right"
        Appearance77.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance77
        Me.UltraLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel14.Location = New System.Drawing.Point(914, 57)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(111, 21)
        Me.UltraLabel14.TabIndex = 68
        Me.UltraLabel14.Text = "ДДВ 18 % :"
        '
        'V_Vkupno_Po_PlanskiCeni
        '
        Me.V_Vkupno_Po_PlanskiCeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.V_Vkupno_Po_PlanskiCeni.Location = New System.Drawing.Point(522, 58)
        Me.V_Vkupno_Po_PlanskiCeni.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vkupno_Po_PlanskiCeni.Name = "V_Vkupno_Po_PlanskiCeni"
        Me.V_Vkupno_Po_PlanskiCeni.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vkupno_Po_PlanskiCeni.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vkupno_Po_PlanskiCeni.ReadOnly = True
        Me.V_Vkupno_Po_PlanskiCeni.Size = New System.Drawing.Size(103, 21)
        Me.V_Vkupno_Po_PlanskiCeni.TabIndex = 64
        Me.V_Vkupno_Po_PlanskiCeni.TabStop = False
        '
        'UltraLabel11
        '
        Appearance42.TextHAlignAsString = "Right"
        Appearance42.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance42
        Me.UltraLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel11.Location = New System.Drawing.Point(374, 60)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(142, 21)
        Me.UltraLabel11.TabIndex = 65
        Me.UltraLabel11.Text = "Вкупно плански цени :"
        '
        'Vkup_Osn10
        '
        Me.Vkup_Osn10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Vkup_Osn10.Location = New System.Drawing.Point(751, 111)
        Me.Vkup_Osn10.MaskInput = "-nnn,nnn,nnn.nn"
        Me.Vkup_Osn10.Name = "Vkup_Osn10"
        Me.Vkup_Osn10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.Vkup_Osn10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Vkup_Osn10.ReadOnly = True
        Me.Vkup_Osn10.Size = New System.Drawing.Size(103, 21)
        Me.Vkup_Osn10.TabIndex = 20
        Me.Vkup_Osn10.TabStop = False
        '
        'v_nabVredsoTrosh
        '
        Me.v_nabVredsoTrosh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.v_nabVredsoTrosh.Location = New System.Drawing.Point(522, 6)
        Me.v_nabVredsoTrosh.MaskInput = "-nnn,nnn,nnn.nn"
        Me.v_nabVredsoTrosh.Name = "v_nabVredsoTrosh"
        Me.v_nabVredsoTrosh.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.v_nabVredsoTrosh.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.v_nabVredsoTrosh.ReadOnly = True
        Me.v_nabVredsoTrosh.Size = New System.Drawing.Size(103, 21)
        Me.v_nabVredsoTrosh.TabIndex = 14
        Me.v_nabVredsoTrosh.TabStop = False
        '
        'btn_Osnsred
        '
        Me.btn_Osnsred.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_Osnsred.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_Osnsred.Location = New System.Drawing.Point(230, 111)
        Me.btn_Osnsred.Name = "btn_Osnsred"
        Me.btn_Osnsred.Size = New System.Drawing.Size(144, 39)
        Me.btn_Osnsred.TabIndex = 62
        Me.btn_Osnsred.Text = "Додади во Основни средства"
        Me.btn_Osnsred.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel24
        '
        Appearance52.TextHAlignAsString = "Right"
        Appearance52.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance52
        Me.UltraLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel24.Location = New System.Drawing.Point(634, 111)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(111, 21)
        Me.UltraLabel24.TabIndex = 55
        Me.UltraLabel24.Text = "Вк. Основ. 10 % :"
        '
        'UltraLabel8
        '
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance21
        Me.UltraLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(374, 10)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(142, 21)
        Me.UltraLabel8.TabIndex = 40
        Me.UltraLabel8.Text = "Пресметана набавна вред со трошоци :"
        '
        'DG_Menu
        '
        Me.DG_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПромениДеталиНаАртикалToolStripMenuItem})
        Me.DG_Menu.Name = "DG_Menu"
        Me.DG_Menu.Size = New System.Drawing.Size(201, 26)
        '
        'ПромениДеталиНаАртикалToolStripMenuItem
        '
        Me.ПромениДеталиНаАртикалToolStripMenuItem.Name = "ПромениДеталиНаАртикалToolStripMenuItem"
        Me.ПромениДеталиНаАртикалToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ПромениДеталиНаАртикалToolStripMenuItem.Text = "Промени детали на Артикал"
        '
        'txt_Osnovica0
        '
        Me.txt_Osnovica0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Osnovica0.Location = New System.Drawing.Point(638, 30)
        Me.txt_Osnovica0.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Osnovica0.Name = "txt_Osnovica0"
        Me.txt_Osnovica0.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Osnovica0.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Osnovica0.ReadOnly = True
        Me.txt_Osnovica0.Size = New System.Drawing.Size(100, 21)
        Me.txt_Osnovica0.TabIndex = 23
        Me.txt_Osnovica0.TabStop = False
        '
        'UltraLabel25
        '
        Appearance54.TextHAlignAsString = "Right"
        Appearance54.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance54
        Me.UltraLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel25.Location = New System.Drawing.Point(516, 30)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(116, 22)
        Me.UltraLabel25.TabIndex = 37
        Me.UltraLabel25.Text = "Основица 0 % :"
        '
        'txt_Osnovica10
        '
        Me.txt_Osnovica10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Osnovica10.Location = New System.Drawing.Point(638, 78)
        Me.txt_Osnovica10.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Osnovica10.Name = "txt_Osnovica10"
        Me.txt_Osnovica10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Osnovica10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Osnovica10.ReadOnly = True
        Me.txt_Osnovica10.Size = New System.Drawing.Size(100, 21)
        Me.txt_Osnovica10.TabIndex = 23
        Me.txt_Osnovica10.TabStop = False
        '
        'UltraLabel30
        '
        Appearance56.TextHAlignAsString = "Right"
        Appearance56.TextVAlignAsString = "Middle"
        Me.UltraLabel30.Appearance = Appearance56
        Me.UltraLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel30.Location = New System.Drawing.Point(516, 78)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(116, 21)
        Me.UltraLabel30.TabIndex = 37
        Me.UltraLabel30.Text = "Основица 10 % :"
        '
        'txt_Vlezen_10
        '
        Me.txt_Vlezen_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vlezen_10.Location = New System.Drawing.Point(875, 78)
        Me.txt_Vlezen_10.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Vlezen_10.Name = "txt_Vlezen_10"
        Me.txt_Vlezen_10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Vlezen_10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Vlezen_10.ReadOnly = True
        Me.txt_Vlezen_10.Size = New System.Drawing.Size(85, 21)
        Me.txt_Vlezen_10.TabIndex = 13
        Me.txt_Vlezen_10.TabStop = False
        '
        'UltraLabel33
        '
        Appearance53.TextHAlignAsString = "Right"
        Appearance53.TextVAlignAsString = "Middle"
        Me.UltraLabel33.Appearance = Appearance53
        Me.UltraLabel33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel33.Location = New System.Drawing.Point(768, 77)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(101, 24)
        Me.UltraLabel33.TabIndex = 47
        Me.UltraLabel33.Text = "Вл. ДДВ 10 % :"
        '
        'DG
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column1, Me.Column2, Me.Column12, Me.Column3, Me.Column4, Me.Column23, Me.Column5, Me.Column6, Me.Column20, Me.Column28, Me.Column24, Me.Column18, Me.Column25, Me.Column15, Me.Column19, Me.Column7, Me.Column10, Me.Column26, Me.Column14, Me.Column11, Me.Column22, Me.Column8, Me.Column16, Me.Column17, Me.Column27, Me.art_Barcode, Me.art_CmimiFurnizues, Me.Art_CmimiShites, Me.Art_CmimiShumic, Me.Art_Sherbim, Me.Column9, Me.Column21, Me.Column29, Me.Column30, Me.Column31, Me.Column32, Me.Column33, Me.Column34})
        Me.DG.ContextMenuStrip = Me.DG_Menu
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle8
        Me.DG.Location = New System.Drawing.Point(12, 131)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DG.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG.Size = New System.Drawing.Size(1120, 359)
        Me.DG.TabIndex = 64
        '
        'Column13
        '
        Me.Column13.FillWeight = 33.3003!
        Me.Column13.HeaderText = ""
        Me.Column13.Name = "Column13"
        Me.Column13.Visible = False
        Me.Column13.Width = 30
        '
        'Column1
        '
        Me.Column1.FillWeight = 43.08253!
        Me.Column1.HeaderText = "Шифра"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 55
        '
        'Column2
        '
        Me.Column2.FillWeight = 52.66116!
        Me.Column2.HeaderText = "Назив"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 140
        '
        'Column12
        '
        Me.Column12.HeaderText = "Ед. Мера"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Width = 60
        '
        'Column3
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column3.FillWeight = 62.04042!
        Me.Column3.HeaderText = "Коли чина"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 55
        '
        'Column4
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column4.FillWeight = 71.22449!
        Me.Column4.HeaderText = "Цена без ДДВ"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 65
        '
        'Column23
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column23.HeaderText = "Цена со ДДВ"
        Me.Column23.Name = "Column23"
        Me.Column23.Width = 65
        '
        'Column5
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column5.FillWeight = 80.21741!
        Me.Column5.HeaderText = "% Рабат"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 45
        '
        'Column6
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column6.FillWeight = 89.02318!
        Me.Column6.HeaderText = "ден Рабат"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 65
        '
        'Column20
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column20.FillWeight = 97.64565!
        Me.Column20.HeaderText = "Един. Цена без ДДВ"
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        Me.Column20.Width = 80
        '
        'Column28
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.Column28.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column28.HeaderText = "Трошоци"
        Me.Column28.Name = "Column28"
        Me.Column28.ReadOnly = True
        Me.Column28.Width = 65
        '
        'Column24
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column24.HeaderText = "Един цена со вк. Трош."
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        Me.Column24.Width = 80
        '
        'Column18
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column18.FillWeight = 106.0887!
        Me.Column18.HeaderText = "Износ без ДДВ"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 90
        '
        'Column25
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column25.HeaderText = "Износ без ДДВ со вк. Трош."
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        Me.Column25.Width = 90
        '
        'Column15
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column15.HeaderText = "ДДВ Един. цена Влезен"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Width = 90
        '
        'Column19
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column19.HeaderText = "ДДВ износ Влезен"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.Width = 90
        '
        'Column7
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column7.FillWeight = 114.356!
        Me.Column7.HeaderText = "Стапка на ДДВ %"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 40
        '
        'Column10
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column10.FillWeight = 122.4512!
        Me.Column10.HeaderText = "Маржа %"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 60
        '
        'Column26
        '
        Me.Column26.HeaderText = "Маржа Ден"
        Me.Column26.Name = "Column26"
        Me.Column26.Visible = False
        '
        'Column14
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column14.FillWeight = 130.378!
        Me.Column14.HeaderText = "Продажна цена без ДДВ"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 90
        '
        'Column11
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column11.FillWeight = 138.1398!
        Me.Column11.HeaderText = "Продажна цена со ДДВ"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 90
        '
        'Column22
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column22.HeaderText = "Продазен износ без ДДВ"
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column8.FillWeight = 145.74!
        Me.Column8.HeaderText = "Продажен износ со ДДВ"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 90
        '
        'Column16
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column16.HeaderText = "ДДВ един. цена излезен"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 90
        '
        'Column17
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column17.HeaderText = "ДДВ износ - Излезен"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 90
        '
        'Column27
        '
        Me.Column27.HeaderText = "ФИД"
        Me.Column27.Name = "Column27"
        Me.Column27.Visible = False
        '
        'art_Barcode
        '
        Me.art_Barcode.HeaderText = "art_barcode"
        Me.art_Barcode.Name = "art_Barcode"
        Me.art_Barcode.Visible = False
        '
        'art_CmimiFurnizues
        '
        Me.art_CmimiFurnizues.HeaderText = "Art cena prod bez DDV"
        Me.art_CmimiFurnizues.Name = "art_CmimiFurnizues"
        Me.art_CmimiFurnizues.Visible = False
        '
        'Art_CmimiShites
        '
        Me.Art_CmimiShites.HeaderText = "Art cena prod so DDV"
        Me.Art_CmimiShites.Name = "Art_CmimiShites"
        Me.Art_CmimiShites.Visible = False
        '
        'Art_CmimiShumic
        '
        Me.Art_CmimiShumic.HeaderText = "Art cena nab bez DDV"
        Me.Art_CmimiShumic.Name = "Art_CmimiShumic"
        Me.Art_CmimiShumic.Visible = False
        '
        'Art_Sherbim
        '
        Me.Art_Sherbim.HeaderText = "Art cena nab so DDV"
        Me.Art_Sherbim.Name = "Art_Sherbim"
        Me.Art_Sherbim.Visible = False
        '
        'Column9
        '
        Me.Column9.HeaderText = "Art cena prod golemo bez DDV"
        Me.Column9.Name = "Column9"
        Me.Column9.Visible = False
        '
        'Column21
        '
        Me.Column21.HeaderText = "Art cena prod golemo so DDV"
        Me.Column21.Name = "Column21"
        Me.Column21.Visible = False
        '
        'Column29
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Column29.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column29.HeaderText = "Planska Cena"
        Me.Column29.Name = "Column29"
        Me.Column29.Width = 70
        '
        'Column30
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column30.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column30.HeaderText = "Planski Iznos"
        Me.Column30.Name = "Column30"
        Me.Column30.Width = 70
        '
        'Column31
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.Column31.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column31.HeaderText = "Prod plan. Cena"
        Me.Column31.Name = "Column31"
        Me.Column31.Width = 80
        '
        'Column32
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle27.Format = "N2"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.Column32.DefaultCellStyle = DataGridViewCellStyle27
        Me.Column32.HeaderText = "Prod. pla. Iznos"
        Me.Column32.Name = "Column32"
        Me.Column32.Width = 80
        '
        'Column33
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N2"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.Column33.DefaultCellStyle = DataGridViewCellStyle28
        Me.Column33.HeaderText = "Разлика"
        Me.Column33.Name = "Column33"
        '
        'Column34
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle29.Format = "N2"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.Column34.DefaultCellStyle = DataGridViewCellStyle29
        Me.Column34.HeaderText = "Разлика Прод."
        Me.Column34.Name = "Column34"
        '
        'Mat_Vlezni_Priemnici_Stavki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1146, 701)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel32)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel25)
        Me.Controls.Add(Me.UltraLabel30)
        Me.Controls.Add(Me.lbl_o5)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.lbl_o18)
        Me.Controls.Add(Me.lbl_tt5)
        Me.Controls.Add(Me.UltraLabel33)
        Me.Controls.Add(Me.lbl_tt18)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.UltraLabel27)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.txt_Pr1_Emri)
        Me.Controls.Add(Me.cmb_Data)
        Me.Controls.Add(Me.txt_PR1_konto)
        Me.Controls.Add(Me.txt_Vlezen_10)
        Me.Controls.Add(Me.txt_Vlezen_18)
        Me.Controls.Add(Me.txt_VkupTroshoci)
        Me.Controls.Add(Me.txt_Osnovica18)
        Me.Controls.Add(Me.txt_Vlezen_5)
        Me.Controls.Add(Me.txt_usluga_emri)
        Me.Controls.Add(Me.txt_Faktura_BR)
        Me.Controls.Add(Me.txt_Dob_Emri)
        Me.Controls.Add(Me.txt_Dob_Konto)
        Me.Controls.Add(Me.txt_usluga_Konto)
        Me.Controls.Add(Me.txt_Osnovica0)
        Me.Controls.Add(Me.txt_Osnovica10)
        Me.Controls.Add(Me.txt_Osnovica5)
        Me.Controls.Add(Me.txt_Iznos_Faktura_SoDDB)
        Me.Controls.Add(Me.txt_Br_Kalk)
        Me.Controls.Add(Me.txt_Iznos_faktura_Bez_DDV)
        Me.Name = "Mat_Vlezni_Priemnici_Stavki"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Приемници"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GRP_BOX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GRP_BOX.ResumeLayout(False)
        Me.GRP_BOX.PerformLayout()
        CType(Me.A_IznosDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a_CenaBezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Cena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_CenaSoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Vlezen_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osnovica18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Nab_Vred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_NabVred_BezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Vlezen_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_usluga_emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Dob_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Dob_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_usluga_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osnovica5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Iznos_Faktura_SoDDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Br_Kalk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vkup_Osn18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_VkupnoTroshoci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vkup_Osn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Iznos_faktura_Bez_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vkup_osn_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_VkupTroshoci, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.V_Planski_Razlika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Pro_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vkup_DDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vkup_DDV10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vkup_DDV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vkupno_Po_PlanskiCeni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vkup_Osn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v_nabVredsoTrosh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DG_Menu.ResumeLayout(False)
        CType(Me.txt_Osnovica0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osnovica10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Vlezen_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
