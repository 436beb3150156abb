<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form


    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_PLT_Stavki))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.Btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.Btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Faktura_BR = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Dob_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Br_Kalk = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Dob_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_IznosDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_CenaSoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.GRP_BOX = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_Prod_IznosDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Prod_cenabezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a_CenaBezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_Marzha_Per = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_CenaSoDDV2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_Cena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_Prod_Iznos_SoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txt_Pr1_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_PR1_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.V_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Marza = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Vred_BezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Iznos_faktura_Bez_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Iznos_Faktura_SoDDB = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Rok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.chkTovaren = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.Grp_Vkupno = New Infragistics.Win.Misc.UltraGroupBox()
        Me.V_VredBezTroshok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton()
        Me.plateno_Opt_Box = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.Opt_DobDDV = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.Menu_DG = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ПромениДеталиНаАртикалToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txt_gjithsejt_harxhime = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.Print_Label = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.DG_TatimeIN = New Jalvelix.EnterAsTabDataGridView()
        Me.DG_TatimeOUT = New Jalvelix.EnterAsTabDataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.art_Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.art_CmimiFurnizues = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Art_CmimiShites = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Art_CmimiShumic = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Art_Sherbim = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Dob_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Br_Kalk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Dob_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_IznosDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_CenaSoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRP_BOX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GRP_BOX.SuspendLayout()
        CType(Me.A_Prod_IznosDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Prod_cenabezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a_CenaBezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Marzha_Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_CenaSoDDV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Cena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Prod_Iznos_SoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Marza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vred_BezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Iznos_faktura_Bez_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Iznos_Faktura_SoDDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Rok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.chkTovaren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grp_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grp_Vkupno.SuspendLayout()
        CType(Me.V_VredBezTroshok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.plateno_Opt_Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Opt_DobDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Menu_DG.SuspendLayout()
        CType(Me.txt_gjithsejt_harxhime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_TatimeIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_TatimeOUT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel23
        '
        resources.ApplyResources(Me.UltraLabel23, "UltraLabel23")
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'btn_Otkazi
        '
        Appearance1.Image = My.Resources.Resources.Close_24
        Me.btn_Otkazi.Appearance = Appearance1
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel22
        '
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        Me.UltraLabel22.Name = "UltraLabel22"
        '
        'Btn_Print
        '
        Appearance25.Image = My.Resources.Resources.F6_print_24
        Me.Btn_Print.Appearance = Appearance25
        Me.Btn_Print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.Btn_Print.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.Btn_Print, "Btn_Print")
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Btn_Snimi
        '
        Appearance29.Image = My.Resources.Resources.F9_incizo_24
        Me.Btn_Snimi.Appearance = Appearance29
        Me.Btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.Btn_Snimi.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.Btn_Snimi, "Btn_Snimi")
        Me.Btn_Snimi.Name = "Btn_Snimi"
        Me.Btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel24
        '
        resources.ApplyResources(Me.UltraLabel24, "UltraLabel24")
        Me.UltraLabel24.Name = "UltraLabel24"
        '
        'UltraLabel31
        '
        resources.ApplyResources(Appearance30, "Appearance4")
        Me.UltraLabel31.Appearance = Appearance30
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        Me.UltraLabel31.Name = "UltraLabel31"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Appearance31, "Appearance5")
        Me.UltraLabel2.Appearance = Appearance31
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Appearance32, "Appearance6")
        Me.UltraLabel1.Appearance = Appearance32
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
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
        'txt_Br_Kalk
        '
        resources.ApplyResources(Me.txt_Br_Kalk, "txt_Br_Kalk")
        Me.txt_Br_Kalk.MaskInput = "nnnn"
        Me.txt_Br_Kalk.Name = "txt_Br_Kalk"
        Me.txt_Br_Kalk.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Br_Kalk.ReadOnly = True
        Me.txt_Br_Kalk.TabStop = False
        '
        'txt_Dob_Konto
        '
        resources.ApplyResources(Me.txt_Dob_Konto, "txt_Dob_Konto")
        Me.txt_Dob_Konto.Name = "txt_Dob_Konto"
        Me.txt_Dob_Konto.ReadOnly = True
        Me.txt_Dob_Konto.TabStop = False
        '
        'UltraLabel28
        '
        resources.ApplyResources(Me.UltraLabel28, "UltraLabel28")
        Me.UltraLabel28.Name = "UltraLabel28"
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
        'UltraLabel15
        '
        resources.ApplyResources(Appearance33, "Appearance7")
        Me.UltraLabel15.Appearance = Appearance33
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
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
        'GRP_BOX
        '
        Me.GRP_BOX.Controls.Add(Me.UltraLabel24)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel23)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel22)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel29)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel28)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel21)
        Me.GRP_BOX.Controls.Add(Me.A_Prod_IznosDDV)
        Me.GRP_BOX.Controls.Add(Me.A_IznosDDV)
        Me.GRP_BOX.Controls.Add(Me.A_Prod_cenabezDDV)
        Me.GRP_BOX.Controls.Add(Me.a_CenaBezDDV)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel25)
        Me.GRP_BOX.Controls.Add(Me.A_Marzha_Per)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel20)
        Me.GRP_BOX.Controls.Add(Me.A_Rabat)
        Me.GRP_BOX.Controls.Add(Me.A_CenaSoDDV2)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel19)
        Me.GRP_BOX.Controls.Add(Me.A_Cena)
        Me.GRP_BOX.Controls.Add(Me.A_CenaSoDDV)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel18)
        Me.GRP_BOX.Controls.Add(Me.A_Prod_Iznos_SoDDV)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel17)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel16)
        resources.ApplyResources(Me.GRP_BOX, "GRP_BOX")
        Me.GRP_BOX.Name = "GRP_BOX"
        '
        'UltraLabel29
        '
        resources.ApplyResources(Me.UltraLabel29, "UltraLabel29")
        Me.UltraLabel29.Name = "UltraLabel29"
        '
        'UltraLabel21
        '
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'A_Prod_IznosDDV
        '
        resources.ApplyResources(Me.A_Prod_IznosDDV, "A_Prod_IznosDDV")
        Me.A_Prod_IznosDDV.MaskInput = "-nnn,nnn.nn"
        Me.A_Prod_IznosDDV.Name = "A_Prod_IznosDDV"
        Me.A_Prod_IznosDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Prod_IznosDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Prod_IznosDDV.ReadOnly = True
        Me.A_Prod_IznosDDV.TabStop = False
        '
        'A_Prod_cenabezDDV
        '
        resources.ApplyResources(Me.A_Prod_cenabezDDV, "A_Prod_cenabezDDV")
        Me.A_Prod_cenabezDDV.MaskInput = "-nnn,nnn.nn"
        Me.A_Prod_cenabezDDV.Name = "A_Prod_cenabezDDV"
        Me.A_Prod_cenabezDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Prod_cenabezDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Prod_cenabezDDV.ReadOnly = True
        Me.A_Prod_cenabezDDV.TabStop = False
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
        'UltraLabel25
        '
        resources.ApplyResources(Me.UltraLabel25, "UltraLabel25")
        Me.UltraLabel25.Name = "UltraLabel25"
        '
        'A_Marzha_Per
        '
        resources.ApplyResources(Me.A_Marzha_Per, "A_Marzha_Per")
        Me.A_Marzha_Per.MaskInput = "-nnn,nnn.nn"
        Me.A_Marzha_Per.Name = "A_Marzha_Per"
        Me.A_Marzha_Per.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Marzha_Per.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Marzha_Per.ReadOnly = True
        Me.A_Marzha_Per.TabStop = False
        '
        'UltraLabel20
        '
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
        'A_CenaSoDDV2
        '
        resources.ApplyResources(Me.A_CenaSoDDV2, "A_CenaSoDDV2")
        Me.A_CenaSoDDV2.MaskInput = "-nnn,nnn.nn"
        Me.A_CenaSoDDV2.Name = "A_CenaSoDDV2"
        Me.A_CenaSoDDV2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_CenaSoDDV2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_CenaSoDDV2.ReadOnly = True
        Me.A_CenaSoDDV2.TabStop = False
        '
        'UltraLabel19
        '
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
        'UltraLabel18
        '
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'A_Prod_Iznos_SoDDV
        '
        resources.ApplyResources(Me.A_Prod_Iznos_SoDDV, "A_Prod_Iznos_SoDDV")
        Me.A_Prod_Iznos_SoDDV.MaskInput = "-nnn,nnn.nn"
        Me.A_Prod_Iznos_SoDDV.Name = "A_Prod_Iznos_SoDDV"
        Me.A_Prod_Iznos_SoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Prod_Iznos_SoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Prod_Iznos_SoDDV.ReadOnly = True
        Me.A_Prod_Iznos_SoDDV.TabStop = False
        '
        'UltraLabel17
        '
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Appearance34, "Appearance8")
        Me.UltraLabel3.Appearance = Appearance34
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraLabel13
        '
        resources.ApplyResources(Appearance35, "Appearance9")
        Me.UltraLabel13.Appearance = Appearance35
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel9
        '
        resources.ApplyResources(Appearance2, "Appearance10")
        Me.UltraLabel9.Appearance = Appearance2
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'UltraLabel27
        '
        resources.ApplyResources(Appearance3, "Appearance11")
        Me.UltraLabel27.Appearance = Appearance3
        resources.ApplyResources(Me.UltraLabel27, "UltraLabel27")
        Me.UltraLabel27.Name = "UltraLabel27"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Appearance4, "Appearance12")
        Me.UltraLabel5.Appearance = Appearance4
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'cmb_Data
        '
        Me.cmb_Data.DateTime = New Date(2014, 3, 10, 0, 0, 0, 0)
        resources.ApplyResources(Me.cmb_Data, "cmb_Data")
        Me.cmb_Data.Name = "cmb_Data"
        Me.cmb_Data.Value = New Date(2014, 3, 10, 0, 0, 0, 0)
        '
        'txt_Pr1_Emri
        '
        resources.ApplyResources(Me.txt_Pr1_Emri, "txt_Pr1_Emri")
        Me.txt_Pr1_Emri.Name = "txt_Pr1_Emri"
        Me.txt_Pr1_Emri.ReadOnly = True
        Me.txt_Pr1_Emri.TabStop = False
        '
        'txt_PR1_konto
        '
        resources.ApplyResources(Me.txt_PR1_konto, "txt_PR1_konto")
        Me.txt_PR1_konto.Name = "txt_PR1_konto"
        Me.txt_PR1_konto.ReadOnly = True
        Me.txt_PR1_konto.TabStop = False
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
        'V_Marza
        '
        resources.ApplyResources(Me.V_Marza, "V_Marza")
        Me.V_Marza.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Marza.Name = "V_Marza"
        Me.V_Marza.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Marza.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Marza.ReadOnly = True
        Me.V_Marza.TabStop = False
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
        'txt_Iznos_faktura_Bez_DDV
        '
        resources.ApplyResources(Me.txt_Iznos_faktura_Bez_DDV, "txt_Iznos_faktura_Bez_DDV")
        Me.txt_Iznos_faktura_Bez_DDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_Iznos_faktura_Bez_DDV.Name = "txt_Iznos_faktura_Bez_DDV"
        Me.txt_Iznos_faktura_Bez_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Iznos_faktura_Bez_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Iznos_faktura_Bez_DDV.ReadOnly = True
        Me.txt_Iznos_faktura_Bez_DDV.TabStop = False
        '
        'txt_Iznos_Faktura_SoDDB
        '
        resources.ApplyResources(Me.txt_Iznos_Faktura_SoDDB, "txt_Iznos_Faktura_SoDDB")
        Me.txt_Iznos_Faktura_SoDDB.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_Iznos_Faktura_SoDDB.Name = "txt_Iznos_Faktura_SoDDB"
        Me.txt_Iznos_Faktura_SoDDB.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Iznos_Faktura_SoDDB.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Iznos_Faktura_SoDDB.ReadOnly = True
        Me.txt_Iznos_Faktura_SoDDB.TabStop = False
        '
        'txt_Rok
        '
        resources.ApplyResources(Me.txt_Rok, "txt_Rok")
        Me.txt_Rok.MaskInput = "nnnn"
        Me.txt_Rok.Name = "txt_Rok"
        Me.txt_Rok.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Rok.ReadOnly = True
        Me.txt_Rok.TabStop = False
        '
        'UltraLabel6
        '
        resources.ApplyResources(Appearance5, "Appearance13")
        Me.UltraLabel6.Appearance = Appearance5
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UltraButton2)
        Me.Panel1.Controls.Add(Me.UltraButton4)
        Me.Panel1.Controls.Add(Me.UltraButton1)
        Me.Panel1.Controls.Add(Me.chkTovaren)
        Me.Panel1.Controls.Add(Me.Grp_Vkupno)
        Me.Panel1.Controls.Add(Me.GRP_BOX)
        Me.Panel1.Controls.Add(Me.UltraButton3)
        Me.Panel1.Controls.Add(Me.btn_Otkazi)
        Me.Panel1.Controls.Add(Me.Btn_Print)
        Me.Panel1.Controls.Add(Me.Btn_Snimi)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'UltraButton2
        '
        Appearance6.Image = My.Resources.Resources._48_barcode
        Me.UltraButton2.Appearance = Appearance6
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton2.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.UltraButton2, "UltraButton2")
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton4
        '
        Appearance7.Image = My.Resources.Resources._48_barcode
        Me.UltraButton4.Appearance = Appearance7
        Me.UltraButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton4.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.UltraButton4, "UltraButton4")
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton1
        '
        Appearance8.Image = My.Resources.Resources._48_barcode
        Me.UltraButton1.Appearance = Appearance8
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton1.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'chkTovaren
        '
        resources.ApplyResources(Me.chkTovaren, "chkTovaren")
        Me.chkTovaren.Name = "chkTovaren"
        '
        'Grp_Vkupno
        '
        Me.Grp_Vkupno.Controls.Add(Me.DG_TatimeOUT)
        Me.Grp_Vkupno.Controls.Add(Me.V_VredBezTroshok)
        Me.Grp_Vkupno.Controls.Add(Me.UltraLabel15)
        Me.Grp_Vkupno.Controls.Add(Me.UltraLabel11)
        Me.Grp_Vkupno.Controls.Add(Me.UltraLabel13)
        Me.Grp_Vkupno.Controls.Add(Me.UltraLabel9)
        Me.Grp_Vkupno.Controls.Add(Me.V_Vkupno)
        Me.Grp_Vkupno.Controls.Add(Me.V_Vred_BezDDV)
        Me.Grp_Vkupno.Controls.Add(Me.V_Marza)
        resources.ApplyResources(Me.Grp_Vkupno, "Grp_Vkupno")
        Me.Grp_Vkupno.Name = "Grp_Vkupno"
        '
        'V_VredBezTroshok
        '
        resources.ApplyResources(Me.V_VredBezTroshok, "V_VredBezTroshok")
        Me.V_VredBezTroshok.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_VredBezTroshok.Name = "V_VredBezTroshok"
        Me.V_VredBezTroshok.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_VredBezTroshok.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_VredBezTroshok.ReadOnly = True
        Me.V_VredBezTroshok.TabStop = False
        '
        'UltraLabel11
        '
        resources.ApplyResources(Appearance9, "Appearance17")
        Me.UltraLabel11.Appearance = Appearance9
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'UltraButton3
        '
        Appearance36.Image = My.Resources.Resources.scales
        Me.UltraButton3.Appearance = Appearance36
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton3.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.UltraButton3, "UltraButton3")
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'plateno_Opt_Box
        '
        Appearance37.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.plateno_Opt_Box.Appearance = Appearance37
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
        'UltraLabel7
        '
        resources.ApplyResources(Appearance38, "Appearance20")
        Me.UltraLabel7.Appearance = Appearance38
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'Opt_DobDDV
        '
        Appearance39.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Me.Opt_DobDDV.Appearance = Appearance39
        Me.Opt_DobDDV.CheckedIndex = 0
        ValueListItem1.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        ValueListItem2.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem2, "ValueListItem2")
        ValueListItem2.ForceApplyResources = ""
        Me.Opt_DobDDV.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        resources.ApplyResources(Me.Opt_DobDDV, "Opt_DobDDV")
        Me.Opt_DobDDV.Name = "Opt_DobDDV"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Appearance40, "Appearance22")
        Me.UltraLabel8.Appearance = Appearance40
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'Menu_DG
        '
        Me.Menu_DG.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПромениДеталиНаАртикалToolStripMenuItem})
        Me.Menu_DG.Name = "Menu_DG"
        resources.ApplyResources(Me.Menu_DG, "Menu_DG")
        '
        'ПромениДеталиНаАртикалToolStripMenuItem
        '
        Me.ПромениДеталиНаАртикалToolStripMenuItem.Name = "ПромениДеталиНаАртикалToolStripMenuItem"
        resources.ApplyResources(Me.ПромениДеталиНаАртикалToolStripMenuItem, "ПромениДеталиНаАртикалToolStripMenuItem")
        '
        'txt_gjithsejt_harxhime
        '
        resources.ApplyResources(Me.txt_gjithsejt_harxhime, "txt_gjithsejt_harxhime")
        Me.txt_gjithsejt_harxhime.MaskInput = "nnn,nnn,nnn"
        Me.txt_gjithsejt_harxhime.Name = "txt_gjithsejt_harxhime"
        Me.txt_gjithsejt_harxhime.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_gjithsejt_harxhime.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel10
        '
        resources.ApplyResources(Appearance41, "Appearance23")
        Me.UltraLabel10.Appearance = Appearance41
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'PrintPreviewDialog1
        '
        resources.ApplyResources(Me.PrintPreviewDialog1, "PrintPreviewDialog1")
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'DG_TatimeIN
        '
        Me.DG_TatimeIN.AllowUserToAddRows = False
        Me.DG_TatimeIN.AllowUserToDeleteRows = False
        Me.DG_TatimeIN.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_TatimeIN.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.Column38, Me.Column41})
        resources.ApplyResources(Me.DG_TatimeIN, "DG_TatimeIN")
        Me.DG_TatimeIN.Name = "DG_TatimeIN"
        Me.DG_TatimeIN.ReadOnly = True
        Me.DG_TatimeIN.RowHeadersVisible = False
        '
        'DG_TatimeOUT
        '
        Me.DG_TatimeOUT.AllowUserToAddRows = False
        Me.DG_TatimeOUT.AllowUserToDeleteRows = False
        Me.DG_TatimeOUT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_TatimeOUT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        resources.ApplyResources(Me.DG_TatimeOUT, "DG_TatimeOUT")
        Me.DG_TatimeOUT.Name = "DG_TatimeOUT"
        Me.DG_TatimeOUT.ReadOnly = True
        Me.DG_TatimeOUT.RowHeadersVisible = False
        '
        'DataGridViewTextBoxColumn4
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DG
        '
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column1, Me.Column2, Me.Column12, Me.Column3, Me.Column4, Me.Column23, Me.Column5, Me.Column6, Me.Column20, Me.Column24, Me.Column18, Me.Column25, Me.Column15, Me.Column19, Me.Column7, Me.Column10, Me.Column26, Me.Column14, Me.Column11, Me.Column8, Me.Column16, Me.Column17, Me.Column9, Me.Column21, Me.Column27, Me.Column28, Me.art_Barcode, Me.art_CmimiFurnizues, Me.Art_CmimiShites, Me.Art_CmimiShumic, Me.Art_Sherbim, Me.Column22, Me.Column29, Me.Column30, Me.Column31, Me.Column32, Me.Column33, Me.Column34, Me.Column35, Me.Column36, Me.Column37, Me.Column39, Me.Column40})
        Me.DG.ContextMenuStrip = Me.Menu_DG
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DG.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Column2.ReadOnly = True
        '
        'Column12
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle24
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        '
        'Column3
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column3.FillWeight = 62.04042!
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column4.FillWeight = 71.22449!
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        '
        'Column23
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Column23, "Column23")
        Me.Column23.Name = "Column23"
        '
        'Column5
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column5.FillWeight = 80.21741!
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column6.FillWeight = 89.02318!
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        '
        'Column20
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column20.FillWeight = 97.64565!
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
        '
        'Column24
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.Column24, "Column24")
        Me.Column24.Name = "Column24"
        '
        'Column18
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column18.FillWeight = 106.0887!
        resources.ApplyResources(Me.Column18, "Column18")
        Me.Column18.Name = "Column18"
        '
        'Column25
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.Column25, "Column25")
        Me.Column25.Name = "Column25"
        '
        'Column15
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N4"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        '
        'Column19
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.Column19, "Column19")
        Me.Column19.Name = "Column19"
        '
        'Column7
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column7.FillWeight = 114.356!
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        '
        'Column10
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle11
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
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column14.FillWeight = 130.378!
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        '
        'Column11
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column11.FillWeight = 138.1398!
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        '
        'Column8
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column8.FillWeight = 145.74!
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column16
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.Column17, "Column17")
        Me.Column17.Name = "Column17"
        '
        'Column9
        '
        Me.Column9.FillWeight = 153.182!
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        '
        'Column21
        '
        Me.Column21.FillWeight = 160.4692!
        resources.ApplyResources(Me.Column21, "Column21")
        Me.Column21.Name = "Column21"
        Me.Column21.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column27
        '
        resources.ApplyResources(Me.Column27, "Column27")
        Me.Column27.Name = "Column27"
        '
        'Column28
        '
        resources.ApplyResources(Me.Column28, "Column28")
        Me.Column28.Name = "Column28"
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
        'Column22
        '
        resources.ApplyResources(Me.Column22, "Column22")
        Me.Column22.Name = "Column22"
        '
        'Column29
        '
        resources.ApplyResources(Me.Column29, "Column29")
        Me.Column29.Name = "Column29"
        '
        'Column30
        '
        resources.ApplyResources(Me.Column30, "Column30")
        Me.Column30.Name = "Column30"
        '
        'Column31
        '
        resources.ApplyResources(Me.Column31, "Column31")
        Me.Column31.Name = "Column31"
        '
        'Column32
        '
        resources.ApplyResources(Me.Column32, "Column32")
        Me.Column32.Name = "Column32"
        '
        'Column33
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.Column33.DefaultCellStyle = DataGridViewCellStyle19
        resources.ApplyResources(Me.Column33, "Column33")
        Me.Column33.Name = "Column33"
        '
        'Column34
        '
        resources.ApplyResources(Me.Column34, "Column34")
        Me.Column34.Name = "Column34"
        '
        'Column35
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N3"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.Column35.DefaultCellStyle = DataGridViewCellStyle21
        resources.ApplyResources(Me.Column35, "Column35")
        Me.Column35.Name = "Column35"
        Me.Column35.ReadOnly = True
        '
        'Column36
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N3"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.Column36.DefaultCellStyle = DataGridViewCellStyle22
        resources.ApplyResources(Me.Column36, "Column36")
        Me.Column36.Name = "Column36"
        '
        'Column37
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N3"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.Column37.DefaultCellStyle = DataGridViewCellStyle27
        resources.ApplyResources(Me.Column37, "Column37")
        Me.Column37.Name = "Column37"
        '
        'Column39
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N2"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.Column39.DefaultCellStyle = DataGridViewCellStyle28
        resources.ApplyResources(Me.Column39, "Column39")
        Me.Column39.Name = "Column39"
        '
        'Column40
        '
        resources.ApplyResources(Me.Column40, "Column40")
        Me.Column40.Name = "Column40"
        '
        'DataGridViewTextBoxColumn1
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N2"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle29
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N2"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle30
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Column38
        '
        resources.ApplyResources(Me.Column38, "Column38")
        Me.Column38.Name = "Column38"
        Me.Column38.ReadOnly = True
        '
        'Column41
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N0"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.Column41.DefaultCellStyle = DataGridViewCellStyle31
        resources.ApplyResources(Me.Column41, "Column41")
        Me.Column41.Name = "Column41"
        Me.Column41.ReadOnly = True
        '
        'MatEX_PLT_Stavki
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txt_gjithsejt_harxhime)
        Me.Controls.Add(Me.DG_TatimeIN)
        Me.Controls.Add(Me.Opt_DobDDV)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.plateno_Opt_Box)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.txt_Faktura_BR)
        Me.Controls.Add(Me.txt_Rok)
        Me.Controls.Add(Me.txt_Dob_Emri)
        Me.Controls.Add(Me.txt_Br_Kalk)
        Me.Controls.Add(Me.txt_Dob_Konto)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel27)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.cmb_Data)
        Me.Controls.Add(Me.txt_Pr1_Emri)
        Me.Controls.Add(Me.txt_PR1_konto)
        Me.Controls.Add(Me.txt_Iznos_faktura_Bez_DDV)
        Me.Controls.Add(Me.txt_Iznos_Faktura_SoDDB)
        Me.Controls.Add(Me.Panel1)
        Me.KeyPreview = True
        Me.Name = "MatEX_PLT_Stavki"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Dob_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Br_Kalk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Dob_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_IznosDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_CenaSoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRP_BOX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GRP_BOX.ResumeLayout(False)
        Me.GRP_BOX.PerformLayout()
        CType(Me.A_Prod_IznosDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Prod_cenabezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a_CenaBezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Marzha_Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_CenaSoDDV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Cena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Prod_Iznos_SoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Marza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vred_BezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Iznos_faktura_Bez_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Iznos_Faktura_SoDDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Rok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.chkTovaren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grp_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grp_Vkupno.ResumeLayout(False)
        Me.Grp_Vkupno.PerformLayout()
        CType(Me.V_VredBezTroshok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.plateno_Opt_Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Opt_DobDDV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Menu_DG.ResumeLayout(False)
        CType(Me.txt_gjithsejt_harxhime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_TatimeIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_TatimeOUT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
