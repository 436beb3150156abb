<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form


    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txt_Iznos_faktura_Bez_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Vlezen_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Vlezen_18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_PR1_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Pr1_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_Data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_tt5 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_tt18 = New Infragistics.Win.Misc.UltraLabel()
        Me.V_Vred_BezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Nab_Vred = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Marza = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Vkalk5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Vkalk18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_t18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_Cena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a_CenaBezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_IznosDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_CenaSoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_CenaSoDDV2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Marzha_Per = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Prod_cenabezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Prod_IznosDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Prod_Iznos_SoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_t5 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Iznos_Faktura_SoDDB = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.GRP_BOX = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Dob_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Dob_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Faktura_BR = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Br_Kalk = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.Btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.Btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.Vkup_Osn5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.vkup_Osn18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lbl_osn5 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_osn18 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_vlDDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_vlddv18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.Vkup_Osn10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_vlDDV10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.Vkup_Osn0 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.V_Vkalk10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.DG_Menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ПромениДеталиНаАртикалToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.Opt_Dob_ddv = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.txt_Vlezen_10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.DG = New EnterAsTabDataGridView()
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
        CType(Me.txt_Iznos_faktura_Bez_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Vlezen_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Vlezen_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vred_BezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Nab_Vred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Marza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vkalk5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vkalk18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Cena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a_CenaBezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_IznosDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_CenaSoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_CenaSoDDV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Marzha_Per, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Prod_cenabezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Prod_IznosDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Prod_Iznos_SoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Iznos_Faktura_SoDDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRP_BOX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GRP_BOX.SuspendLayout()
        CType(Me.txt_Dob_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Dob_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Br_Kalk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vkup_Osn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vkup_Osn18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_vlDDV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_vlddv18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.Vkup_Osn10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_vlDDV10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vkup_Osn0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vkalk10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DG_Menu.SuspendLayout()
        CType(Me.Opt_Dob_ddv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Vlezen_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_Iznos_faktura_Bez_DDV
        '
        Appearance1.BackColor = System.Drawing.Color.Silver
        Me.txt_Iznos_faktura_Bez_DDV.Appearance = Appearance1
        Me.txt_Iznos_faktura_Bez_DDV.BackColor = System.Drawing.Color.Silver
        Me.txt_Iznos_faktura_Bez_DDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Iznos_faktura_Bez_DDV.Location = New System.Drawing.Point(590, 57)
        Me.txt_Iznos_faktura_Bez_DDV.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Iznos_faktura_Bez_DDV.Name = "txt_Iznos_faktura_Bez_DDV"
        Me.txt_Iznos_faktura_Bez_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Iznos_faktura_Bez_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Iznos_faktura_Bez_DDV.ReadOnly = True
        Me.txt_Iznos_faktura_Bez_DDV.Size = New System.Drawing.Size(100, 21)
        Me.txt_Iznos_faktura_Bez_DDV.TabIndex = 0
        Me.txt_Iznos_faktura_Bez_DDV.TabStop = False
        '
        'txt_Vlezen_5
        '
        Appearance2.BackColor = System.Drawing.Color.Silver
        Me.txt_Vlezen_5.Appearance = Appearance2
        Me.txt_Vlezen_5.BackColor = System.Drawing.Color.Silver
        Me.txt_Vlezen_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vlezen_5.Location = New System.Drawing.Point(827, 31)
        Me.txt_Vlezen_5.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Vlezen_5.Name = "txt_Vlezen_5"
        Me.txt_Vlezen_5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Vlezen_5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Vlezen_5.ReadOnly = True
        Me.txt_Vlezen_5.Size = New System.Drawing.Size(85, 21)
        Me.txt_Vlezen_5.TabIndex = 0
        Me.txt_Vlezen_5.TabStop = False
        '
        'txt_Vlezen_18
        '
        Appearance3.BackColor = System.Drawing.Color.Silver
        Me.txt_Vlezen_18.Appearance = Appearance3
        Me.txt_Vlezen_18.BackColor = System.Drawing.Color.Silver
        Me.txt_Vlezen_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vlezen_18.Location = New System.Drawing.Point(827, 78)
        Me.txt_Vlezen_18.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Vlezen_18.Name = "txt_Vlezen_18"
        Me.txt_Vlezen_18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Vlezen_18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Vlezen_18.ReadOnly = True
        Me.txt_Vlezen_18.Size = New System.Drawing.Size(85, 21)
        Me.txt_Vlezen_18.TabIndex = 0
        Me.txt_Vlezen_18.TabStop = False
        '
        'txt_PR1_konto
        '
        Me.txt_PR1_konto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PR1_konto.Location = New System.Drawing.Point(143, 8)
        Me.txt_PR1_konto.Name = "txt_PR1_konto"
        Me.txt_PR1_konto.ReadOnly = True
        Me.txt_PR1_konto.Size = New System.Drawing.Size(70, 21)
        Me.txt_PR1_konto.TabIndex = 1
        Me.txt_PR1_konto.TabStop = False
        '
        'txt_Pr1_Emri
        '
        Me.txt_Pr1_Emri.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pr1_Emri.Location = New System.Drawing.Point(219, 8)
        Me.txt_Pr1_Emri.Name = "txt_Pr1_Emri"
        Me.txt_Pr1_Emri.ReadOnly = True
        Me.txt_Pr1_Emri.Size = New System.Drawing.Size(240, 21)
        Me.txt_Pr1_Emri.TabIndex = 1
        Me.txt_Pr1_Emri.TabStop = False
        '
        'cmb_Data
        '
        Me.cmb_Data.DateTime = New Date(2014, 3, 10, 0, 0, 0, 0)
        Me.cmb_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Data.Location = New System.Drawing.Point(590, 8)
        Me.cmb_Data.Name = "cmb_Data"
        Me.cmb_Data.Size = New System.Drawing.Size(100, 21)
        Me.cmb_Data.TabIndex = 2
        Me.cmb_Data.Value = New Date(2014, 3, 10, 0, 0, 0, 0)
        '
        'UltraLabel2
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance4
        Me.UltraLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 8)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(125, 24)
        Me.UltraLabel2.TabIndex = 3
        Me.UltraLabel2.Text = "Продазно место :"
        '
        'UltraLabel3
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance5
        Me.UltraLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(468, 7)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(116, 24)
        Me.UltraLabel3.TabIndex = 3
        Me.UltraLabel3.Text = "Датум :"
        '
        'UltraLabel4
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance6
        Me.UltraLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(45, 30)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(92, 24)
        Me.UltraLabel4.TabIndex = 3
        Me.UltraLabel4.Text = "Добавувач :"
        '
        'UltraLabel5
        '
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance7
        Me.UltraLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(466, 58)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(118, 21)
        Me.UltraLabel5.TabIndex = 3
        Me.UltraLabel5.Text = "Износ без ДДВ  :"
        '
        'lbl_tt5
        '
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lbl_tt5.Appearance = Appearance8
        Me.lbl_tt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tt5.Location = New System.Drawing.Point(720, 31)
        Me.lbl_tt5.Name = "lbl_tt5"
        Me.lbl_tt5.Size = New System.Drawing.Size(101, 24)
        Me.lbl_tt5.TabIndex = 3
        Me.lbl_tt5.Text = "Вл. ДДВ 5 % :"
        '
        'lbl_tt18
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lbl_tt18.Appearance = Appearance9
        Me.lbl_tt18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_tt18.Location = New System.Drawing.Point(720, 77)
        Me.lbl_tt18.Name = "lbl_tt18"
        Me.lbl_tt18.Size = New System.Drawing.Size(101, 24)
        Me.lbl_tt18.TabIndex = 3
        Me.lbl_tt18.Text = "Вл. ДДВ 18 % :"
        '
        'V_Vred_BezDDV
        '
        Me.V_Vred_BezDDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V_Vred_BezDDV.Location = New System.Drawing.Point(886, 5)
        Me.V_Vred_BezDDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vred_BezDDV.Name = "V_Vred_BezDDV"
        Me.V_Vred_BezDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vred_BezDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vred_BezDDV.ReadOnly = True
        Me.V_Vred_BezDDV.Size = New System.Drawing.Size(129, 21)
        Me.V_Vred_BezDDV.TabIndex = 0
        Me.V_Vred_BezDDV.TabStop = False
        '
        'V_Rabat
        '
        Me.V_Rabat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V_Rabat.Location = New System.Drawing.Point(886, 32)
        Me.V_Rabat.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Rabat.Name = "V_Rabat"
        Me.V_Rabat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Rabat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Rabat.ReadOnly = True
        Me.V_Rabat.Size = New System.Drawing.Size(129, 21)
        Me.V_Rabat.TabIndex = 0
        Me.V_Rabat.TabStop = False
        '
        'V_Nab_Vred
        '
        Me.V_Nab_Vred.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V_Nab_Vred.Location = New System.Drawing.Point(886, 59)
        Me.V_Nab_Vred.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Nab_Vred.Name = "V_Nab_Vred"
        Me.V_Nab_Vred.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Nab_Vred.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Nab_Vred.ReadOnly = True
        Me.V_Nab_Vred.Size = New System.Drawing.Size(129, 21)
        Me.V_Nab_Vred.TabIndex = 0
        Me.V_Nab_Vred.TabStop = False
        '
        'V_Marza
        '
        Me.V_Marza.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V_Marza.Location = New System.Drawing.Point(886, 86)
        Me.V_Marza.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Marza.Name = "V_Marza"
        Me.V_Marza.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Marza.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Marza.ReadOnly = True
        Me.V_Marza.Size = New System.Drawing.Size(129, 21)
        Me.V_Marza.TabIndex = 0
        Me.V_Marza.TabStop = False
        '
        'V_Vkalk5
        '
        Me.V_Vkalk5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V_Vkalk5.Location = New System.Drawing.Point(886, 113)
        Me.V_Vkalk5.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vkalk5.Name = "V_Vkalk5"
        Me.V_Vkalk5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vkalk5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vkalk5.ReadOnly = True
        Me.V_Vkalk5.Size = New System.Drawing.Size(129, 21)
        Me.V_Vkalk5.TabIndex = 0
        Me.V_Vkalk5.TabStop = False
        '
        'V_Vkalk18
        '
        Me.V_Vkalk18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V_Vkalk18.Location = New System.Drawing.Point(886, 168)
        Me.V_Vkalk18.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vkalk18.Name = "V_Vkalk18"
        Me.V_Vkalk18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vkalk18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vkalk18.ReadOnly = True
        Me.V_Vkalk18.Size = New System.Drawing.Size(129, 21)
        Me.V_Vkalk18.TabIndex = 0
        Me.V_Vkalk18.TabStop = False
        '
        'V_Vkupno
        '
        Me.V_Vkupno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V_Vkupno.Location = New System.Drawing.Point(886, 193)
        Me.V_Vkupno.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vkupno.Name = "V_Vkupno"
        Me.V_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vkupno.ReadOnly = True
        Me.V_Vkupno.Size = New System.Drawing.Size(129, 21)
        Me.V_Vkupno.TabIndex = 0
        Me.V_Vkupno.TabStop = False
        '
        'UltraLabel9
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance10
        Me.UltraLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(741, 5)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(139, 21)
        Me.UltraLabel9.TabIndex = 3
        Me.UltraLabel9.Text = "Набавна без ДДВ :"
        '
        'UltraLabel10
        '
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance11
        Me.UltraLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(741, 32)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(139, 21)
        Me.UltraLabel10.TabIndex = 3
        Me.UltraLabel10.Text = "Рабат :"
        '
        'UltraLabel12
        '
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance12
        Me.UltraLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(741, 60)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(139, 21)
        Me.UltraLabel12.TabIndex = 3
        Me.UltraLabel12.Text = "Вкупна набавна вредност :"
        '
        'UltraLabel13
        '
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance13
        Me.UltraLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel13.Location = New System.Drawing.Point(741, 87)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(139, 21)
        Me.UltraLabel13.TabIndex = 3
        Me.UltraLabel13.Text = "Маржа :"
        '
        'lbl_t18
        '
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lbl_t18.Appearance = Appearance14
        Me.lbl_t18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_t18.Location = New System.Drawing.Point(741, 168)
        Me.lbl_t18.Name = "lbl_t18"
        Me.lbl_t18.Size = New System.Drawing.Size(139, 21)
        Me.lbl_t18.TabIndex = 3
        Me.lbl_t18.Text = "Вкалкулиран ДДВ 18 % :"
        '
        'UltraLabel15
        '
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance15
        Me.UltraLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel15.Location = New System.Drawing.Point(741, 193)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(139, 21)
        Me.UltraLabel15.TabIndex = 3
        Me.UltraLabel15.Text = "Вкупно :"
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
        'UltraLabel16
        '
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance16
        Me.UltraLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel16.Location = New System.Drawing.Point(6, 37)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(92, 21)
        Me.UltraLabel16.TabIndex = 3
        Me.UltraLabel16.Text = "Цена :"
        '
        'UltraLabel17
        '
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance17
        Me.UltraLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel17.Location = New System.Drawing.Point(6, 64)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(92, 21)
        Me.UltraLabel17.TabIndex = 3
        Me.UltraLabel17.Text = "Рабат :"
        '
        'UltraLabel18
        '
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance18
        Me.UltraLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel18.Location = New System.Drawing.Point(6, 91)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(92, 21)
        Me.UltraLabel18.TabIndex = 3
        Me.UltraLabel18.Text = "Цена без ДДВ :"
        '
        'UltraLabel19
        '
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance19
        Me.UltraLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel19.Location = New System.Drawing.Point(6, 118)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(92, 21)
        Me.UltraLabel19.TabIndex = 3
        Me.UltraLabel19.Text = "Износ на ДДВ :"
        '
        'UltraLabel20
        '
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance20
        Me.UltraLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel20.Location = New System.Drawing.Point(6, 145)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(92, 21)
        Me.UltraLabel20.TabIndex = 3
        Me.UltraLabel20.Text = "Цена со ДДВ :"
        '
        'A_CenaSoDDV2
        '
        Me.A_CenaSoDDV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_CenaSoDDV2.Location = New System.Drawing.Point(304, 37)
        Me.A_CenaSoDDV2.MaskInput = "-nnn,nnn.nn"
        Me.A_CenaSoDDV2.Name = "A_CenaSoDDV2"
        Me.A_CenaSoDDV2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_CenaSoDDV2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_CenaSoDDV2.ReadOnly = True
        Me.A_CenaSoDDV2.Size = New System.Drawing.Size(98, 21)
        Me.A_CenaSoDDV2.TabIndex = 0
        Me.A_CenaSoDDV2.TabStop = False
        '
        'A_Marzha_Per
        '
        Me.A_Marzha_Per.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Marzha_Per.Location = New System.Drawing.Point(304, 64)
        Me.A_Marzha_Per.MaskInput = "-nnn,nnn.nn"
        Me.A_Marzha_Per.Name = "A_Marzha_Per"
        Me.A_Marzha_Per.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Marzha_Per.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Marzha_Per.ReadOnly = True
        Me.A_Marzha_Per.Size = New System.Drawing.Size(98, 21)
        Me.A_Marzha_Per.TabIndex = 0
        Me.A_Marzha_Per.TabStop = False
        '
        'A_Prod_cenabezDDV
        '
        Me.A_Prod_cenabezDDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Prod_cenabezDDV.Location = New System.Drawing.Point(304, 91)
        Me.A_Prod_cenabezDDV.MaskInput = "-nnn,nnn.nn"
        Me.A_Prod_cenabezDDV.Name = "A_Prod_cenabezDDV"
        Me.A_Prod_cenabezDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Prod_cenabezDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Prod_cenabezDDV.ReadOnly = True
        Me.A_Prod_cenabezDDV.Size = New System.Drawing.Size(98, 21)
        Me.A_Prod_cenabezDDV.TabIndex = 0
        Me.A_Prod_cenabezDDV.TabStop = False
        '
        'A_Prod_IznosDDV
        '
        Me.A_Prod_IznosDDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Prod_IznosDDV.Location = New System.Drawing.Point(304, 118)
        Me.A_Prod_IznosDDV.MaskInput = "-nnn,nnn.nn"
        Me.A_Prod_IznosDDV.Name = "A_Prod_IznosDDV"
        Me.A_Prod_IznosDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Prod_IznosDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Prod_IznosDDV.ReadOnly = True
        Me.A_Prod_IznosDDV.Size = New System.Drawing.Size(98, 21)
        Me.A_Prod_IznosDDV.TabIndex = 0
        Me.A_Prod_IznosDDV.TabStop = False
        '
        'A_Prod_Iznos_SoDDV
        '
        Me.A_Prod_Iznos_SoDDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Prod_Iznos_SoDDV.Location = New System.Drawing.Point(304, 145)
        Me.A_Prod_Iznos_SoDDV.MaskInput = "-nnn,nnn.nn"
        Me.A_Prod_Iznos_SoDDV.Name = "A_Prod_Iznos_SoDDV"
        Me.A_Prod_Iznos_SoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Prod_Iznos_SoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Prod_Iznos_SoDDV.ReadOnly = True
        Me.A_Prod_Iznos_SoDDV.Size = New System.Drawing.Size(98, 21)
        Me.A_Prod_Iznos_SoDDV.TabIndex = 0
        Me.A_Prod_Iznos_SoDDV.TabStop = False
        '
        'UltraLabel21
        '
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance21
        Me.UltraLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel21.Location = New System.Drawing.Point(194, 37)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(104, 21)
        Me.UltraLabel21.TabIndex = 3
        Me.UltraLabel21.Text = "Цена со ДДВ :"
        '
        'UltraLabel22
        '
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance22
        Me.UltraLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel22.Location = New System.Drawing.Point(194, 64)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(104, 21)
        Me.UltraLabel22.TabIndex = 3
        Me.UltraLabel22.Text = "Маржа % :"
        '
        'UltraLabel23
        '
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.UltraLabel23.Appearance = Appearance23
        Me.UltraLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel23.Location = New System.Drawing.Point(194, 91)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(104, 21)
        Me.UltraLabel23.TabIndex = 3
        Me.UltraLabel23.Text = "Про.цена без ДДВ :"
        '
        'UltraLabel24
        '
        Appearance24.TextHAlignAsString = "Right"
        Appearance24.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance24
        Me.UltraLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel24.Location = New System.Drawing.Point(194, 118)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(104, 21)
        Me.UltraLabel24.TabIndex = 3
        Me.UltraLabel24.Text = "Износ на ДДВ :"
        '
        'UltraLabel25
        '
        Appearance25.TextHAlignAsString = "Right"
        Appearance25.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance25
        Me.UltraLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel25.Location = New System.Drawing.Point(194, 145)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(104, 21)
        Me.UltraLabel25.TabIndex = 3
        Me.UltraLabel25.Text = "Про.цена со ДДВ :"
        '
        'lbl_t5
        '
        Appearance26.TextHAlignAsString = "Right"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lbl_t5.Appearance = Appearance26
        Me.lbl_t5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_t5.Location = New System.Drawing.Point(741, 114)
        Me.lbl_t5.Name = "lbl_t5"
        Me.lbl_t5.Size = New System.Drawing.Size(139, 21)
        Me.lbl_t5.TabIndex = 3
        Me.lbl_t5.Text = "Вкалкулиран ДДВ  5 % :"
        '
        'txt_Iznos_Faktura_SoDDB
        '
        Appearance27.BackColor = System.Drawing.Color.Silver
        Me.txt_Iznos_Faktura_SoDDB.Appearance = Appearance27
        Me.txt_Iznos_Faktura_SoDDB.BackColor = System.Drawing.Color.Silver
        Me.txt_Iznos_Faktura_SoDDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Iznos_Faktura_SoDDB.Location = New System.Drawing.Point(590, 30)
        Me.txt_Iznos_Faktura_SoDDB.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Iznos_Faktura_SoDDB.Name = "txt_Iznos_Faktura_SoDDB"
        Me.txt_Iznos_Faktura_SoDDB.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Iznos_Faktura_SoDDB.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Iznos_Faktura_SoDDB.ReadOnly = True
        Me.txt_Iznos_Faktura_SoDDB.Size = New System.Drawing.Size(100, 21)
        Me.txt_Iznos_Faktura_SoDDB.TabIndex = 0
        Me.txt_Iznos_Faktura_SoDDB.TabStop = False
        '
        'UltraLabel27
        '
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance28
        Me.UltraLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel27.Location = New System.Drawing.Point(468, 30)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(116, 24)
        Me.UltraLabel27.TabIndex = 3
        Me.UltraLabel27.Text = "Износ по фактура :"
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
        Me.GRP_BOX.Location = New System.Drawing.Point(3, 10)
        Me.GRP_BOX.Name = "GRP_BOX"
        Me.GRP_BOX.Size = New System.Drawing.Size(413, 178)
        Me.GRP_BOX.TabIndex = 5
        Me.GRP_BOX.Text = "Пресметка на набавка  "
        '
        'UltraLabel29
        '
        Appearance29.TextHAlignAsString = "Right"
        Appearance29.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance29
        Me.UltraLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel29.Location = New System.Drawing.Point(6, 15)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(182, 21)
        Me.UltraLabel29.TabIndex = 3
        Me.UltraLabel29.Text = "Набавна Вредност на стоки"
        '
        'UltraLabel28
        '
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance30
        Me.UltraLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel28.Location = New System.Drawing.Point(237, 15)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(166, 21)
        Me.UltraLabel28.TabIndex = 3
        Me.UltraLabel28.Text = "Продажна вредност на стоки:"
        '
        'txt_Dob_Konto
        '
        Me.txt_Dob_Konto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Dob_Konto.Location = New System.Drawing.Point(143, 31)
        Me.txt_Dob_Konto.Name = "txt_Dob_Konto"
        Me.txt_Dob_Konto.ReadOnly = True
        Me.txt_Dob_Konto.Size = New System.Drawing.Size(70, 21)
        Me.txt_Dob_Konto.TabIndex = 1
        Me.txt_Dob_Konto.TabStop = False
        '
        'txt_Dob_Emri
        '
        Me.txt_Dob_Emri.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Dob_Emri.Location = New System.Drawing.Point(219, 31)
        Me.txt_Dob_Emri.Name = "txt_Dob_Emri"
        Me.txt_Dob_Emri.ReadOnly = True
        Me.txt_Dob_Emri.Size = New System.Drawing.Size(240, 21)
        Me.txt_Dob_Emri.TabIndex = 1
        Me.txt_Dob_Emri.TabStop = False
        '
        'txt_Faktura_BR
        '
        Me.txt_Faktura_BR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Faktura_BR.Location = New System.Drawing.Point(778, 8)
        Me.txt_Faktura_BR.Name = "txt_Faktura_BR"
        Me.txt_Faktura_BR.Size = New System.Drawing.Size(134, 21)
        Me.txt_Faktura_BR.TabIndex = 1
        '
        'UltraLabel31
        '
        Appearance31.TextHAlignAsString = "Right"
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance31
        Me.UltraLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel31.Location = New System.Drawing.Point(694, 7)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(83, 24)
        Me.UltraLabel31.TabIndex = 3
        Me.UltraLabel31.Text = "Фактура број :"
        '
        'UltraLabel1
        '
        Appearance32.TextHAlignAsString = "Right"
        Appearance32.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance32
        Me.UltraLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(918, 5)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel1.TabIndex = 3
        Me.UltraLabel1.Text = "Бр.Док. :"
        '
        'txt_Br_Kalk
        '
        Me.txt_Br_Kalk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Br_Kalk.Location = New System.Drawing.Point(983, 8)
        Me.txt_Br_Kalk.MaskInput = "nnnn"
        Me.txt_Br_Kalk.Name = "txt_Br_Kalk"
        Me.txt_Br_Kalk.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Br_Kalk.ReadOnly = True
        Me.txt_Br_Kalk.Size = New System.Drawing.Size(55, 21)
        Me.txt_Br_Kalk.TabIndex = 0
        Me.txt_Br_Kalk.TabStop = False
        '
        'Btn_Snimi
        '
        Me.Btn_Snimi.ButtonStyle = CType(20, Infragistics.Win.UIElementButtonStyle)
        Me.Btn_Snimi.Location = New System.Drawing.Point(422, 21)
        Me.Btn_Snimi.Name = "Btn_Snimi"
        Me.Btn_Snimi.Size = New System.Drawing.Size(111, 27)
        Me.Btn_Snimi.TabIndex = 6
        Me.Btn_Snimi.Text = "Сними F9"
        Me.Btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Btn_Print
        '
        Me.Btn_Print.ButtonStyle = CType(20, Infragistics.Win.UIElementButtonStyle)
        Me.Btn_Print.Location = New System.Drawing.Point(422, 59)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.Size = New System.Drawing.Size(111, 27)
        Me.Btn_Print.TabIndex = 6
        Me.Btn_Print.Text = "Штампај F5"
        Me.Btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_Otkazi
        '
        Me.btn_Otkazi.ButtonStyle = CType(20, Infragistics.Win.UIElementButtonStyle)
        Me.btn_Otkazi.Location = New System.Drawing.Point(422, 95)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.Size = New System.Drawing.Size(93, 48)
        Me.btn_Otkazi.TabIndex = 6
        Me.btn_Otkazi.Text = "Откажи ESC"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Vkup_Osn5
        '
        Me.Vkup_Osn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vkup_Osn5.Location = New System.Drawing.Point(628, 114)
        Me.Vkup_Osn5.MaskInput = "-nnn,nnn,nnn.nn"
        Me.Vkup_Osn5.Name = "Vkup_Osn5"
        Me.Vkup_Osn5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.Vkup_Osn5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Vkup_Osn5.ReadOnly = True
        Me.Vkup_Osn5.Size = New System.Drawing.Size(103, 21)
        Me.Vkup_Osn5.TabIndex = 0
        Me.Vkup_Osn5.TabStop = False
        '
        'vkup_Osn18
        '
        Me.vkup_Osn18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vkup_Osn18.Location = New System.Drawing.Point(628, 168)
        Me.vkup_Osn18.MaskInput = "-nnn,nnn,nnn.nn"
        Me.vkup_Osn18.Name = "vkup_Osn18"
        Me.vkup_Osn18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.vkup_Osn18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.vkup_Osn18.ReadOnly = True
        Me.vkup_Osn18.Size = New System.Drawing.Size(103, 21)
        Me.vkup_Osn18.TabIndex = 0
        Me.vkup_Osn18.TabStop = False
        '
        'lbl_osn5
        '
        Appearance33.TextHAlignAsString = "Right"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lbl_osn5.Appearance = Appearance33
        Me.lbl_osn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_osn5.Location = New System.Drawing.Point(503, 114)
        Me.lbl_osn5.Name = "lbl_osn5"
        Me.lbl_osn5.Size = New System.Drawing.Size(119, 21)
        Me.lbl_osn5.TabIndex = 3
        Me.lbl_osn5.Text = "Вк. Основ. 5 % :"
        '
        'lbl_osn18
        '
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lbl_osn18.Appearance = Appearance34
        Me.lbl_osn18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_osn18.Location = New System.Drawing.Point(503, 168)
        Me.lbl_osn18.Name = "lbl_osn18"
        Me.lbl_osn18.Size = New System.Drawing.Size(119, 21)
        Me.lbl_osn18.TabIndex = 3
        Me.lbl_osn18.Text = "Вк. Основ. 18 % :"
        '
        't_vlDDV5
        '
        Me.t_vlDDV5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_vlDDV5.Location = New System.Drawing.Point(628, 5)
        Me.t_vlDDV5.MaskInput = "-nnn,nnn,nnn.nn"
        Me.t_vlDDV5.Name = "t_vlDDV5"
        Me.t_vlDDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_vlDDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_vlDDV5.ReadOnly = True
        Me.t_vlDDV5.Size = New System.Drawing.Size(103, 21)
        Me.t_vlDDV5.TabIndex = 0
        Me.t_vlDDV5.TabStop = False
        '
        't_vlddv18
        '
        Me.t_vlddv18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_vlddv18.Location = New System.Drawing.Point(628, 60)
        Me.t_vlddv18.MaskInput = "-nnn,nnn,nnn.nn"
        Me.t_vlddv18.Name = "t_vlddv18"
        Me.t_vlddv18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_vlddv18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_vlddv18.ReadOnly = True
        Me.t_vlddv18.Size = New System.Drawing.Size(103, 21)
        Me.t_vlddv18.TabIndex = 0
        Me.t_vlddv18.TabStop = False
        '
        'UltraLabel6
        '
        Appearance35.TextHAlignAsString = "Right"
        Appearance35.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance35
        Me.UltraLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(503, 5)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(119, 21)
        Me.UltraLabel6.TabIndex = 3
        Me.UltraLabel6.Text = "Вл. ДДВ 5 % :"
        '
        'UltraLabel7
        '
        Appearance36.TextHAlignAsString = "Right"
        Appearance36.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance36
        Me.UltraLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(503, 60)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(119, 21)
        Me.UltraLabel7.TabIndex = 3
        Me.UltraLabel7.Text = "Вл. ДДВ 18 % :"
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_vlddv18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Vkup_Osn10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.vkup_Osn18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_vlDDV10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_vlDDV5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Vkup_Osn0)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Vkup_Osn5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.GRP_BOX)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Print)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vred_BezDDV)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Snimi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Rabat)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Otkazi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Nab_Vred)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel33)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Marza)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_osn18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vkalk5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel30)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vkalk10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vkalk18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel32)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_osn5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel12)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel34)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel13)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_t18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_t5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel15)
        Me.UltraPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 490)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(1038, 217)
        Me.UltraPanel1.TabIndex = 7
        '
        'Vkup_Osn10
        '
        Me.Vkup_Osn10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vkup_Osn10.Location = New System.Drawing.Point(628, 141)
        Me.Vkup_Osn10.MaskInput = "-nnn,nnn,nnn.nn"
        Me.Vkup_Osn10.Name = "Vkup_Osn10"
        Me.Vkup_Osn10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.Vkup_Osn10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Vkup_Osn10.ReadOnly = True
        Me.Vkup_Osn10.Size = New System.Drawing.Size(103, 21)
        Me.Vkup_Osn10.TabIndex = 0
        Me.Vkup_Osn10.TabStop = False
        '
        't_vlDDV10
        '
        Me.t_vlDDV10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_vlDDV10.Location = New System.Drawing.Point(628, 32)
        Me.t_vlDDV10.MaskInput = "-nnn,nnn,nnn.nn"
        Me.t_vlDDV10.Name = "t_vlDDV10"
        Me.t_vlDDV10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_vlDDV10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_vlDDV10.ReadOnly = True
        Me.t_vlDDV10.Size = New System.Drawing.Size(103, 21)
        Me.t_vlDDV10.TabIndex = 0
        Me.t_vlDDV10.TabStop = False
        '
        'Vkup_Osn0
        '
        Me.Vkup_Osn0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vkup_Osn0.Location = New System.Drawing.Point(628, 87)
        Me.Vkup_Osn0.MaskInput = "-nnn,nnn,nnn.nn"
        Me.Vkup_Osn0.Name = "Vkup_Osn0"
        Me.Vkup_Osn0.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.Vkup_Osn0.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Vkup_Osn0.ReadOnly = True
        Me.Vkup_Osn0.Size = New System.Drawing.Size(103, 21)
        Me.Vkup_Osn0.TabIndex = 0
        Me.Vkup_Osn0.TabStop = False
        '
        'UltraLabel33
        '
        Appearance37.TextHAlignAsString = "Right"
        Appearance37.TextVAlignAsString = "Middle"
        Me.UltraLabel33.Appearance = Appearance37
        Me.UltraLabel33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel33.Location = New System.Drawing.Point(503, 141)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(119, 21)
        Me.UltraLabel33.TabIndex = 3
        Me.UltraLabel33.Text = "Вк. Основ. 10 % :"
        '
        'UltraLabel30
        '
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.UltraLabel30.Appearance = Appearance38
        Me.UltraLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel30.Location = New System.Drawing.Point(503, 32)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(119, 21)
        Me.UltraLabel30.TabIndex = 3
        Me.UltraLabel30.Text = "Вл. ДДВ 10 % :"
        '
        'V_Vkalk10
        '
        Me.V_Vkalk10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.V_Vkalk10.Location = New System.Drawing.Point(886, 140)
        Me.V_Vkalk10.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vkalk10.Name = "V_Vkalk10"
        Me.V_Vkalk10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vkalk10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vkalk10.ReadOnly = True
        Me.V_Vkalk10.Size = New System.Drawing.Size(129, 21)
        Me.V_Vkalk10.TabIndex = 0
        Me.V_Vkalk10.TabStop = False
        '
        'UltraLabel32
        '
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.UltraLabel32.Appearance = Appearance39
        Me.UltraLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel32.Location = New System.Drawing.Point(503, 87)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(119, 21)
        Me.UltraLabel32.TabIndex = 3
        Me.UltraLabel32.Text = "Вк. Основ. 0 % :"
        '
        'UltraLabel34
        '
        Appearance40.TextHAlignAsString = "Right"
        Appearance40.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance40
        Me.UltraLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(741, 140)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(139, 21)
        Me.UltraLabel34.TabIndex = 3
        Me.UltraLabel34.Text = "Вкалкулиран ДДВ 10 % :"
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
        'UltraLabel8
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance41
        Me.UltraLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(918, 35)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(108, 24)
        Me.UltraLabel8.TabIndex = 3
        Me.UltraLabel8.Text = "Добавувач ДДВ обврзник :"
        '
        'Opt_Dob_ddv
        '
        Me.Opt_Dob_ddv.CheckedIndex = 0
        ValueListItem1.DataValue = CType(1, Byte)
        ValueListItem1.DisplayText = "ДА"
        ValueListItem2.DataValue = CType(0, Byte)
        ValueListItem2.DisplayText = "НЕ"
        Me.Opt_Dob_ddv.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.Opt_Dob_ddv.ItemSpacingHorizontal = 10
        Me.Opt_Dob_ddv.ItemSpacingVertical = 10
        Me.Opt_Dob_ddv.Location = New System.Drawing.Point(930, 64)
        Me.Opt_Dob_ddv.Name = "Opt_Dob_ddv"
        Me.Opt_Dob_ddv.Size = New System.Drawing.Size(96, 32)
        Me.Opt_Dob_ddv.TabIndex = 8
        Me.Opt_Dob_ddv.Text = "ДА"
        '
        'txt_Vlezen_10
        '
        Appearance42.BackColor = System.Drawing.Color.Silver
        Me.txt_Vlezen_10.Appearance = Appearance42
        Me.txt_Vlezen_10.BackColor = System.Drawing.Color.Silver
        Me.txt_Vlezen_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Vlezen_10.Location = New System.Drawing.Point(827, 55)
        Me.txt_Vlezen_10.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Vlezen_10.Name = "txt_Vlezen_10"
        Me.txt_Vlezen_10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Vlezen_10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Vlezen_10.ReadOnly = True
        Me.txt_Vlezen_10.Size = New System.Drawing.Size(85, 21)
        Me.txt_Vlezen_10.TabIndex = 0
        Me.txt_Vlezen_10.TabStop = False
        '
        'UltraLabel26
        '
        Appearance43.TextHAlignAsString = "Right"
        Appearance43.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance43
        Me.UltraLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel26.Location = New System.Drawing.Point(720, 55)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(101, 24)
        Me.UltraLabel26.TabIndex = 3
        Me.UltraLabel26.Text = "Вл. ДДВ 10 % :"
        '
        'DG
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column1, Me.Column2, Me.Column12, Me.Column3, Me.Column4, Me.Column23, Me.Column5, Me.Column6, Me.Column20, Me.Column24, Me.Column18, Me.Column25, Me.Column15, Me.Column19, Me.Column7, Me.Column10, Me.Column26, Me.Column14, Me.Column11, Me.Column8, Me.Column16, Me.Column17, Me.Column9, Me.Column21, Me.Column27, Me.Column28, Me.art_Barcode, Me.art_CmimiFurnizues, Me.Art_CmimiShites, Me.Art_CmimiShumic, Me.Art_Sherbim})
        Me.DG.ContextMenuStrip = Me.DG_Menu
        Me.DG.Location = New System.Drawing.Point(12, 102)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DG.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.Size = New System.Drawing.Size(1012, 382)
        Me.DG.TabIndex = 4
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
        Me.Column12.Width = 60
        '
        'Column3
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column3.FillWeight = 62.04042!
        Me.Column3.HeaderText = "Коли чина"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 55
        '
        'Column4
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column4.FillWeight = 71.22449!
        Me.Column4.HeaderText = "Цена без ДДВ"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 65
        '
        'Column23
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column23.HeaderText = "Цена со ДДВ"
        Me.Column23.Name = "Column23"
        Me.Column23.Width = 65
        '
        'Column5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column5.FillWeight = 80.21741!
        Me.Column5.HeaderText = "% Рабат"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 45
        '
        'Column6
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column6.FillWeight = 89.02318!
        Me.Column6.HeaderText = "ден Рабат"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 65
        '
        'Column20
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column20.FillWeight = 97.64565!
        Me.Column20.HeaderText = "Един цена без ДДВ"
        Me.Column20.Name = "Column20"
        Me.Column20.Width = 80
        '
        'Column24
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column24.HeaderText = "Един цена со ДДВ"
        Me.Column24.Name = "Column24"
        Me.Column24.Width = 80
        '
        'Column18
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column18.FillWeight = 106.0887!
        Me.Column18.HeaderText = "Износ без ДДВ"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 90
        '
        'Column25
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column25.HeaderText = "Износ со ДДВ"
        Me.Column25.Name = "Column25"
        Me.Column25.Width = 90
        '
        'Column15
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N4"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column15.HeaderText = "ДДВ Един. цена Влезен"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 90
        '
        'Column19
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column19.HeaderText = "ДДВ износ Влезен"
        Me.Column19.Name = "Column19"
        Me.Column19.Width = 90
        '
        'Column7
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle13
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
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column14.FillWeight = 130.378!
        Me.Column14.HeaderText = "Продажна цена без ДДВ"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 90
        '
        'Column11
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column11.FillWeight = 138.1398!
        Me.Column11.HeaderText = "Продажна цена со ДДВ"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 90
        '
        'Column8
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column8.FillWeight = 145.74!
        Me.Column8.HeaderText = "Продажен износ со ДДВ"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 90
        '
        'Column16
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column16.HeaderText = "ДДВ един. цена излезен"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 90
        '
        'Column17
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column17.HeaderText = "ДДВ износ - Излезен"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 90
        '
        'Column9
        '
        Me.Column9.FillWeight = 153.182!
        Me.Column9.HeaderText = "Опрема Инвентар"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 60
        '
        'Column21
        '
        Me.Column21.FillWeight = 160.4692!
        Me.Column21.HeaderText = "Класа 4"
        Me.Column21.Name = "Column21"
        Me.Column21.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column21.Width = 60
        '
        'Column27
        '
        Me.Column27.HeaderText = "ФИД"
        Me.Column27.Name = "Column27"
        Me.Column27.Visible = False
        '
        'Column28
        '
        Me.Column28.HeaderText = "Влез_Излез"
        Me.Column28.Name = "Column28"
        Me.Column28.Visible = False
        '
        'art_Barcode
        '
        Me.art_Barcode.HeaderText = "art_barcode"
        Me.art_Barcode.Name = "art_Barcode"
        Me.art_Barcode.Visible = False
        '
        'art_CmimiFurnizues
        '
        Me.art_CmimiFurnizues.HeaderText = "П куп без ДДВ"
        Me.art_CmimiFurnizues.Name = "art_CmimiFurnizues"
        Me.art_CmimiFurnizues.Visible = False
        '
        'Art_CmimiShites
        '
        Me.Art_CmimiShites.HeaderText = "П куп со ДДВ"
        Me.Art_CmimiShites.Name = "Art_CmimiShites"
        Me.Art_CmimiShites.Visible = False
        '
        'Art_CmimiShumic
        '
        Me.Art_CmimiShumic.HeaderText = "П П без ДДВ"
        Me.Art_CmimiShumic.Name = "Art_CmimiShumic"
        Me.Art_CmimiShumic.Visible = False
        '
        'Art_Sherbim
        '
        Me.Art_Sherbim.HeaderText = "П П Со ддв"
        Me.Art_Sherbim.Name = "Art_Sherbim"
        Me.Art_Sherbim.Visible = False
        '
        'Mat_VlezniFakt_Stavki_663660
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1038, 707)
        Me.Controls.Add(Me.Opt_Dob_ddv)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.lbl_tt18)
        Me.Controls.Add(Me.UltraLabel26)
        Me.Controls.Add(Me.lbl_tt5)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.UltraLabel27)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.cmb_Data)
        Me.Controls.Add(Me.txt_Pr1_Emri)
        Me.Controls.Add(Me.txt_Faktura_BR)
        Me.Controls.Add(Me.txt_Dob_Emri)
        Me.Controls.Add(Me.txt_Dob_Konto)
        Me.Controls.Add(Me.txt_PR1_konto)
        Me.Controls.Add(Me.txt_Vlezen_18)
        Me.Controls.Add(Me.txt_Vlezen_10)
        Me.Controls.Add(Me.txt_Vlezen_5)
        Me.Controls.Add(Me.txt_Iznos_Faktura_SoDDB)
        Me.Controls.Add(Me.txt_Iznos_faktura_Bez_DDV)
        Me.Controls.Add(Me.txt_Br_Kalk)
        Me.Controls.Add(Me.DG)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Mat_VlezniFakt_Stavki_663660"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ставки "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.txt_Iznos_faktura_Bez_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Vlezen_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Vlezen_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vred_BezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Nab_Vred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Marza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vkalk5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vkalk18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Cena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a_CenaBezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_IznosDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_CenaSoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_CenaSoDDV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Marzha_Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Prod_cenabezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Prod_IznosDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Prod_Iznos_SoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Iznos_Faktura_SoDDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRP_BOX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GRP_BOX.ResumeLayout(False)
        Me.GRP_BOX.PerformLayout()
        CType(Me.txt_Dob_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Dob_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Br_Kalk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vkup_Osn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vkup_Osn18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_vlDDV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_vlddv18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.Vkup_Osn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_vlDDV10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vkup_Osn0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vkalk10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DG_Menu.ResumeLayout(False)
        CType(Me.Opt_Dob_ddv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Vlezen_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
