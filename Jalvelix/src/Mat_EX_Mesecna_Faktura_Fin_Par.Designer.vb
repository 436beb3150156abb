<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_EX_Mesecna_Faktura_Fin_Par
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton6 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton7 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton8 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_EX_Mesecna_Faktura_Fin_Par))
    Me.t_rokdena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
    Me.c_DataDo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
    Me.c_Data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
    Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
    Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
    Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
    Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
    Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
    Me.c_Godina = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
    Me.c_Mesec = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
    Me.grp_Usluga = New Infragistics.Win.Misc.UltraGroupBox()
    Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton()
    Me.btn_usl18 = New Infragistics.Win.Misc.UltraButton()
    Me.UltraButton6 = New Infragistics.Win.Misc.UltraButton()
    Me.btn_usl5 = New Infragistics.Win.Misc.UltraButton()
    Me.cmb_Usluga0 = New Infragistics.Win.UltraWinGrid.UltraCombo()
    Me.cmb_Usluga5 = New Infragistics.Win.UltraWinGrid.UltraCombo()
    Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
    Me.cmb_subAnal = New Infragistics.Win.UltraWinGrid.UltraCombo()
    Me.cmb_Usluga18 = New Infragistics.Win.UltraWinGrid.UltraCombo()
    Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
    Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
    Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
    Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
    Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton()
    Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
    Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton()
    Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
    Me.UltraButton5 = New Infragistics.Win.Misc.UltraButton()
    Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
    Me.cmb_7_0 = New Infragistics.Win.UltraWinGrid.UltraCombo()
    Me.cmb_7_18 = New Infragistics.Win.UltraWinGrid.UltraCombo()
    Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
    Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
    Me.cmb_7_5 = New Infragistics.Win.UltraWinGrid.UltraCombo()
    Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
    Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
    Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
    Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
    Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
    CType(Me.t_rokdena,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.c_DataDo,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.c_Data,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.c_Godina,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.c_Mesec,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.grp_Usluga,System.ComponentModel.ISupportInitialize).BeginInit
    Me.grp_Usluga.SuspendLayout
    CType(Me.cmb_Usluga0,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.cmb_Usluga5,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.cmb_subAnal,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.cmb_Usluga18,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.UltraGroupBox1,System.ComponentModel.ISupportInitialize).BeginInit
    Me.UltraGroupBox1.SuspendLayout
    CType(Me.cmb_7_0,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.cmb_7_18,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.cmb_ProdMesto,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.cmb_7_5,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.UltraGroupBox2,System.ComponentModel.ISupportInitialize).BeginInit
    Me.UltraGroupBox2.SuspendLayout
    Me.SuspendLayout
    '
    't_rokdena
    '
    Me.t_rokdena.Location = New System.Drawing.Point(355, 144)
    Me.t_rokdena.Name = "t_rokdena"
    Me.t_rokdena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.t_rokdena.ReadOnly = true
    Me.t_rokdena.Size = New System.Drawing.Size(57, 24)
    Me.t_rokdena.TabIndex = 81
    Me.t_rokdena.Value = 15
    '
    'c_DataDo
    '
    Me.c_DataDo.DateTime = New Date(2017, 6, 16, 0, 0, 0, 0)
    Me.c_DataDo.Location = New System.Drawing.Point(526, 142)
    Me.c_DataDo.MaskInput = "{date}"
    Me.c_DataDo.Name = "c_DataDo"
    Me.c_DataDo.ReadOnly = true
    Me.c_DataDo.Size = New System.Drawing.Size(109, 24)
    Me.c_DataDo.TabIndex = 79
    Me.c_DataDo.Value = New Date(2017, 6, 16, 0, 0, 0, 0)
    '
    'c_Data
    '
    Me.c_Data.DateTime = New Date(2017, 6, 16, 0, 0, 0, 0)
    Me.c_Data.Location = New System.Drawing.Point(134, 144)
    Me.c_Data.MaskInput = "{date}"
    Me.c_Data.Name = "c_Data"
    Me.c_Data.ReadOnly = true
    Me.c_Data.Size = New System.Drawing.Size(109, 24)
    Me.c_Data.TabIndex = 80
    Me.c_Data.Value = New Date(2017, 6, 16, 0, 0, 0, 0)
    '
    'UltraLabel5
    '
    Appearance1.TextHAlignAsString = "Right"
    Me.UltraLabel5.Appearance = Appearance1
    Me.UltraLabel5.Location = New System.Drawing.Point(420, 146)
    Me.UltraLabel5.Name = "UltraLabel5"
    Me.UltraLabel5.Size = New System.Drawing.Size(100, 23)
    Me.UltraLabel5.TabIndex = 77
    Me.UltraLabel5.Text = "Датум До:"
    '
    'UltraLabel4
    '
    Appearance2.TextHAlignAsString = "Right"
    Me.UltraLabel4.Appearance = Appearance2
    Me.UltraLabel4.Location = New System.Drawing.Point(249, 146)
    Me.UltraLabel4.Name = "UltraLabel4"
    Me.UltraLabel4.Size = New System.Drawing.Size(100, 23)
    Me.UltraLabel4.TabIndex = 78
    Me.UltraLabel4.Text = "Рок дена :"
    '
    'UltraLabel3
    '
    Appearance3.TextHAlignAsString = "Right"
    Me.UltraLabel3.Appearance = Appearance3
    Me.UltraLabel3.Location = New System.Drawing.Point(28, 148)
    Me.UltraLabel3.Name = "UltraLabel3"
    Me.UltraLabel3.Size = New System.Drawing.Size(100, 23)
    Me.UltraLabel3.TabIndex = 76
    Me.UltraLabel3.Text = "Датум :"
    '
    'UltraLabel2
    '
    Appearance4.TextHAlignAsString = "Right"
    Me.UltraLabel2.Appearance = Appearance4
    Me.UltraLabel2.Location = New System.Drawing.Point(420, 113)
    Me.UltraLabel2.Name = "UltraLabel2"
    Me.UltraLabel2.Size = New System.Drawing.Size(100, 23)
    Me.UltraLabel2.TabIndex = 74
    Me.UltraLabel2.Text = "Година :"
    '
    'UltraLabel1
    '
    Appearance5.TextHAlignAsString = "Right"
    Me.UltraLabel1.Appearance = Appearance5
    Me.UltraLabel1.Location = New System.Drawing.Point(28, 118)
    Me.UltraLabel1.Name = "UltraLabel1"
    Me.UltraLabel1.Size = New System.Drawing.Size(100, 23)
    Me.UltraLabel1.TabIndex = 75
    Me.UltraLabel1.Text = "Месец :"
    '
    'c_Godina
    '
    ValueListItem1.DataValue = "2017"
    ValueListItem2.DataValue = "2018"
    ValueListItem3.DataValue = "2019"
    ValueListItem4.DataValue = "2020"
    ValueListItem5.DataValue = "2021"
    Me.c_Godina.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5})
    Me.c_Godina.Location = New System.Drawing.Point(526, 112)
    Me.c_Godina.Name = "c_Godina"
    Me.c_Godina.ReadOnly = true
    Me.c_Godina.Size = New System.Drawing.Size(109, 24)
    Me.c_Godina.TabIndex = 72
    '
    'c_Mesec
    '
    ValueListItem6.DataValue = "1"
    ValueListItem7.DataValue = "2"
    ValueListItem8.DataValue = "3"
    ValueListItem9.DataValue = "4"
    ValueListItem10.DataValue = "5"
    ValueListItem11.DataValue = "6"
    ValueListItem12.DataValue = "7"
    ValueListItem13.DataValue = "8"
    ValueListItem14.DataValue = "9"
    ValueListItem15.DataValue = "10"
    ValueListItem16.DataValue = "11"
    ValueListItem17.DataValue = "12"
    Me.c_Mesec.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem13, ValueListItem14, ValueListItem15, ValueListItem16, ValueListItem17})
    Me.c_Mesec.Location = New System.Drawing.Point(134, 114)
    Me.c_Mesec.Name = "c_Mesec"
    Me.c_Mesec.ReadOnly = true
    Me.c_Mesec.Size = New System.Drawing.Size(88, 24)
    Me.c_Mesec.TabIndex = 73
    '
    'grp_Usluga
    '
    Me.grp_Usluga.Controls.Add(Me.UltraButton4)
    Me.grp_Usluga.Controls.Add(Me.btn_usl18)
    Me.grp_Usluga.Controls.Add(Me.btn_usl5)
    Me.grp_Usluga.Controls.Add(Me.cmb_Usluga0)
    Me.grp_Usluga.Controls.Add(Me.cmb_Usluga5)
    Me.grp_Usluga.Controls.Add(Me.UltraLabel10)
    Me.grp_Usluga.Controls.Add(Me.cmb_Usluga18)
    Me.grp_Usluga.Controls.Add(Me.UltraLabel27)
    Me.grp_Usluga.Controls.Add(Me.UltraLabel7)
    Me.grp_Usluga.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.grp_Usluga.Location = New System.Drawing.Point(15, 206)
    Me.grp_Usluga.Name = "grp_Usluga"
    Me.grp_Usluga.Size = New System.Drawing.Size(639, 122)
    Me.grp_Usluga.TabIndex = 82
    Me.grp_Usluga.Text = "Одберете конто за Услуга    [74x]"
    '
    'UltraButton4
    '
    Me.UltraButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    Me.UltraButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraButton4.Location = New System.Drawing.Point(588, 81)
    Me.UltraButton4.Name = "UltraButton4"
    Me.UltraButton4.Size = New System.Drawing.Size(41, 25)
    Me.UltraButton4.TabIndex = 76
    Me.UltraButton4.TabStop = false
    Me.UltraButton4.Text = "..."
    Me.UltraButton4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'btn_usl18
    '
    Me.btn_usl18.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    Me.btn_usl18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.btn_usl18.Location = New System.Drawing.Point(588, 50)
    Me.btn_usl18.Name = "btn_usl18"
    Me.btn_usl18.Size = New System.Drawing.Size(41, 25)
    Me.btn_usl18.TabIndex = 76
    Me.btn_usl18.TabStop = false
    Me.btn_usl18.Text = "..."
    Me.btn_usl18.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'UltraButton6
    '
    Me.UltraButton6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    Me.UltraButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraButton6.Location = New System.Drawing.Point(603, 175)
    Me.UltraButton6.Name = "UltraButton6"
    Me.UltraButton6.Size = New System.Drawing.Size(41, 25)
    Me.UltraButton6.TabIndex = 76
    Me.UltraButton6.TabStop = false
    Me.UltraButton6.Text = "..."
    Me.UltraButton6.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'btn_usl5
    '
    Me.btn_usl5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    Me.btn_usl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.btn_usl5.Location = New System.Drawing.Point(588, 19)
    Me.btn_usl5.Name = "btn_usl5"
    Me.btn_usl5.Size = New System.Drawing.Size(41, 25)
    Me.btn_usl5.TabIndex = 76
    Me.btn_usl5.TabStop = false
    Me.btn_usl5.Text = "..."
    Me.btn_usl5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'cmb_Usluga0
    '
    EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    EditorButton1.Text = "X"
    Me.cmb_Usluga0.ButtonsRight.Add(EditorButton1)
    Appearance6.BackColor = System.Drawing.SystemColors.Window
    Appearance6.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.cmb_Usluga0.DisplayLayout.Appearance = Appearance6
    Me.cmb_Usluga0.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_Usluga0.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance7.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance7.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga0.DisplayLayout.GroupByBox.Appearance = Appearance7
    Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_Usluga0.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance8
    Me.cmb_Usluga0.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance9.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance9.BackColor2 = System.Drawing.SystemColors.Control
    Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_Usluga0.DisplayLayout.GroupByBox.PromptAppearance = Appearance9
    Me.cmb_Usluga0.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_Usluga0.DisplayLayout.MaxRowScrollRegions = 1
    Appearance10.BackColor = System.Drawing.SystemColors.Window
    Appearance10.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_Usluga0.DisplayLayout.Override.ActiveCellAppearance = Appearance10
    Appearance11.BackColor = System.Drawing.SystemColors.Highlight
    Appearance11.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_Usluga0.DisplayLayout.Override.ActiveRowAppearance = Appearance11
    Me.cmb_Usluga0.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_Usluga0.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance12.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga0.DisplayLayout.Override.CardAreaAppearance = Appearance12
    Appearance13.BorderColor = System.Drawing.Color.Silver
    Appearance13.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_Usluga0.DisplayLayout.Override.CellAppearance = Appearance13
    Me.cmb_Usluga0.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_Usluga0.DisplayLayout.Override.CellPadding = 0
    Appearance14.BackColor = System.Drawing.SystemColors.Control
    Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance14.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance14.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga0.DisplayLayout.Override.GroupByRowAppearance = Appearance14
    Appearance15.TextHAlignAsString = "Left"
    Me.cmb_Usluga0.DisplayLayout.Override.HeaderAppearance = Appearance15
    Me.cmb_Usluga0.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_Usluga0.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance16.BackColor = System.Drawing.SystemColors.Window
    Appearance16.BorderColor = System.Drawing.Color.Silver
    Me.cmb_Usluga0.DisplayLayout.Override.RowAppearance = Appearance16
    Me.cmb_Usluga0.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance17.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_Usluga0.DisplayLayout.Override.TemplateAddRowAppearance = Appearance17
    Me.cmb_Usluga0.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_Usluga0.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_Usluga0.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_Usluga0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.cmb_Usluga0.Location = New System.Drawing.Point(204, 81)
    Me.cmb_Usluga0.Name = "cmb_Usluga0"
    Me.cmb_Usluga0.Size = New System.Drawing.Size(378, 25)
    Me.cmb_Usluga0.TabIndex = 2
    '
    'cmb_Usluga5
    '
    EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    EditorButton2.Text = "X"
    Me.cmb_Usluga5.ButtonsRight.Add(EditorButton2)
    Appearance18.BackColor = System.Drawing.SystemColors.Window
    Appearance18.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.cmb_Usluga5.DisplayLayout.Appearance = Appearance18
    Me.cmb_Usluga5.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_Usluga5.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance19.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance19.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga5.DisplayLayout.GroupByBox.Appearance = Appearance19
    Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_Usluga5.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance20
    Me.cmb_Usluga5.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance21.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance21.BackColor2 = System.Drawing.SystemColors.Control
    Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_Usluga5.DisplayLayout.GroupByBox.PromptAppearance = Appearance21
    Me.cmb_Usluga5.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_Usluga5.DisplayLayout.MaxRowScrollRegions = 1
    Appearance22.BackColor = System.Drawing.SystemColors.Window
    Appearance22.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_Usluga5.DisplayLayout.Override.ActiveCellAppearance = Appearance22
    Appearance23.BackColor = System.Drawing.SystemColors.Highlight
    Appearance23.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_Usluga5.DisplayLayout.Override.ActiveRowAppearance = Appearance23
    Me.cmb_Usluga5.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_Usluga5.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance24.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga5.DisplayLayout.Override.CardAreaAppearance = Appearance24
    Appearance25.BorderColor = System.Drawing.Color.Silver
    Appearance25.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_Usluga5.DisplayLayout.Override.CellAppearance = Appearance25
    Me.cmb_Usluga5.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_Usluga5.DisplayLayout.Override.CellPadding = 0
    Appearance26.BackColor = System.Drawing.SystemColors.Control
    Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance26.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance26.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga5.DisplayLayout.Override.GroupByRowAppearance = Appearance26
    Appearance27.TextHAlignAsString = "Left"
    Me.cmb_Usluga5.DisplayLayout.Override.HeaderAppearance = Appearance27
    Me.cmb_Usluga5.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_Usluga5.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance28.BackColor = System.Drawing.SystemColors.Window
    Appearance28.BorderColor = System.Drawing.Color.Silver
    Me.cmb_Usluga5.DisplayLayout.Override.RowAppearance = Appearance28
    Me.cmb_Usluga5.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance29.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_Usluga5.DisplayLayout.Override.TemplateAddRowAppearance = Appearance29
    Me.cmb_Usluga5.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_Usluga5.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_Usluga5.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_Usluga5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.cmb_Usluga5.Location = New System.Drawing.Point(204, 50)
    Me.cmb_Usluga5.Name = "cmb_Usluga5"
    Me.cmb_Usluga5.Size = New System.Drawing.Size(378, 25)
    Me.cmb_Usluga5.TabIndex = 1
    '
    'UltraLabel10
    '
    Appearance30.TextHAlignAsString = "Right"
    Me.UltraLabel10.Appearance = Appearance30
    Me.UltraLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraLabel10.Location = New System.Drawing.Point(9, 81)
    Me.UltraLabel10.Name = "UltraLabel10"
    Me.UltraLabel10.Size = New System.Drawing.Size(189, 23)
    Me.UltraLabel10.TabIndex = 59
    Me.UltraLabel10.Text = "Услуга основица 0%:"
    '
    'cmb_subAnal
    '
    EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    EditorButton3.Text = "X"
    Me.cmb_subAnal.ButtonsRight.Add(EditorButton3)
    Appearance31.BackColor = System.Drawing.SystemColors.Window
    Appearance31.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.cmb_subAnal.DisplayLayout.Appearance = Appearance31
    Me.cmb_subAnal.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_subAnal.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance32.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance32.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance32.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_subAnal.DisplayLayout.GroupByBox.Appearance = Appearance32
    Appearance33.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_subAnal.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance33
    Me.cmb_subAnal.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance34.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance34.BackColor2 = System.Drawing.SystemColors.Control
    Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance34.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_subAnal.DisplayLayout.GroupByBox.PromptAppearance = Appearance34
    Me.cmb_subAnal.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_subAnal.DisplayLayout.MaxRowScrollRegions = 1
    Appearance35.BackColor = System.Drawing.SystemColors.Window
    Appearance35.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_subAnal.DisplayLayout.Override.ActiveCellAppearance = Appearance35
    Appearance36.BackColor = System.Drawing.SystemColors.Highlight
    Appearance36.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_subAnal.DisplayLayout.Override.ActiveRowAppearance = Appearance36
    Me.cmb_subAnal.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_subAnal.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance37.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_subAnal.DisplayLayout.Override.CardAreaAppearance = Appearance37
    Appearance38.BorderColor = System.Drawing.Color.Silver
    Appearance38.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_subAnal.DisplayLayout.Override.CellAppearance = Appearance38
    Me.cmb_subAnal.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_subAnal.DisplayLayout.Override.CellPadding = 0
    Appearance39.BackColor = System.Drawing.SystemColors.Control
    Appearance39.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance39.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance39.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_subAnal.DisplayLayout.Override.GroupByRowAppearance = Appearance39
    Appearance40.TextHAlignAsString = "Left"
    Me.cmb_subAnal.DisplayLayout.Override.HeaderAppearance = Appearance40
    Me.cmb_subAnal.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_subAnal.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance41.BackColor = System.Drawing.SystemColors.Window
    Appearance41.BorderColor = System.Drawing.Color.Silver
    Me.cmb_subAnal.DisplayLayout.Override.RowAppearance = Appearance41
    Me.cmb_subAnal.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance42.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_subAnal.DisplayLayout.Override.TemplateAddRowAppearance = Appearance42
    Me.cmb_subAnal.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_subAnal.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_subAnal.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_subAnal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.cmb_subAnal.Location = New System.Drawing.Point(282, 175)
    Me.cmb_subAnal.Name = "cmb_subAnal"
    Me.cmb_subAnal.Size = New System.Drawing.Size(315, 25)
    Me.cmb_subAnal.TabIndex = 0
    '
    'cmb_Usluga18
    '
    EditorButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    EditorButton4.Text = "X"
    Me.cmb_Usluga18.ButtonsRight.Add(EditorButton4)
    Appearance43.BackColor = System.Drawing.SystemColors.Window
    Appearance43.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.cmb_Usluga18.DisplayLayout.Appearance = Appearance43
    Me.cmb_Usluga18.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_Usluga18.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance44.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance44.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance44.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga18.DisplayLayout.GroupByBox.Appearance = Appearance44
    Appearance45.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_Usluga18.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance45
    Me.cmb_Usluga18.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance46.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance46.BackColor2 = System.Drawing.SystemColors.Control
    Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance46.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_Usluga18.DisplayLayout.GroupByBox.PromptAppearance = Appearance46
    Me.cmb_Usluga18.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_Usluga18.DisplayLayout.MaxRowScrollRegions = 1
    Appearance47.BackColor = System.Drawing.SystemColors.Window
    Appearance47.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_Usluga18.DisplayLayout.Override.ActiveCellAppearance = Appearance47
    Appearance48.BackColor = System.Drawing.SystemColors.Highlight
    Appearance48.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_Usluga18.DisplayLayout.Override.ActiveRowAppearance = Appearance48
    Me.cmb_Usluga18.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_Usluga18.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance49.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga18.DisplayLayout.Override.CardAreaAppearance = Appearance49
    Appearance50.BorderColor = System.Drawing.Color.Silver
    Appearance50.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_Usluga18.DisplayLayout.Override.CellAppearance = Appearance50
    Me.cmb_Usluga18.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_Usluga18.DisplayLayout.Override.CellPadding = 0
    Appearance51.BackColor = System.Drawing.SystemColors.Control
    Appearance51.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance51.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance51.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga18.DisplayLayout.Override.GroupByRowAppearance = Appearance51
    Appearance52.TextHAlignAsString = "Left"
    Me.cmb_Usluga18.DisplayLayout.Override.HeaderAppearance = Appearance52
    Me.cmb_Usluga18.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_Usluga18.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance53.BackColor = System.Drawing.SystemColors.Window
    Appearance53.BorderColor = System.Drawing.Color.Silver
    Me.cmb_Usluga18.DisplayLayout.Override.RowAppearance = Appearance53
    Me.cmb_Usluga18.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance54.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_Usluga18.DisplayLayout.Override.TemplateAddRowAppearance = Appearance54
    Me.cmb_Usluga18.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_Usluga18.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_Usluga18.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_Usluga18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.cmb_Usluga18.Location = New System.Drawing.Point(204, 19)
    Me.cmb_Usluga18.Name = "cmb_Usluga18"
    Me.cmb_Usluga18.Size = New System.Drawing.Size(378, 25)
    Me.cmb_Usluga18.TabIndex = 0
    '
    'UltraLabel12
    '
    Appearance55.TextHAlignAsString = "Right"
    Me.UltraLabel12.Appearance = Appearance55
    Me.UltraLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraLabel12.Location = New System.Drawing.Point(18, 175)
    Me.UltraLabel12.Name = "UltraLabel12"
    Me.UltraLabel12.Size = New System.Drawing.Size(252, 25)
    Me.UltraLabel12.TabIndex = 59
    Me.UltraLabel12.Text = "Аналитичко конто за Субанаитика :"
    '
    'UltraLabel27
    '
    Appearance56.TextHAlignAsString = "Right"
    Me.UltraLabel27.Appearance = Appearance56
    Me.UltraLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraLabel27.Location = New System.Drawing.Point(9, 50)
    Me.UltraLabel27.Name = "UltraLabel27"
    Me.UltraLabel27.Size = New System.Drawing.Size(189, 23)
    Me.UltraLabel27.TabIndex = 59
    Me.UltraLabel27.Text = "Услуга основица 5%:"
    '
    'UltraLabel7
    '
    Appearance57.TextHAlignAsString = "Right"
    Me.UltraLabel7.Appearance = Appearance57
    Me.UltraLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraLabel7.Location = New System.Drawing.Point(9, 19)
    Me.UltraLabel7.Name = "UltraLabel7"
    Me.UltraLabel7.Size = New System.Drawing.Size(189, 23)
    Me.UltraLabel7.TabIndex = 59
    Me.UltraLabel7.Text = "Услуга основица 18 %:"
    '
    'btn_otkazi
    '
    Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    Me.btn_otkazi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.btn_otkazi.Location = New System.Drawing.Point(489, 489)
    Me.btn_otkazi.Name = "btn_otkazi"
    Me.btn_otkazi.Size = New System.Drawing.Size(105, 36)
    Me.btn_otkazi.TabIndex = 2
    Me.btn_otkazi.Text = "Откажи"
    Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'btn_prodolzi
    '
    Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    Me.btn_prodolzi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.btn_prodolzi.Location = New System.Drawing.Point(216, 489)
    Me.btn_prodolzi.Name = "btn_prodolzi"
    Me.btn_prodolzi.Size = New System.Drawing.Size(105, 36)
    Me.btn_prodolzi.TabIndex = 1
    Me.btn_prodolzi.Text = "Сними"
    Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'UltraGroupBox1
    '
    Me.UltraGroupBox1.Controls.Add(Me.UltraButton3)
    Me.UltraGroupBox1.Controls.Add(Me.UltraButton1)
    Me.UltraGroupBox1.Controls.Add(Me.UltraButton5)
    Me.UltraGroupBox1.Controls.Add(Me.UltraButton2)
    Me.UltraGroupBox1.Controls.Add(Me.cmb_7_0)
    Me.UltraGroupBox1.Controls.Add(Me.cmb_7_18)
    Me.UltraGroupBox1.Controls.Add(Me.cmb_ProdMesto)
    Me.UltraGroupBox1.Controls.Add(Me.UltraLabel9)
    Me.UltraGroupBox1.Controls.Add(Me.cmb_7_5)
    Me.UltraGroupBox1.Controls.Add(Me.UltraLabel11)
    Me.UltraGroupBox1.Controls.Add(Me.UltraLabel6)
    Me.UltraGroupBox1.Controls.Add(Me.UltraLabel8)
    Me.UltraGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraGroupBox1.Location = New System.Drawing.Point(12, 334)
    Me.UltraGroupBox1.Name = "UltraGroupBox1"
    Me.UltraGroupBox1.Size = New System.Drawing.Size(639, 149)
    Me.UltraGroupBox1.TabIndex = 82
    Me.UltraGroupBox1.Text = "Одберете конто за Орган. Единици ако во фактурите имате додадено дополнителни ар"& _ 
    "тикли  [74x  и 663 или 660]"
    '
    'UltraButton3
    '
    Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    Me.UltraButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraButton3.Location = New System.Drawing.Point(588, 112)
    Me.UltraButton3.Name = "UltraButton3"
    Me.UltraButton3.Size = New System.Drawing.Size(41, 25)
    Me.UltraButton3.TabIndex = 76
    Me.UltraButton3.TabStop = false
    Me.UltraButton3.Text = "..."
    Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'UltraButton1
    '
    Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    Me.UltraButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraButton1.Location = New System.Drawing.Point(588, 81)
    Me.UltraButton1.Name = "UltraButton1"
    Me.UltraButton1.Size = New System.Drawing.Size(41, 25)
    Me.UltraButton1.TabIndex = 76
    Me.UltraButton1.TabStop = false
    Me.UltraButton1.Text = "..."
    Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'UltraButton5
    '
    Me.UltraButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    Me.UltraButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraButton5.Location = New System.Drawing.Point(588, 19)
    Me.UltraButton5.Name = "UltraButton5"
    Me.UltraButton5.Size = New System.Drawing.Size(41, 25)
    Me.UltraButton5.TabIndex = 76
    Me.UltraButton5.TabStop = false
    Me.UltraButton5.Text = "..."
    Me.UltraButton5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'UltraButton2
    '
    Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    Me.UltraButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraButton2.Location = New System.Drawing.Point(588, 50)
    Me.UltraButton2.Name = "UltraButton2"
    Me.UltraButton2.Size = New System.Drawing.Size(41, 25)
    Me.UltraButton2.TabIndex = 76
    Me.UltraButton2.TabStop = false
    Me.UltraButton2.Text = "..."
    Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'cmb_7_0
    '
    EditorButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    EditorButton5.Text = "X"
    Me.cmb_7_0.ButtonsRight.Add(EditorButton5)
    Appearance58.BackColor = System.Drawing.SystemColors.Window
    Appearance58.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.cmb_7_0.DisplayLayout.Appearance = Appearance58
    Me.cmb_7_0.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_7_0.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance59.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance59.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance59.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance59.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_7_0.DisplayLayout.GroupByBox.Appearance = Appearance59
    Appearance60.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_7_0.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance60
    Me.cmb_7_0.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance61.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance61.BackColor2 = System.Drawing.SystemColors.Control
    Appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance61.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_7_0.DisplayLayout.GroupByBox.PromptAppearance = Appearance61
    Me.cmb_7_0.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_7_0.DisplayLayout.MaxRowScrollRegions = 1
    Appearance62.BackColor = System.Drawing.SystemColors.Window
    Appearance62.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_7_0.DisplayLayout.Override.ActiveCellAppearance = Appearance62
    Appearance63.BackColor = System.Drawing.SystemColors.Highlight
    Appearance63.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_7_0.DisplayLayout.Override.ActiveRowAppearance = Appearance63
    Me.cmb_7_0.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_7_0.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance64.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_7_0.DisplayLayout.Override.CardAreaAppearance = Appearance64
    Appearance65.BorderColor = System.Drawing.Color.Silver
    Appearance65.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_7_0.DisplayLayout.Override.CellAppearance = Appearance65
    Me.cmb_7_0.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_7_0.DisplayLayout.Override.CellPadding = 0
    Appearance66.BackColor = System.Drawing.SystemColors.Control
    Appearance66.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance66.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance66.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance66.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_7_0.DisplayLayout.Override.GroupByRowAppearance = Appearance66
    Appearance67.TextHAlignAsString = "Left"
    Me.cmb_7_0.DisplayLayout.Override.HeaderAppearance = Appearance67
    Me.cmb_7_0.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_7_0.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance68.BackColor = System.Drawing.SystemColors.Window
    Appearance68.BorderColor = System.Drawing.Color.Silver
    Me.cmb_7_0.DisplayLayout.Override.RowAppearance = Appearance68
    Me.cmb_7_0.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance69.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_7_0.DisplayLayout.Override.TemplateAddRowAppearance = Appearance69
    Me.cmb_7_0.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_7_0.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_7_0.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_7_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.cmb_7_0.Location = New System.Drawing.Point(204, 112)
    Me.cmb_7_0.Name = "cmb_7_0"
    Me.cmb_7_0.Size = New System.Drawing.Size(378, 25)
    Me.cmb_7_0.TabIndex = 3
    '
    'cmb_7_18
    '
    EditorButton6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    EditorButton6.Text = "X"
    Me.cmb_7_18.ButtonsRight.Add(EditorButton6)
    Appearance70.BackColor = System.Drawing.SystemColors.Window
    Appearance70.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.cmb_7_18.DisplayLayout.Appearance = Appearance70
    Me.cmb_7_18.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_7_18.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance71.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance71.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance71.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_7_18.DisplayLayout.GroupByBox.Appearance = Appearance71
    Appearance72.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_7_18.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance72
    Me.cmb_7_18.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance73.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance73.BackColor2 = System.Drawing.SystemColors.Control
    Appearance73.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance73.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_7_18.DisplayLayout.GroupByBox.PromptAppearance = Appearance73
    Me.cmb_7_18.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_7_18.DisplayLayout.MaxRowScrollRegions = 1
    Appearance74.BackColor = System.Drawing.SystemColors.Window
    Appearance74.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_7_18.DisplayLayout.Override.ActiveCellAppearance = Appearance74
    Appearance75.BackColor = System.Drawing.SystemColors.Highlight
    Appearance75.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_7_18.DisplayLayout.Override.ActiveRowAppearance = Appearance75
    Me.cmb_7_18.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_7_18.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance76.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_7_18.DisplayLayout.Override.CardAreaAppearance = Appearance76
    Appearance77.BorderColor = System.Drawing.Color.Silver
    Appearance77.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_7_18.DisplayLayout.Override.CellAppearance = Appearance77
    Me.cmb_7_18.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_7_18.DisplayLayout.Override.CellPadding = 0
    Appearance78.BackColor = System.Drawing.SystemColors.Control
    Appearance78.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance78.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance78.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance78.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_7_18.DisplayLayout.Override.GroupByRowAppearance = Appearance78
    Appearance79.TextHAlignAsString = "Left"
    Me.cmb_7_18.DisplayLayout.Override.HeaderAppearance = Appearance79
    Me.cmb_7_18.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_7_18.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance80.BackColor = System.Drawing.SystemColors.Window
    Appearance80.BorderColor = System.Drawing.Color.Silver
    Me.cmb_7_18.DisplayLayout.Override.RowAppearance = Appearance80
    Me.cmb_7_18.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance81.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_7_18.DisplayLayout.Override.TemplateAddRowAppearance = Appearance81
    Me.cmb_7_18.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_7_18.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_7_18.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_7_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.cmb_7_18.Location = New System.Drawing.Point(204, 81)
    Me.cmb_7_18.Name = "cmb_7_18"
    Me.cmb_7_18.Size = New System.Drawing.Size(378, 25)
    Me.cmb_7_18.TabIndex = 2
    '
    'cmb_ProdMesto
    '
    EditorButton7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    EditorButton7.Text = "X"
    Me.cmb_ProdMesto.ButtonsRight.Add(EditorButton7)
    Appearance82.BackColor = System.Drawing.SystemColors.Window
    Appearance82.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.cmb_ProdMesto.DisplayLayout.Appearance = Appearance82
    Me.cmb_ProdMesto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_ProdMesto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance83.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance83.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance83.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance83.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_ProdMesto.DisplayLayout.GroupByBox.Appearance = Appearance83
    Appearance84.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance84
    Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance85.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance85.BackColor2 = System.Drawing.SystemColors.Control
    Appearance85.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance85.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_ProdMesto.DisplayLayout.GroupByBox.PromptAppearance = Appearance85
    Me.cmb_ProdMesto.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_ProdMesto.DisplayLayout.MaxRowScrollRegions = 1
    Appearance86.BackColor = System.Drawing.SystemColors.Window
    Appearance86.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_ProdMesto.DisplayLayout.Override.ActiveCellAppearance = Appearance86
    Appearance87.BackColor = System.Drawing.SystemColors.Highlight
    Appearance87.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_ProdMesto.DisplayLayout.Override.ActiveRowAppearance = Appearance87
    Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance88.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_ProdMesto.DisplayLayout.Override.CardAreaAppearance = Appearance88
    Appearance89.BorderColor = System.Drawing.Color.Silver
    Appearance89.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_ProdMesto.DisplayLayout.Override.CellAppearance = Appearance89
    Me.cmb_ProdMesto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_ProdMesto.DisplayLayout.Override.CellPadding = 0
    Appearance90.BackColor = System.Drawing.SystemColors.Control
    Appearance90.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance90.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance90.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance90.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_ProdMesto.DisplayLayout.Override.GroupByRowAppearance = Appearance90
    Appearance91.TextHAlignAsString = "Left"
    Me.cmb_ProdMesto.DisplayLayout.Override.HeaderAppearance = Appearance91
    Me.cmb_ProdMesto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_ProdMesto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance92.BackColor = System.Drawing.SystemColors.Window
    Appearance92.BorderColor = System.Drawing.Color.Silver
    Me.cmb_ProdMesto.DisplayLayout.Override.RowAppearance = Appearance92
    Me.cmb_ProdMesto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance93.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_ProdMesto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance93
    Me.cmb_ProdMesto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_ProdMesto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_ProdMesto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_ProdMesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.cmb_ProdMesto.Location = New System.Drawing.Point(204, 19)
    Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
    Me.cmb_ProdMesto.Size = New System.Drawing.Size(378, 25)
    Me.cmb_ProdMesto.TabIndex = 0
    '
    'UltraLabel9
    '
    Appearance94.TextHAlignAsString = "Right"
    Me.UltraLabel9.Appearance = Appearance94
    Me.UltraLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraLabel9.Location = New System.Drawing.Point(9, 112)
    Me.UltraLabel9.Name = "UltraLabel9"
    Me.UltraLabel9.Size = New System.Drawing.Size(189, 23)
    Me.UltraLabel9.TabIndex = 59
    Me.UltraLabel9.Text = "О.Е.  Основица 0%:"
    '
    'cmb_7_5
    '
    EditorButton8.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005
    EditorButton8.Text = "X"
    Me.cmb_7_5.ButtonsRight.Add(EditorButton8)
    Appearance95.BackColor = System.Drawing.SystemColors.Window
    Appearance95.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.cmb_7_5.DisplayLayout.Appearance = Appearance95
    Me.cmb_7_5.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_7_5.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance96.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance96.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance96.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance96.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_7_5.DisplayLayout.GroupByBox.Appearance = Appearance96
    Appearance97.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_7_5.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance97
    Me.cmb_7_5.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance98.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance98.BackColor2 = System.Drawing.SystemColors.Control
    Appearance98.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance98.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_7_5.DisplayLayout.GroupByBox.PromptAppearance = Appearance98
    Me.cmb_7_5.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_7_5.DisplayLayout.MaxRowScrollRegions = 1
    Appearance99.BackColor = System.Drawing.SystemColors.Window
    Appearance99.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_7_5.DisplayLayout.Override.ActiveCellAppearance = Appearance99
    Appearance100.BackColor = System.Drawing.SystemColors.Highlight
    Appearance100.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_7_5.DisplayLayout.Override.ActiveRowAppearance = Appearance100
    Me.cmb_7_5.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_7_5.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance101.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_7_5.DisplayLayout.Override.CardAreaAppearance = Appearance101
    Appearance102.BorderColor = System.Drawing.Color.Silver
    Appearance102.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_7_5.DisplayLayout.Override.CellAppearance = Appearance102
    Me.cmb_7_5.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_7_5.DisplayLayout.Override.CellPadding = 0
    Appearance103.BackColor = System.Drawing.SystemColors.Control
    Appearance103.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance103.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance103.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance103.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_7_5.DisplayLayout.Override.GroupByRowAppearance = Appearance103
    Appearance104.TextHAlignAsString = "Left"
    Me.cmb_7_5.DisplayLayout.Override.HeaderAppearance = Appearance104
    Me.cmb_7_5.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_7_5.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance105.BackColor = System.Drawing.SystemColors.Window
    Appearance105.BorderColor = System.Drawing.Color.Silver
    Me.cmb_7_5.DisplayLayout.Override.RowAppearance = Appearance105
    Me.cmb_7_5.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance106.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_7_5.DisplayLayout.Override.TemplateAddRowAppearance = Appearance106
    Me.cmb_7_5.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_7_5.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_7_5.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_7_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.cmb_7_5.Location = New System.Drawing.Point(204, 50)
    Me.cmb_7_5.Name = "cmb_7_5"
    Me.cmb_7_5.Size = New System.Drawing.Size(378, 25)
    Me.cmb_7_5.TabIndex = 1
    '
    'UltraLabel11
    '
    Appearance107.TextHAlignAsString = "Right"
    Me.UltraLabel11.Appearance = Appearance107
    Me.UltraLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraLabel11.Location = New System.Drawing.Point(3, 19)
    Me.UltraLabel11.Name = "UltraLabel11"
    Me.UltraLabel11.Size = New System.Drawing.Size(189, 23)
    Me.UltraLabel11.TabIndex = 59
    Me.UltraLabel11.Text = "Продажно Место / О.Е :"
    '
    'UltraLabel6
    '
    Appearance108.TextHAlignAsString = "Right"
    Me.UltraLabel6.Appearance = Appearance108
    Me.UltraLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraLabel6.Location = New System.Drawing.Point(9, 81)
    Me.UltraLabel6.Name = "UltraLabel6"
    Me.UltraLabel6.Size = New System.Drawing.Size(189, 23)
    Me.UltraLabel6.TabIndex = 59
    Me.UltraLabel6.Text = "О.Е.   Основица 18 %:"
    '
    'UltraLabel8
    '
    Appearance109.TextHAlignAsString = "Right"
    Me.UltraLabel8.Appearance = Appearance109
    Me.UltraLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.UltraLabel8.Location = New System.Drawing.Point(9, 50)
    Me.UltraLabel8.Name = "UltraLabel8"
    Me.UltraLabel8.Size = New System.Drawing.Size(189, 23)
    Me.UltraLabel8.TabIndex = 59
    Me.UltraLabel8.Text = "О.Е.  Основица 5%:"
    '
    'UltraGroupBox2
    '
    Me.UltraGroupBox2.Controls.Add(Me.UltraLabel13)
    Me.UltraGroupBox2.Location = New System.Drawing.Point(15, 12)
    Me.UltraGroupBox2.Name = "UltraGroupBox2"
    Me.UltraGroupBox2.Size = New System.Drawing.Size(636, 94)
    Me.UltraGroupBox2.TabIndex = 86
    Me.UltraGroupBox2.Text = "ВНИМАНИЕ !!!"
    '
    'UltraLabel13
    '
    Me.UltraLabel13.Location = New System.Drawing.Point(9, 22)
    Me.UltraLabel13.Name = "UltraLabel13"
    Me.UltraLabel13.Size = New System.Drawing.Size(620, 66)
    Me.UltraLabel13.TabIndex = 0
    Me.UltraLabel13.Text = resources.GetString("UltraLabel13.Text")
    '
    'Mat_EX_Mesecna_Faktura_Fin_Par
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8!, 16!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(666, 537)
    Me.ControlBox = false
    Me.Controls.Add(Me.UltraGroupBox2)
    Me.Controls.Add(Me.btn_otkazi)
    Me.Controls.Add(Me.btn_prodolzi)
    Me.Controls.Add(Me.UltraButton6)
    Me.Controls.Add(Me.UltraGroupBox1)
    Me.Controls.Add(Me.grp_Usluga)
    Me.Controls.Add(Me.t_rokdena)
    Me.Controls.Add(Me.c_DataDo)
    Me.Controls.Add(Me.cmb_subAnal)
    Me.Controls.Add(Me.c_Data)
    Me.Controls.Add(Me.UltraLabel12)
    Me.Controls.Add(Me.UltraLabel5)
    Me.Controls.Add(Me.UltraLabel4)
    Me.Controls.Add(Me.UltraLabel3)
    Me.Controls.Add(Me.UltraLabel2)
    Me.Controls.Add(Me.UltraLabel1)
    Me.Controls.Add(Me.c_Godina)
    Me.Controls.Add(Me.c_Mesec)
    Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.Margin = New System.Windows.Forms.Padding(4)
    Me.Name = "Mat_EX_Mesecna_Faktura_Fin_Par"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Креирање на Финансии"
    CType(Me.t_rokdena,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.c_DataDo,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.c_Data,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.c_Godina,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.c_Mesec,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.grp_Usluga,System.ComponentModel.ISupportInitialize).EndInit
    Me.grp_Usluga.ResumeLayout(false)
    Me.grp_Usluga.PerformLayout
    CType(Me.cmb_Usluga0,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.cmb_Usluga5,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.cmb_subAnal,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.cmb_Usluga18,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.UltraGroupBox1,System.ComponentModel.ISupportInitialize).EndInit
    Me.UltraGroupBox1.ResumeLayout(false)
    Me.UltraGroupBox1.PerformLayout
    CType(Me.cmb_7_0,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.cmb_7_18,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.cmb_ProdMesto,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.cmb_7_5,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.UltraGroupBox2,System.ComponentModel.ISupportInitialize).EndInit
    Me.UltraGroupBox2.ResumeLayout(false)
    Me.ResumeLayout(false)
    Me.PerformLayout

End Sub
End Class
