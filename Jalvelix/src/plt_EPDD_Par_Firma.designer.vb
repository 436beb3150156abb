<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plt_EPDD_Par_Firma
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(plt_EPDD_Par_Firma))
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.C_firma = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.c_dataOd = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.c_datado = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.t_konttel = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_bruto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_ID_Presmetka = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_data_Prihod = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.c_embg = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.t_search = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.btn_brishi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_nov_Upis = New Infragistics.Win.Misc.UltraButton()
        Me.t_neto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_pdd_Posto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_Oslob_Posto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_pdd = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_odbit = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_iznosneodan = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_netoPrihod = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.c_nacinisp = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.t_trans_smet = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_opstina = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.c_subtip = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.c_pdd_tip = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_prezime = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_ime = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_bruto_regres = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_email = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_edb = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_XML = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Izbrishi_site_Stavki = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_zabaleska = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.C_zirosmetka = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_VkupnoPDD = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_VkupnoNeto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.T_vkupnoBruto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.chk_Vraboteni = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_trez_Nalozi = New Infragistics.Win.Misc.UltraButton()
        CType(Me.C_firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_dataOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_datado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_konttel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.t_bruto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ID_Presmetka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_data_Prihod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_embg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_neto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_pdd_Posto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Oslob_Posto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_pdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_odbit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_iznosneodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_netoPrihod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_nacinisp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_trans_smet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_opstina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_subtip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_pdd_tip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_prezime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_bruto_regres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_email, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_edb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_zabaleska, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_zirosmetka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.t_VkupnoPDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_VkupnoNeto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_vkupnoBruto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Vraboteni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Appearance45.TextHAlignAsString = "Right"
        Appearance45.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance45
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 14)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(149, 23)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Одберете Субјект :"
        '
        'UltraLabel2
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance1
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 44)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(149, 23)
        Me.UltraLabel2.TabIndex = 0
        Me.UltraLabel2.Text = "Од Датум :"
        '
        'UltraLabel3
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance2
        Me.UltraLabel3.Location = New System.Drawing.Point(287, 43)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(95, 23)
        Me.UltraLabel3.TabIndex = 0
        Me.UltraLabel3.Text = "До Датум :"
        '
        'UltraLabel4
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance3
        Me.UltraLabel4.Location = New System.Drawing.Point(507, 42)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(95, 23)
        Me.UltraLabel4.TabIndex = 0
        Me.UltraLabel4.Text = "е-маил :"
        '
        'UltraLabel5
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance4
        Me.UltraLabel5.Location = New System.Drawing.Point(748, 42)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(115, 23)
        Me.UltraLabel5.TabIndex = 0
        Me.UltraLabel5.Text = "Контакт тел. :"
        '
        'C_firma
        '
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.C_firma.DisplayLayout.Appearance = Appearance5
        Me.C_firma.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C_firma.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.C_firma.DisplayLayout.GroupByBox.Appearance = Appearance6
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_firma.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.C_firma.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance8.BackColor2 = System.Drawing.SystemColors.Control
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_firma.DisplayLayout.GroupByBox.PromptAppearance = Appearance8
        Me.C_firma.DisplayLayout.MaxColScrollRegions = 1
        Me.C_firma.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_firma.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.SystemColors.Highlight
        Appearance10.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.C_firma.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.C_firma.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.C_firma.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance46.BackColor = System.Drawing.SystemColors.Window
        Me.C_firma.DisplayLayout.Override.CardAreaAppearance = Appearance46
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Appearance11.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.C_firma.DisplayLayout.Override.CellAppearance = Appearance11
        Me.C_firma.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.C_firma.DisplayLayout.Override.CellPadding = 0
        Appearance12.BackColor = System.Drawing.SystemColors.Control
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.C_firma.DisplayLayout.Override.GroupByRowAppearance = Appearance12
        Appearance13.TextHAlignAsString = "Left"
        Me.C_firma.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.C_firma.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.C_firma.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.Color.Silver
        Me.C_firma.DisplayLayout.Override.RowAppearance = Appearance14
        Me.C_firma.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.C_firma.DisplayLayout.Override.TemplateAddRowAppearance = Appearance15
        Me.C_firma.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.C_firma.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.C_firma.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.C_firma.Location = New System.Drawing.Point(167, 12)
        Me.C_firma.Name = "C_firma"
        Me.C_firma.Size = New System.Drawing.Size(334, 25)
        Me.C_firma.TabIndex = 1
        '
        'c_dataOd
        '
        Me.c_dataOd.DateTime = New Date(2018, 1, 16, 0, 0, 0, 0)
        Me.c_dataOd.Location = New System.Drawing.Point(167, 43)
        Me.c_dataOd.Name = "c_dataOd"
        Me.c_dataOd.Size = New System.Drawing.Size(114, 24)
        Me.c_dataOd.TabIndex = 2
        Me.c_dataOd.Value = New Date(2018, 1, 16, 0, 0, 0, 0)
        '
        'c_datado
        '
        Me.c_datado.DateTime = New Date(2018, 1, 16, 0, 0, 0, 0)
        Me.c_datado.Location = New System.Drawing.Point(388, 42)
        Me.c_datado.Name = "c_datado"
        Me.c_datado.Size = New System.Drawing.Size(114, 24)
        Me.c_datado.TabIndex = 2
        Me.c_datado.Value = New Date(2018, 1, 16, 0, 0, 0, 0)
        '
        't_konttel
        '
        Me.t_konttel.Location = New System.Drawing.Point(869, 44)
        Me.t_konttel.Name = "t_konttel"
        Me.t_konttel.Size = New System.Drawing.Size(171, 24)
        Me.t_konttel.TabIndex = 3
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel22)
        Me.UltraGroupBox1.Controls.Add(Me.t_bruto)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel31)
        Me.UltraGroupBox1.Controls.Add(Me.t_ID_Presmetka)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel25)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel24)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel23)
        Me.UltraGroupBox1.Controls.Add(Me.c_data_Prihod)
        Me.UltraGroupBox1.Controls.Add(Me.c_embg)
        Me.UltraGroupBox1.Controls.Add(Me.t_search)
        Me.UltraGroupBox1.Controls.Add(Me.btn_brishi)
        Me.UltraGroupBox1.Controls.Add(Me.btn_snimi)
        Me.UltraGroupBox1.Controls.Add(Me.btn_nov_Upis)
        Me.UltraGroupBox1.Controls.Add(Me.t_neto)
        Me.UltraGroupBox1.Controls.Add(Me.t_pdd_Posto)
        Me.UltraGroupBox1.Controls.Add(Me.t_Oslob_Posto)
        Me.UltraGroupBox1.Controls.Add(Me.t_pdd)
        Me.UltraGroupBox1.Controls.Add(Me.t_odbit)
        Me.UltraGroupBox1.Controls.Add(Me.t_iznosneodan)
        Me.UltraGroupBox1.Controls.Add(Me.t_netoPrihod)
        Me.UltraGroupBox1.Controls.Add(Me.c_nacinisp)
        Me.UltraGroupBox1.Controls.Add(Me.t_trans_smet)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel11)
        Me.UltraGroupBox1.Controls.Add(Me.c_opstina)
        Me.UltraGroupBox1.Controls.Add(Me.c_subtip)
        Me.UltraGroupBox1.Controls.Add(Me.c_pdd_tip)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel26)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel19)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel18)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel17)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel13)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel16)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel27)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel9)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel12)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel8)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel7)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel6)
        Me.UltraGroupBox1.Controls.Add(Me.t_prezime)
        Me.UltraGroupBox1.Controls.Add(Me.t_ime)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(12, 128)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(1111, 224)
        Me.UltraGroupBox1.TabIndex = 4
        Me.UltraGroupBox1.Text = "Детали за ставка"
        '
        'UltraLabel22
        '
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance16
        Me.UltraLabel22.Location = New System.Drawing.Point(38, 183)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(128, 24)
        Me.UltraLabel22.TabIndex = 15
        Me.UltraLabel22.Text = "Датум на приход:"
        '
        't_bruto
        '
        Me.t_bruto.Location = New System.Drawing.Point(203, 113)
        Me.t_bruto.MaskInput = "nnn,nnn,nnn,nnn"
        Me.t_bruto.Name = "t_bruto"
        Me.t_bruto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_bruto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_bruto.Size = New System.Drawing.Size(129, 24)
        Me.t_bruto.TabIndex = 7
        '
        'UltraLabel31
        '
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance17
        Me.UltraLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel31.Location = New System.Drawing.Point(-16, 113)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(213, 23)
        Me.UltraLabel31.TabIndex = 0
        Me.UltraLabel31.Text = "Бруто Приход :"
        '
        't_ID_Presmetka
        '
        Me.t_ID_Presmetka.Location = New System.Drawing.Point(12, 188)
        Me.t_ID_Presmetka.Name = "t_ID_Presmetka"
        Me.t_ID_Presmetka.ReadOnly = True
        Me.t_ID_Presmetka.Size = New System.Drawing.Size(72, 24)
        Me.t_ID_Presmetka.TabIndex = 14
        Me.t_ID_Presmetka.TabStop = False
        Me.t_ID_Presmetka.Visible = False
        '
        'UltraLabel25
        '
        Me.UltraLabel25.Location = New System.Drawing.Point(1044, 110)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(58, 23)
        Me.UltraLabel25.TabIndex = 16
        Me.UltraLabel25.Text = "%"
        '
        'UltraLabel24
        '
        Me.UltraLabel24.Location = New System.Drawing.Point(800, 111)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(36, 23)
        Me.UltraLabel24.TabIndex = 16
        Me.UltraLabel24.Text = "%"
        '
        'UltraLabel23
        '
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel23.Appearance = Appearance18
        Me.UltraLabel23.Location = New System.Drawing.Point(643, 110)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(58, 23)
        Me.UltraLabel23.TabIndex = 16
        Me.UltraLabel23.Text = "ПДД :"
        '
        'c_data_Prihod
        '
        Me.c_data_Prihod.DateTime = New Date(2018, 1, 16, 0, 0, 0, 0)
        Me.c_data_Prihod.Location = New System.Drawing.Point(172, 183)
        Me.c_data_Prihod.Name = "c_data_Prihod"
        Me.c_data_Prihod.Size = New System.Drawing.Size(129, 24)
        Me.c_data_Prihod.TabIndex = 14
        Me.c_data_Prihod.Value = New Date(2018, 1, 16, 0, 0, 0, 0)
        '
        'c_embg
        '
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_embg.DisplayLayout.Appearance = Appearance19
        Me.c_embg.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_embg.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance20.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me.c_embg.DisplayLayout.GroupByBox.Appearance = Appearance20
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_embg.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance21
        Me.c_embg.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance22.BackColor2 = System.Drawing.SystemColors.Control
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_embg.DisplayLayout.GroupByBox.PromptAppearance = Appearance22
        Me.c_embg.DisplayLayout.MaxColScrollRegions = 1
        Me.c_embg.DisplayLayout.MaxRowScrollRegions = 1
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_embg.DisplayLayout.Override.ActiveCellAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.SystemColors.Highlight
        Appearance24.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_embg.DisplayLayout.Override.ActiveRowAppearance = Appearance24
        Me.c_embg.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_embg.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Me.c_embg.DisplayLayout.Override.CardAreaAppearance = Appearance25
        Appearance26.BorderColor = System.Drawing.Color.Silver
        Appearance26.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_embg.DisplayLayout.Override.CellAppearance = Appearance26
        Me.c_embg.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_embg.DisplayLayout.Override.CellPadding = 0
        Appearance27.BackColor = System.Drawing.SystemColors.Control
        Appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance27.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance27.BorderColor = System.Drawing.SystemColors.Window
        Me.c_embg.DisplayLayout.Override.GroupByRowAppearance = Appearance27
        Appearance28.TextHAlignAsString = "Left"
        Me.c_embg.DisplayLayout.Override.HeaderAppearance = Appearance28
        Me.c_embg.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_embg.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.BorderColor = System.Drawing.Color.Silver
        Me.c_embg.DisplayLayout.Override.RowAppearance = Appearance29
        Me.c_embg.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_embg.DisplayLayout.Override.TemplateAddRowAppearance = Appearance30
        Me.c_embg.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_embg.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_embg.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_embg.Location = New System.Drawing.Point(129, 21)
        Me.c_embg.Name = "c_embg"
        Me.c_embg.Size = New System.Drawing.Size(203, 25)
        Me.c_embg.TabIndex = 10
        '
        't_search
        '
        Me.t_search.BorderShadowColor = System.Drawing.Color.Empty
        Me.t_search.Image = CType(resources.GetObject("t_search.Image"), Object)
        Me.t_search.Location = New System.Drawing.Point(343, 16)
        Me.t_search.Name = "t_search"
        Me.t_search.Size = New System.Drawing.Size(27, 27)
        Me.t_search.TabIndex = 9
        '
        'btn_brishi
        '
        Me.btn_brishi.Location = New System.Drawing.Point(949, 180)
        Me.btn_brishi.Name = "btn_brishi"
        Me.btn_brishi.Size = New System.Drawing.Size(138, 32)
        Me.btn_brishi.TabIndex = 8
        Me.btn_brishi.Text = "Бриши"
        '
        'btn_snimi
        '
        Me.btn_snimi.Location = New System.Drawing.Point(750, 180)
        Me.btn_snimi.Name = "btn_snimi"
        Me.btn_snimi.Size = New System.Drawing.Size(138, 32)
        Me.btn_snimi.TabIndex = 8
        Me.btn_snimi.Text = "Сними"
        '
        'btn_nov_Upis
        '
        Me.btn_nov_Upis.Location = New System.Drawing.Point(563, 180)
        Me.btn_nov_Upis.Name = "btn_nov_Upis"
        Me.btn_nov_Upis.Size = New System.Drawing.Size(138, 32)
        Me.btn_nov_Upis.TabIndex = 8
        Me.btn_nov_Upis.Text = "Нов Упис"
        '
        't_neto
        '
        Me.t_neto.Location = New System.Drawing.Point(973, 149)
        Me.t_neto.MaskInput = "nnn,nnn,nnn,nnn"
        Me.t_neto.Name = "t_neto"
        Me.t_neto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_neto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_neto.Size = New System.Drawing.Size(129, 24)
        Me.t_neto.TabIndex = 7
        '
        't_pdd_Posto
        '
        Me.t_pdd_Posto.Location = New System.Drawing.Point(707, 110)
        Me.t_pdd_Posto.MaskInput = "nnn.nn"
        Me.t_pdd_Posto.Name = "t_pdd_Posto"
        Me.t_pdd_Posto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_pdd_Posto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_pdd_Posto.ReadOnly = True
        Me.t_pdd_Posto.Size = New System.Drawing.Size(87, 24)
        Me.t_pdd_Posto.TabIndex = 7
        Me.t_pdd_Posto.TabStop = False
        '
        't_Oslob_Posto
        '
        Me.t_Oslob_Posto.Location = New System.Drawing.Point(973, 110)
        Me.t_Oslob_Posto.MaskInput = "nn.nn"
        Me.t_Oslob_Posto.Name = "t_Oslob_Posto"
        Me.t_Oslob_Posto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Oslob_Posto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Oslob_Posto.ReadOnly = True
        Me.t_Oslob_Posto.Size = New System.Drawing.Size(68, 24)
        Me.t_Oslob_Posto.TabIndex = 7
        Me.t_Oslob_Posto.TabStop = False
        '
        't_pdd
        '
        Me.t_pdd.Location = New System.Drawing.Point(707, 149)
        Me.t_pdd.MaskInput = "nnn,nnn,nnn,nnn"
        Me.t_pdd.Name = "t_pdd"
        Me.t_pdd.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_pdd.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_pdd.Size = New System.Drawing.Size(129, 24)
        Me.t_pdd.TabIndex = 7
        '
        't_odbit
        '
        Me.t_odbit.Location = New System.Drawing.Point(441, 150)
        Me.t_odbit.MaskInput = "nnn,nnn,nnn,nnn"
        Me.t_odbit.Name = "t_odbit"
        Me.t_odbit.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_odbit.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_odbit.Size = New System.Drawing.Size(129, 24)
        Me.t_odbit.TabIndex = 7
        '
        't_iznosneodan
        '
        Me.t_iznosneodan.Location = New System.Drawing.Point(172, 150)
        Me.t_iznosneodan.MaskInput = "nnn,nnn,nnn,nnn"
        Me.t_iznosneodan.Name = "t_iznosneodan"
        Me.t_iznosneodan.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_iznosneodan.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_iznosneodan.Size = New System.Drawing.Size(129, 24)
        Me.t_iznosneodan.TabIndex = 7
        '
        't_netoPrihod
        '
        Me.t_netoPrihod.Location = New System.Drawing.Point(441, 113)
        Me.t_netoPrihod.MaskInput = "nnn,nnn,nnn,nnn"
        Me.t_netoPrihod.Name = "t_netoPrihod"
        Me.t_netoPrihod.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_netoPrihod.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_netoPrihod.Size = New System.Drawing.Size(129, 24)
        Me.t_netoPrihod.TabIndex = 7
        '
        'c_nacinisp
        '
        ValueListItem1.DataValue = "00001"
        ValueListItem1.DisplayText = "Трансакциска сметка"
        ValueListItem2.DataValue = "00002"
        ValueListItem2.DisplayText = "Друг начин"
        Me.c_nacinisp.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.c_nacinisp.Location = New System.Drawing.Point(863, 22)
        Me.c_nacinisp.Name = "c_nacinisp"
        Me.c_nacinisp.Size = New System.Drawing.Size(226, 24)
        Me.c_nacinisp.TabIndex = 6
        '
        't_trans_smet
        '
        Me.t_trans_smet.Location = New System.Drawing.Point(863, 51)
        Me.t_trans_smet.Name = "t_trans_smet"
        Me.t_trans_smet.Size = New System.Drawing.Size(226, 24)
        Me.t_trans_smet.TabIndex = 3
        '
        'UltraLabel11
        '
        Appearance31.TextHAlignAsString = "Right"
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance31
        Me.UltraLabel11.Location = New System.Drawing.Point(673, 50)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(184, 23)
        Me.UltraLabel11.TabIndex = 0
        Me.UltraLabel11.Text = "Трансакциона Сметка :"
        '
        'c_opstina
        '
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_opstina.DisplayLayout.Appearance = Appearance32
        Me.c_opstina.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_opstina.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance33.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance33.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance33.BorderColor = System.Drawing.SystemColors.Window
        Me.c_opstina.DisplayLayout.GroupByBox.Appearance = Appearance33
        Appearance34.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_opstina.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance34
        Me.c_opstina.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance35.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance35.BackColor2 = System.Drawing.SystemColors.Control
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance35.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_opstina.DisplayLayout.GroupByBox.PromptAppearance = Appearance35
        Me.c_opstina.DisplayLayout.MaxColScrollRegions = 1
        Me.c_opstina.DisplayLayout.MaxRowScrollRegions = 1
        Appearance36.BackColor = System.Drawing.SystemColors.Window
        Appearance36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_opstina.DisplayLayout.Override.ActiveCellAppearance = Appearance36
        Appearance37.BackColor = System.Drawing.SystemColors.Highlight
        Appearance37.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_opstina.DisplayLayout.Override.ActiveRowAppearance = Appearance37
        Me.c_opstina.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_opstina.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Me.c_opstina.DisplayLayout.Override.CardAreaAppearance = Appearance38
        Appearance39.BorderColor = System.Drawing.Color.Silver
        Appearance39.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_opstina.DisplayLayout.Override.CellAppearance = Appearance39
        Me.c_opstina.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_opstina.DisplayLayout.Override.CellPadding = 0
        Appearance40.BackColor = System.Drawing.SystemColors.Control
        Appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance40.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance40.BorderColor = System.Drawing.SystemColors.Window
        Me.c_opstina.DisplayLayout.Override.GroupByRowAppearance = Appearance40
        Appearance41.TextHAlignAsString = "Left"
        Me.c_opstina.DisplayLayout.Override.HeaderAppearance = Appearance41
        Me.c_opstina.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_opstina.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance42.BackColor = System.Drawing.SystemColors.Window
        Appearance42.BorderColor = System.Drawing.Color.Silver
        Me.c_opstina.DisplayLayout.Override.RowAppearance = Appearance42
        Me.c_opstina.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance43.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_opstina.DisplayLayout.Override.TemplateAddRowAppearance = Appearance43
        Me.c_opstina.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_opstina.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_opstina.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_opstina.Location = New System.Drawing.Point(129, 52)
        Me.c_opstina.Name = "c_opstina"
        Me.c_opstina.Size = New System.Drawing.Size(241, 25)
        Me.c_opstina.TabIndex = 5
        '
        'c_subtip
        '
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_subtip.DisplayLayout.Appearance = Appearance44
        Me.c_subtip.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_subtip.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance47.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance47.BorderColor = System.Drawing.SystemColors.Window
        Me.c_subtip.DisplayLayout.GroupByBox.Appearance = Appearance47
        Appearance48.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_subtip.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance48
        Me.c_subtip.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance49.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance49.BackColor2 = System.Drawing.SystemColors.Control
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance49.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_subtip.DisplayLayout.GroupByBox.PromptAppearance = Appearance49
        Me.c_subtip.DisplayLayout.MaxColScrollRegions = 1
        Me.c_subtip.DisplayLayout.MaxRowScrollRegions = 1
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_subtip.DisplayLayout.Override.ActiveCellAppearance = Appearance50
        Appearance51.BackColor = System.Drawing.SystemColors.Highlight
        Appearance51.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_subtip.DisplayLayout.Override.ActiveRowAppearance = Appearance51
        Me.c_subtip.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_subtip.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance52.BackColor = System.Drawing.SystemColors.Window
        Me.c_subtip.DisplayLayout.Override.CardAreaAppearance = Appearance52
        Appearance53.BorderColor = System.Drawing.Color.Silver
        Appearance53.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_subtip.DisplayLayout.Override.CellAppearance = Appearance53
        Me.c_subtip.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_subtip.DisplayLayout.Override.CellPadding = 0
        Appearance54.BackColor = System.Drawing.SystemColors.Control
        Appearance54.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance54.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance54.BorderColor = System.Drawing.SystemColors.Window
        Me.c_subtip.DisplayLayout.Override.GroupByRowAppearance = Appearance54
        Appearance55.TextHAlignAsString = "Left"
        Me.c_subtip.DisplayLayout.Override.HeaderAppearance = Appearance55
        Me.c_subtip.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_subtip.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance56.BackColor = System.Drawing.SystemColors.Window
        Appearance56.BorderColor = System.Drawing.Color.Silver
        Me.c_subtip.DisplayLayout.Override.RowAppearance = Appearance56
        Me.c_subtip.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance57.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_subtip.DisplayLayout.Override.TemplateAddRowAppearance = Appearance57
        Me.c_subtip.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_subtip.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_subtip.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_subtip.Location = New System.Drawing.Point(643, 79)
        Me.c_subtip.Name = "c_subtip"
        Me.c_subtip.Size = New System.Drawing.Size(446, 25)
        Me.c_subtip.TabIndex = 1
        '
        'c_pdd_tip
        '
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        Appearance58.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_pdd_tip.DisplayLayout.Appearance = Appearance58
        Me.c_pdd_tip.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_pdd_tip.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance59.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance59.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance59.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance59.BorderColor = System.Drawing.SystemColors.Window
        Me.c_pdd_tip.DisplayLayout.GroupByBox.Appearance = Appearance59
        Appearance60.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_pdd_tip.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance60
        Me.c_pdd_tip.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance61.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance61.BackColor2 = System.Drawing.SystemColors.Control
        Appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance61.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_pdd_tip.DisplayLayout.GroupByBox.PromptAppearance = Appearance61
        Me.c_pdd_tip.DisplayLayout.MaxColScrollRegions = 1
        Me.c_pdd_tip.DisplayLayout.MaxRowScrollRegions = 1
        Appearance62.BackColor = System.Drawing.SystemColors.Window
        Appearance62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_pdd_tip.DisplayLayout.Override.ActiveCellAppearance = Appearance62
        Appearance63.BackColor = System.Drawing.SystemColors.Highlight
        Appearance63.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_pdd_tip.DisplayLayout.Override.ActiveRowAppearance = Appearance63
        Me.c_pdd_tip.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_pdd_tip.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance64.BackColor = System.Drawing.SystemColors.Window
        Me.c_pdd_tip.DisplayLayout.Override.CardAreaAppearance = Appearance64
        Appearance65.BorderColor = System.Drawing.Color.Silver
        Appearance65.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_pdd_tip.DisplayLayout.Override.CellAppearance = Appearance65
        Me.c_pdd_tip.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_pdd_tip.DisplayLayout.Override.CellPadding = 0
        Appearance66.BackColor = System.Drawing.SystemColors.Control
        Appearance66.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance66.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance66.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance66.BorderColor = System.Drawing.SystemColors.Window
        Me.c_pdd_tip.DisplayLayout.Override.GroupByRowAppearance = Appearance66
        Appearance67.TextHAlignAsString = "Left"
        Me.c_pdd_tip.DisplayLayout.Override.HeaderAppearance = Appearance67
        Me.c_pdd_tip.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_pdd_tip.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance68.BackColor = System.Drawing.SystemColors.Window
        Appearance68.BorderColor = System.Drawing.Color.Silver
        Me.c_pdd_tip.DisplayLayout.Override.RowAppearance = Appearance68
        Me.c_pdd_tip.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance69.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_pdd_tip.DisplayLayout.Override.TemplateAddRowAppearance = Appearance69
        Me.c_pdd_tip.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_pdd_tip.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_pdd_tip.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_pdd_tip.Location = New System.Drawing.Point(129, 81)
        Me.c_pdd_tip.Name = "c_pdd_tip"
        Me.c_pdd_tip.Size = New System.Drawing.Size(360, 25)
        Me.c_pdd_tip.TabIndex = 1
        '
        'UltraLabel26
        '
        Appearance70.TextHAlignAsString = "Right"
        Appearance70.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance70
        Me.UltraLabel26.Location = New System.Drawing.Point(842, 111)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(125, 24)
        Me.UltraLabel26.TabIndex = 0
        Me.UltraLabel26.Text = "Ослободување :"
        '
        'UltraLabel19
        '
        Appearance71.TextHAlignAsString = "Right"
        Appearance71.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance71
        Me.UltraLabel19.Location = New System.Drawing.Point(842, 149)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(125, 24)
        Me.UltraLabel19.TabIndex = 0
        Me.UltraLabel19.Text = "Нето приход :"
        '
        'UltraLabel18
        '
        Appearance72.TextHAlignAsString = "Right"
        Appearance72.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance72
        Me.UltraLabel18.Location = New System.Drawing.Point(576, 149)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(125, 24)
        Me.UltraLabel18.TabIndex = 0
        Me.UltraLabel18.Text = "ПДД :"
        '
        'UltraLabel10
        '
        Appearance73.TextHAlignAsString = "Right"
        Appearance73.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance73
        Me.UltraLabel10.Location = New System.Drawing.Point(700, 22)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(157, 23)
        Me.UltraLabel10.TabIndex = 0
        Me.UltraLabel10.Text = "Начин на исплата :"
        '
        'UltraLabel17
        '
        Appearance74.TextHAlignAsString = "Right"
        Appearance74.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance74
        Me.UltraLabel17.Location = New System.Drawing.Point(307, 150)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(128, 24)
        Me.UltraLabel17.TabIndex = 0
        Me.UltraLabel17.Text = "Одбитоци :"
        '
        'UltraLabel13
        '
        Appearance75.TextHAlignAsString = "Right"
        Appearance75.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance75
        Me.UltraLabel13.Location = New System.Drawing.Point(495, 82)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(142, 23)
        Me.UltraLabel13.TabIndex = 0
        Me.UltraLabel13.Text = "Под вид приход :"
        '
        'UltraLabel16
        '
        Appearance76.TextHAlignAsString = "Right"
        Appearance76.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance76
        Me.UltraLabel16.Location = New System.Drawing.Point(7, 140)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(159, 34)
        Me.UltraLabel16.TabIndex = 0
        Me.UltraLabel16.Text = "Износ кој не подлежи на одданочување"
        '
        'UltraLabel27
        '
        Appearance77.TextHAlignAsString = "Right"
        Appearance77.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance77
        Me.UltraLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel27.Location = New System.Drawing.Point(307, 114)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(128, 23)
        Me.UltraLabel27.TabIndex = 0
        Me.UltraLabel27.Text = "Нето Приход :"
        '
        'UltraLabel9
        '
        Appearance78.TextHAlignAsString = "Right"
        Appearance78.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance78
        Me.UltraLabel9.Location = New System.Drawing.Point(7, 52)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(116, 23)
        Me.UltraLabel9.TabIndex = 0
        Me.UltraLabel9.Text = "Општина :"
        '
        'UltraLabel12
        '
        Appearance79.TextHAlignAsString = "Right"
        Appearance79.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance79
        Me.UltraLabel12.Location = New System.Drawing.Point(7, 81)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(116, 23)
        Me.UltraLabel12.TabIndex = 0
        Me.UltraLabel12.Text = "Вид приход :"
        '
        'UltraLabel8
        '
        Appearance80.TextHAlignAsString = "Right"
        Appearance80.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance80
        Me.UltraLabel8.Location = New System.Drawing.Point(307, 49)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(142, 23)
        Me.UltraLabel8.TabIndex = 0
        Me.UltraLabel8.Text = "Презиме :"
        '
        'UltraLabel7
        '
        Appearance81.TextHAlignAsString = "Right"
        Appearance81.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance81
        Me.UltraLabel7.Location = New System.Drawing.Point(333, 20)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(116, 23)
        Me.UltraLabel7.TabIndex = 0
        Me.UltraLabel7.Text = "Име :"
        '
        'UltraLabel6
        '
        Appearance82.TextHAlignAsString = "Right"
        Appearance82.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance82
        Me.UltraLabel6.Location = New System.Drawing.Point(7, 21)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(116, 23)
        Me.UltraLabel6.TabIndex = 0
        Me.UltraLabel6.Text = "ЕМБГ :"
        '
        't_prezime
        '
        Me.t_prezime.Location = New System.Drawing.Point(455, 51)
        Me.t_prezime.Name = "t_prezime"
        Me.t_prezime.Size = New System.Drawing.Size(199, 24)
        Me.t_prezime.TabIndex = 3
        '
        't_ime
        '
        Me.t_ime.Location = New System.Drawing.Point(455, 21)
        Me.t_ime.Name = "t_ime"
        Me.t_ime.Size = New System.Drawing.Size(199, 24)
        Me.t_ime.TabIndex = 3
        '
        't_bruto_regres
        '
        Me.t_bruto_regres.Location = New System.Drawing.Point(229, 23)
        Me.t_bruto_regres.MaskInput = "nnn,nnn,nnn,nnn"
        Me.t_bruto_regres.Name = "t_bruto_regres"
        Me.t_bruto_regres.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_bruto_regres.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_bruto_regres.Size = New System.Drawing.Size(129, 24)
        Me.t_bruto_regres.TabIndex = 7
        '
        'UltraLabel15
        '
        Appearance83.TextHAlignAsString = "Right"
        Appearance83.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance83
        Me.UltraLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel15.Location = New System.Drawing.Point(10, 23)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(213, 23)
        Me.UltraLabel15.TabIndex = 0
        Me.UltraLabel15.Text = "Бруто Приход за РЕГРЕС :"
        '
        't_email
        '
        Me.t_email.Location = New System.Drawing.Point(608, 41)
        Me.t_email.Name = "t_email"
        Me.t_email.Size = New System.Drawing.Size(134, 24)
        Me.t_email.TabIndex = 3
        '
        'UltraLabel14
        '
        Appearance84.TextHAlignAsString = "Right"
        Appearance84.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance84
        Me.UltraLabel14.Location = New System.Drawing.Point(513, 9)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(89, 23)
        Me.UltraLabel14.TabIndex = 0
        Me.UltraLabel14.Text = "ЕДБ :"
        '
        't_edb
        '
        Me.t_edb.Location = New System.Drawing.Point(608, 9)
        Me.t_edb.Name = "t_edb"
        Me.t_edb.Size = New System.Drawing.Size(134, 24)
        Me.t_edb.TabIndex = 3
        '
        'DG
        '
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column11, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column10, Me.Column16, Me.Column17, Me.Column18})
        Me.DG.Location = New System.Drawing.Point(12, 358)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.Size = New System.Drawing.Size(1111, 230)
        Me.DG.TabIndex = 5
        '
        'Column1
        '
        Me.Column1.HeaderText = "Р. Бр."
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "ЕМГБ"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 130
        '
        'Column3
        '
        Me.Column3.HeaderText = "Име"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 200
        '
        'Column11
        '
        Me.Column11.HeaderText = "Презиме"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 200
        '
        'Column4
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column4.HeaderText = "Вид на Приход"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column5.HeaderText = "Под Вид на Приход"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column6.HeaderText = "Бруто Износ"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column7.HeaderText = "Нето"
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column8.HeaderText = "ПДД"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column9.HeaderText = "Ослободување"
        Me.Column9.Name = "Column9"
        '
        'Column12
        '
        Me.Column12.HeaderText = "Начин"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 50
        '
        'Column13
        '
        Me.Column13.HeaderText = "Трансакциона Сметка"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 130
        '
        'Column14
        '
        DataGridViewCellStyle12.Format = "d"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column14.HeaderText = "Датум на Приход"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 90
        '
        'Column15
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column15.HeaderText = "Општина"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 50
        '
        'Column10
        '
        Me.Column10.HeaderText = "ФИД"
        Me.Column10.Name = "Column10"
        Me.Column10.Visible = False
        '
        'Column16
        '
        Me.Column16.HeaderText = "PresID"
        Me.Column16.Name = "Column16"
        Me.Column16.Visible = False
        '
        'Column17
        '
        Me.Column17.HeaderText = "Posto PDD"
        Me.Column17.Name = "Column17"
        Me.Column17.Visible = False
        '
        'Column18
        '
        Me.Column18.HeaderText = "Posto Oslob"
        Me.Column18.Name = "Column18"
        Me.Column18.Visible = False
        '
        'btn_XML
        '
        Me.btn_XML.Location = New System.Drawing.Point(12, 6)
        Me.btn_XML.Name = "btn_XML"
        Me.btn_XML.Size = New System.Drawing.Size(138, 45)
        Me.btn_XML.TabIndex = 8
        Me.btn_XML.Text = "Спреми XML"
        '
        'btn_Izbrishi_site_Stavki
        '
        Me.btn_Izbrishi_site_Stavki.Location = New System.Drawing.Point(156, 6)
        Me.btn_Izbrishi_site_Stavki.Name = "btn_Izbrishi_site_Stavki"
        Me.btn_Izbrishi_site_Stavki.Size = New System.Drawing.Size(138, 45)
        Me.btn_Izbrishi_site_Stavki.TabIndex = 8
        Me.btn_Izbrishi_site_Stavki.Text = "Избриши сите ставки"
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(444, 6)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(138, 45)
        Me.btn_izlez.TabIndex = 8
        Me.btn_izlez.Text = "Излез"
        '
        'UltraLabel20
        '
        Appearance85.TextHAlignAsString = "Right"
        Appearance85.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance85
        Me.UltraLabel20.Location = New System.Drawing.Point(748, 9)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(115, 23)
        Me.UltraLabel20.TabIndex = 0
        Me.UltraLabel20.Text = "Жиро С-та :"
        '
        't_zabaleska
        '
        Me.t_zabaleska.Location = New System.Drawing.Point(168, 76)
        Me.t_zabaleska.Name = "t_zabaleska"
        Me.t_zabaleska.Size = New System.Drawing.Size(334, 24)
        Me.t_zabaleska.TabIndex = 11
        '
        'UltraLabel21
        '
        Appearance86.TextHAlignAsString = "Right"
        Appearance86.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance86
        Me.UltraLabel21.Location = New System.Drawing.Point(20, 77)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(142, 23)
        Me.UltraLabel21.TabIndex = 10
        Me.UltraLabel21.Text = "Забекешка :"
        '
        'C_zirosmetka
        '
        Me.C_zirosmetka.Location = New System.Drawing.Point(869, 8)
        Me.C_zirosmetka.Name = "C_zirosmetka"
        Me.C_zirosmetka.Size = New System.Drawing.Size(171, 24)
        Me.C_zirosmetka.TabIndex = 12
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_trez_Nalozi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel30)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_VkupnoPDD)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel29)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel28)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_VkupnoNeto)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.T_vkupnoBruto)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_XML)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Izbrishi_site_Stavki)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_izlez)
        Me.UltraPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 594)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(1135, 63)
        Me.UltraPanel1.TabIndex = 13
        '
        'UltraLabel30
        '
        Appearance127.TextHAlignAsString = "Right"
        Appearance127.TextVAlignAsString = "Middle"
        Me.UltraLabel30.Appearance = Appearance127
        Me.UltraLabel30.Location = New System.Drawing.Point(863, 17)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(125, 24)
        Me.UltraLabel30.TabIndex = 20
        Me.UltraLabel30.Text = "Вкупно ПДД :"
        '
        't_VkupnoPDD
        '
        Me.t_VkupnoPDD.Location = New System.Drawing.Point(994, 16)
        Me.t_VkupnoPDD.MaskInput = "nnn,nnn,nnn,nnn"
        Me.t_VkupnoPDD.Name = "t_VkupnoPDD"
        Me.t_VkupnoPDD.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_VkupnoPDD.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_VkupnoPDD.Size = New System.Drawing.Size(129, 24)
        Me.t_VkupnoPDD.TabIndex = 19
        '
        'UltraLabel29
        '
        Appearance128.TextHAlignAsString = "Right"
        Appearance128.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance128
        Me.UltraLabel29.Location = New System.Drawing.Point(586, 34)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(125, 24)
        Me.UltraLabel29.TabIndex = 18
        Me.UltraLabel29.Text = "Вкупно Нето :"
        '
        'UltraLabel28
        '
        Appearance129.TextHAlignAsString = "Right"
        Appearance129.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance129
        Me.UltraLabel28.Location = New System.Drawing.Point(586, 4)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(125, 24)
        Me.UltraLabel28.TabIndex = 17
        Me.UltraLabel28.Text = "Вкупно Бруто :"
        '
        't_VkupnoNeto
        '
        Me.t_VkupnoNeto.Location = New System.Drawing.Point(717, 33)
        Me.t_VkupnoNeto.MaskInput = "nnn,nnn,nnn,nnn"
        Me.t_VkupnoNeto.Name = "t_VkupnoNeto"
        Me.t_VkupnoNeto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_VkupnoNeto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_VkupnoNeto.Size = New System.Drawing.Size(129, 24)
        Me.t_VkupnoNeto.TabIndex = 10
        '
        'T_vkupnoBruto
        '
        Me.T_vkupnoBruto.Location = New System.Drawing.Point(717, 3)
        Me.T_vkupnoBruto.MaskInput = "nnn,nnn,nnn,nnn"
        Me.T_vkupnoBruto.Name = "T_vkupnoBruto"
        Me.T_vkupnoBruto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.T_vkupnoBruto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.T_vkupnoBruto.Size = New System.Drawing.Size(129, 24)
        Me.T_vkupnoBruto.TabIndex = 9
        '
        'chk_Vraboteni
        '
        Me.chk_Vraboteni.Location = New System.Drawing.Point(168, 106)
        Me.chk_Vraboteni.Name = "chk_Vraboteni"
        Me.chk_Vraboteni.Size = New System.Drawing.Size(334, 20)
        Me.chk_Vraboteni.TabIndex = 14
        Me.chk_Vraboteni.Text = "Листа на вработени само во претпријатието"
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.UltraButton1)
        Me.UltraGroupBox2.Controls.Add(Me.t_bruto_regres)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel15)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(542, 71)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(581, 55)
        Me.UltraGroupBox2.TabIndex = 15
        Me.UltraGroupBox2.Text = "За генерирање на Е-ПДД за РЕГРЕС напишете БРУТО и Притиснете Генерирај."
        '
        'UltraButton1
        '
        Me.UltraButton1.Location = New System.Drawing.Point(364, 23)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(110, 23)
        Me.UltraButton1.TabIndex = 17
        Me.UltraButton1.Text = "Генерирај"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Р. Бр."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "ЕМГБ"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 130
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Име"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Презиме"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn5.HeaderText = "Вид на Приход"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn6.HeaderText = "Под Вид на Приход"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn7.HeaderText = "Бруто Износ"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn8.HeaderText = "Нето"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn9.HeaderText = "ПДД"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ослободување"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Начин"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 50
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Трансакциона Сметка"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 130
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle15.Format = "d"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn13.HeaderText = "Датум на Приход"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 90
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn14.HeaderText = "Општина"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 50
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "ФИД"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "PresID"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Posto PDD"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Posto Oslob"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'btn_trez_Nalozi
        '
        Me.btn_trez_Nalozi.Location = New System.Drawing.Point(300, 6)
        Me.btn_trez_Nalozi.Name = "btn_trez_Nalozi"
        Me.btn_trez_Nalozi.Size = New System.Drawing.Size(138, 45)
        Me.btn_trez_Nalozi.TabIndex = 21
        Me.btn_trez_Nalozi.Text = "Креирај Трезор Налози"
        '
        'plt_EPDD_Par_Firma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1135, 657)
        Me.Controls.Add(Me.UltraGroupBox2)
        Me.Controls.Add(Me.chk_Vraboteni)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.C_zirosmetka)
        Me.Controls.Add(Me.t_zabaleska)
        Me.Controls.Add(Me.UltraLabel21)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.t_email)
        Me.Controls.Add(Me.t_edb)
        Me.Controls.Add(Me.t_konttel)
        Me.Controls.Add(Me.c_datado)
        Me.Controls.Add(Me.c_dataOd)
        Me.Controls.Add(Me.C_firma)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel20)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "plt_EPDD_Par_Firma"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Е-ПДД"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.C_firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_dataOd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_datado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_konttel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.t_bruto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ID_Presmetka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_data_Prihod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_embg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_neto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_pdd_Posto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Oslob_Posto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_pdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_odbit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_iznosneodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_netoPrihod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_nacinisp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_trans_smet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_opstina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_subtip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_pdd_tip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_prezime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_bruto_regres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_email, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_edb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_zabaleska, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_zirosmetka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.t_VkupnoPDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_VkupnoNeto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_vkupnoBruto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Vraboteni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
