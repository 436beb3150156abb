<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Prodazba_Izlezni_Fakturi_Browse
    Inherits System.Windows.Forms.Form
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_Prodazba_Izlezni_Fakturi_Browse))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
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
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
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
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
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
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel
        Me.DG_tat = New System.Windows.Forms.DataGridView
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.txt_In_5_Usluga = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_In_Bez_DDV_Usluga = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.btn_Proverka = New Infragistics.Win.Misc.UltraButton
        Me.btn_brishi = New Infragistics.Win.Misc.UltraButton
        Me.txt_In_Komplet = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_In_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_In_Bez_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.btn_new = New Infragistics.Win.Misc.UltraButton
        Me.btn_print = New Infragistics.Win.Misc.UltraButton
        Me.btn_update = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.cmb_Do = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.cmb_OD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.btn_izlez_print = New Infragistics.Win.Misc.UltraButton
        Me.cmb_kupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.DG = New System.Windows.Forms.DataGridView
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ШтампајФактураToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ДодадиОписToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ШтампајПресметкаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ОзначиПЛАТЕНОToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ОзначиНЕПлатеноToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ОслободиПромениНаДокToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportViewer1 = New Telerik.ReportViewer.WinForms.ReportViewer
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmb_komercialist = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmb_vrsta_Dok = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.opt_plateno = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.cmb_subKupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.chk_denes = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.cmb_odberi_meseci = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.chk_grup_klient = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.DG_tat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_In_5_Usluga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_In_Bez_DDV_Usluga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_In_Komplet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_In_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_In_Bez_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_kupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_plateno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_subKupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_denes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_odberi_meseci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_grup_klient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        '
        'UltraPanel1.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel1.ClientArea, "UltraPanel1.ClientArea")
        Me.UltraPanel1.ClientArea.Controls.Add(Me.DG_tat)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_In_5_Usluga)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_In_Bez_DDV_Usluga)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Proverka)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_brishi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_In_Komplet)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_In_5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_In_Bez_DDV)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_new)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_print)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_update)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_exit)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'DG_tat
        '
        resources.ApplyResources(Me.DG_tat, "DG_tat")
        Me.DG_tat.AllowUserToAddRows = False
        Me.DG_tat.AllowUserToDeleteRows = False
        Me.DG_tat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_tat.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column23, Me.Column24, Me.Column25})
        Me.DG_tat.Name = "DG_tat"
        Me.DG_tat.ReadOnly = True
        Me.DG_tat.RowHeadersVisible = False
        '
        'Column23
        '
        resources.ApplyResources(Me.Column23, "Column23")
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        '
        'Column24
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Column24, "Column24")
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        '
        'Column25
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Column25, "Column25")
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        '
        'txt_In_5_Usluga
        '
        resources.ApplyResources(Me.txt_In_5_Usluga, "txt_In_5_Usluga")
        Me.txt_In_5_Usluga.MaskInput = "-nnn,nnn,nnn"
        Me.txt_In_5_Usluga.Name = "txt_In_5_Usluga"
        Me.txt_In_5_Usluga.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_5_Usluga.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_In_Bez_DDV_Usluga
        '
        resources.ApplyResources(Me.txt_In_Bez_DDV_Usluga, "txt_In_Bez_DDV_Usluga")
        Me.txt_In_Bez_DDV_Usluga.MaskInput = "-nnn,nnn,nnn"
        Me.txt_In_Bez_DDV_Usluga.Name = "txt_In_Bez_DDV_Usluga"
        Me.txt_In_Bez_DDV_Usluga.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_Bez_DDV_Usluga.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.UltraLabel2.Appearance = Appearance2
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'btn_Proverka
        '
        resources.ApplyResources(Me.btn_Proverka, "btn_Proverka")
        Me.btn_Proverka.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.btn_Proverka.Name = "btn_Proverka"
        Me.btn_Proverka.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_brishi
        '
        resources.ApplyResources(Me.btn_brishi, "btn_brishi")
        Appearance3.Image = My.Resources.Resources.Delete_Doc
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.btn_brishi.Appearance = Appearance3
        Me.btn_brishi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.btn_brishi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_brishi.Name = "btn_brishi"
        Me.btn_brishi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_In_Komplet
        '
        resources.ApplyResources(Me.txt_In_Komplet, "txt_In_Komplet")
        Me.txt_In_Komplet.MaskInput = "-nnn,nnn,nnn"
        Me.txt_In_Komplet.Name = "txt_In_Komplet"
        Me.txt_In_Komplet.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_Komplet.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_In_5
        '
        resources.ApplyResources(Me.txt_In_5, "txt_In_5")
        Me.txt_In_5.MaskInput = "-nnn,nnn,nnn"
        Me.txt_In_5.Name = "txt_In_5"
        Me.txt_In_5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_In_Bez_DDV
        '
        resources.ApplyResources(Me.txt_In_Bez_DDV, "txt_In_Bez_DDV")
        Me.txt_In_Bez_DDV.MaskInput = "-nnn,nnn,nnn"
        Me.txt_In_Bez_DDV.Name = "txt_In_Bez_DDV"
        Me.txt_In_Bez_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_Bez_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'btn_new
        '
        resources.ApplyResources(Me.btn_new, "btn_new")
        Appearance4.Image = My.Resources.Resources._new1
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.btn_new.Appearance = Appearance4
        Me.btn_new.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.btn_new.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_new.Name = "btn_new"
        Me.btn_new.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_print
        '
        resources.ApplyResources(Me.btn_print, "btn_print")
        Appearance5.Image = My.Resources.Resources.F6_print_24
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.btn_print.Appearance = Appearance5
        Me.btn_print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.btn_print.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_print.Name = "btn_print"
        Me.btn_print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_update
        '
        resources.ApplyResources(Me.btn_update, "btn_update")
        Appearance6.Image = My.Resources.Resources.edit
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.btn_update.Appearance = Appearance6
        Me.btn_update.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.btn_update.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_update.Name = "btn_update"
        Me.btn_update.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.UltraLabel8.Appearance = Appearance7
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'UltraButton1
        '
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.UltraButton1.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_exit
        '
        resources.ApplyResources(Me.btn_exit, "btn_exit")
        Appearance8.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.btn_exit.Appearance = Appearance8
        Me.btn_exit.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.btn_exit.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel6.Appearance = Appearance9
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.UltraLabel5.Appearance = Appearance10
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'cmb_Do
        '
        resources.ApplyResources(Me.cmb_Do, "cmb_Do")
        Me.cmb_Do.DateTime = New Date(2014, 2, 22, 0, 0, 0, 0)
        Me.cmb_Do.Name = "cmb_Do"
        Me.cmb_Do.Value = New Date(2014, 2, 22, 0, 0, 0, 0)
        '
        'cmb_OD
        '
        resources.ApplyResources(Me.cmb_OD, "cmb_OD")
        Me.cmb_OD.DateTime = New Date(2014, 2, 22, 0, 0, 0, 0)
        Me.cmb_OD.Name = "cmb_OD"
        Me.cmb_OD.Value = New Date(2014, 2, 22, 0, 0, 0, 0)
        '
        'btn_izlez_print
        '
        resources.ApplyResources(Me.btn_izlez_print, "btn_izlez_print")
        Me.btn_izlez_print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btn_izlez_print.Name = "btn_izlez_print"
        Me.btn_izlez_print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_kupuvac
        '
        resources.ApplyResources(Me.cmb_kupuvac, "cmb_kupuvac")
        resources.ApplyResources(EditorButton1, "EditorButton1")
        Me.cmb_kupuvac.ButtonsRight.Add(EditorButton1)
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.cmb_kupuvac.DisplayLayout.Appearance = Appearance11
        Me.cmb_kupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_kupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.cmb_kupuvac.DisplayLayout.GroupByBox.Appearance = Appearance12
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.cmb_kupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
        Me.cmb_kupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance14.BackColor2 = System.Drawing.SystemColors.Control
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.cmb_kupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance14
        Me.cmb_kupuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_kupuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.cmb_kupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.SystemColors.Highlight
        Appearance16.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.cmb_kupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance16
        Me.cmb_kupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_kupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.cmb_kupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance17
        Appearance18.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance18, "Appearance18")
        Appearance18.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_kupuvac.DisplayLayout.Override.CellAppearance = Appearance18
        Me.cmb_kupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_kupuvac.DisplayLayout.Override.CellPadding = 0
        Appearance19.BackColor = System.Drawing.SystemColors.Control
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.cmb_kupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance19
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.cmb_kupuvac.DisplayLayout.Override.HeaderAppearance = Appearance20
        Me.cmb_kupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_kupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.cmb_kupuvac.DisplayLayout.Override.RowAppearance = Appearance21
        Me.cmb_kupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.cmb_kupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance22
        Me.cmb_kupuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_kupuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_kupuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_kupuvac.Name = "cmb_kupuvac"
        '
        'DG
        '
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.AllowUserToOrderColumns = True
        Me.DG.AllowUserToResizeRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column20, Me.Column2, Me.Column12, Me.Column3, Me.Column4, Me.Column14, Me.Column1, Me.Column5, Me.Column6, Me.Column8, Me.Column9, Me.Column10, Me.Column13, Me.Column15, Me.Column19, Me.Column7, Me.Column16, Me.Column11, Me.Column17, Me.Column18, Me.Column21, Me.Column22})
        Me.DG.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Column20
        '
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        '
        'Column2
        '
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column12
        '
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Column3
        '
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column14
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        '
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column5
        '
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column9
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Column10
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        '
        'Column13
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.Column13, "Column13")
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        '
        'Column15
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'Column19
        '
        resources.ApplyResources(Me.Column19, "Column19")
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        '
        'Column7
        '
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column16
        '
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        '
        'Column11
        '
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        '
        'Column17
        '
        resources.ApplyResources(Me.Column17, "Column17")
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        '
        'Column18
        '
        resources.ApplyResources(Me.Column18, "Column18")
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        '
        'Column21
        '
        resources.ApplyResources(Me.Column21, "Column21")
        Me.Column21.Name = "Column21"
        Me.Column21.ReadOnly = True
        '
        'Column22
        '
        resources.ApplyResources(Me.Column22, "Column22")
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ШтампајФактураToolStripMenuItem, Me.ДодадиОписToolStripMenuItem, Me.ШтампајПресметкаToolStripMenuItem, Me.ОзначиПЛАТЕНОToolStripMenuItem, Me.ОзначиНЕПлатеноToolStripMenuItem, Me.ОслободиПромениНаДокToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'ШтампајФактураToolStripMenuItem
        '
        resources.ApplyResources(Me.ШтампајФактураToolStripMenuItem, "ШтампајФактураToolStripMenuItem")
        Me.ШтампајФактураToolStripMenuItem.Name = "ШтампајФактураToolStripMenuItem"
        '
        'ДодадиОписToolStripMenuItem
        '
        resources.ApplyResources(Me.ДодадиОписToolStripMenuItem, "ДодадиОписToolStripMenuItem")
        Me.ДодадиОписToolStripMenuItem.Name = "ДодадиОписToolStripMenuItem"
        '
        'ШтампајПресметкаToolStripMenuItem
        '
        resources.ApplyResources(Me.ШтампајПресметкаToolStripMenuItem, "ШтампајПресметкаToolStripMenuItem")
        Me.ШтампајПресметкаToolStripMenuItem.Name = "ШтампајПресметкаToolStripMenuItem"
        '
        'ОзначиПЛАТЕНОToolStripMenuItem
        '
        resources.ApplyResources(Me.ОзначиПЛАТЕНОToolStripMenuItem, "ОзначиПЛАТЕНОToolStripMenuItem")
        Me.ОзначиПЛАТЕНОToolStripMenuItem.Name = "ОзначиПЛАТЕНОToolStripMenuItem"
        '
        'ОзначиНЕПлатеноToolStripMenuItem
        '
        resources.ApplyResources(Me.ОзначиНЕПлатеноToolStripMenuItem, "ОзначиНЕПлатеноToolStripMenuItem")
        Me.ОзначиНЕПлатеноToolStripMenuItem.Name = "ОзначиНЕПлатеноToolStripMenuItem"
        '
        'ОслободиПромениНаДокToolStripMenuItem
        '
        resources.ApplyResources(Me.ОслободиПромениНаДокToolStripMenuItem, "ОслободиПромениНаДокToolStripMenuItem")
        Me.ОслободиПромениНаДокToolStripMenuItem.Name = "ОслободиПромениНаДокToolStripMenuItem"
        '
        'ReportViewer1
        '
        resources.ApplyResources(Me.ReportViewer1, "ReportViewer1")
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Resources.AllFiles = resources.GetString("ReportViewer1.Resources.AllFiles")
        Me.ReportViewer1.Resources.BackToolTip = resources.GetString("ReportViewer1.Resources.BackToolTip")
        Me.ReportViewer1.Resources.CurrentPageToolTip = resources.GetString("ReportViewer1.Resources.CurrentPageToolTip")
        Me.ReportViewer1.Resources.DocumentMapToolTip = resources.GetString("ReportViewer1.Resources.DocumentMapToolTip")
        Me.ReportViewer1.Resources.ExportError = resources.GetString("ReportViewer1.Resources.ExportError")
        Me.ReportViewer1.Resources.ExportToolTip = resources.GetString("ReportViewer1.Resources.ExportToolTip")
        Me.ReportViewer1.Resources.FirstPageToolTip = resources.GetString("ReportViewer1.Resources.FirstPageToolTip")
        Me.ReportViewer1.Resources.ForwardToolTip = resources.GetString("ReportViewer1.Resources.ForwardToolTip")
        Me.ReportViewer1.Resources.GenericMessageBoxCaption = resources.GetString("ReportViewer1.Resources.GenericMessageBoxCaption")
        Me.ReportViewer1.Resources.LabelOf = resources.GetString("ReportViewer1.Resources.LabelOf")
        Me.ReportViewer1.Resources.LastPageToolTip = resources.GetString("ReportViewer1.Resources.LastPageToolTip")
        Me.ReportViewer1.Resources.MissingReportSource = resources.GetString("ReportViewer1.Resources.MissingReportSource")
        Me.ReportViewer1.Resources.NextPageToolTip = resources.GetString("ReportViewer1.Resources.NextPageToolTip")
        Me.ReportViewer1.Resources.NoPageToDisplay = resources.GetString("ReportViewer1.Resources.NoPageToDisplay")
        Me.ReportViewer1.Resources.PageSetupToolTip = resources.GetString("ReportViewer1.Resources.PageSetupToolTip")
        Me.ReportViewer1.Resources.ParametersToolTip = resources.GetString("ReportViewer1.Resources.ParametersToolTip")
        Me.ReportViewer1.Resources.PreviousPageToolTip = resources.GetString("ReportViewer1.Resources.PreviousPageToolTip")
        Me.ReportViewer1.Resources.PrintPreviewToolTip = resources.GetString("ReportViewer1.Resources.PrintPreviewToolTip")
        Me.ReportViewer1.Resources.PrintToolTip = resources.GetString("ReportViewer1.Resources.PrintToolTip")
        Me.ReportViewer1.Resources.ProcessingReportMessage = resources.GetString("ReportViewer1.Resources.ProcessingReportMessage")
        Me.ReportViewer1.Resources.RefreshToolTip = resources.GetString("ReportViewer1.Resources.RefreshToolTip")
        Me.ReportViewer1.Resources.ReportParametersEmptyStringError = resources.GetString("ReportViewer1.Resources.ReportParametersEmptyStringError")
        Me.ReportViewer1.Resources.ReportParametersFalseValueLabel = resources.GetString("ReportViewer1.Resources.ReportParametersFalseValueLabel")
        Me.ReportViewer1.Resources.ReportParametersInputDataError = resources.GetString("ReportViewer1.Resources.ReportParametersInputDataError")
        Me.ReportViewer1.Resources.ReportParametersInvalidValueText = resources.GetString("ReportViewer1.Resources.ReportParametersInvalidValueText")
        Me.ReportViewer1.Resources.ReportParametersNoValueText = resources.GetString("ReportViewer1.Resources.ReportParametersNoValueText")
        Me.ReportViewer1.Resources.ReportParametersNullText = resources.GetString("ReportViewer1.Resources.ReportParametersNullText")
        Me.ReportViewer1.Resources.ReportParametersPreviewButtonText = resources.GetString("ReportViewer1.Resources.ReportParametersPreviewButtonText")
        Me.ReportViewer1.Resources.ReportParametersSelectAllText = resources.GetString("ReportViewer1.Resources.ReportParametersSelectAllText")
        Me.ReportViewer1.Resources.ReportParametersSelectAValueText = resources.GetString("ReportViewer1.Resources.ReportParametersSelectAValueText")
        Me.ReportViewer1.Resources.ReportParametersTrueValueLabel = resources.GetString("ReportViewer1.Resources.ReportParametersTrueValueLabel")
        Me.ReportViewer1.Resources.StopProcessing = resources.GetString("ReportViewer1.Resources.StopProcessing")
        Me.ReportViewer1.Resources.StopToolTip = resources.GetString("ReportViewer1.Resources.StopToolTip")
        Me.ReportViewer1.Resources.TotalPagesToolTip = resources.GetString("ReportViewer1.Resources.TotalPagesToolTip")
        Me.ReportViewer1.Resources.ZoomPercentFormat = resources.GetString("ReportViewer1.Resources.ZoomPercentFormat")
        Me.ReportViewer1.Resources.ZoomToolTip = resources.GetString("ReportViewer1.Resources.ZoomToolTip")
        Me.ReportViewer1.Resources.ZoomToPageWidth = resources.GetString("ReportViewer1.Resources.ZoomToPageWidth")
        Me.ReportViewer1.Resources.ZoomToWholePage = resources.GetString("ReportViewer1.Resources.ZoomToWholePage")
        '
        'cmb_ProdMesto
        '
        resources.ApplyResources(Me.cmb_ProdMesto, "cmb_ProdMesto")
        resources.ApplyResources(EditorButton2, "EditorButton2")
        Me.cmb_ProdMesto.ButtonsRight.Add(EditorButton2)
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.cmb_ProdMesto.DisplayLayout.Appearance = Appearance23
        Me.cmb_ProdMesto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_ProdMesto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.Appearance = Appearance24
        Appearance25.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance25
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance26.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance26.BackColor2 = System.Drawing.SystemColors.Control
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance26.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.PromptAppearance = Appearance26
        Me.cmb_ProdMesto.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_ProdMesto.DisplayLayout.MaxRowScrollRegions = 1
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveCellAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.SystemColors.Highlight
        Appearance28.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveRowAppearance = Appearance28
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.cmb_ProdMesto.DisplayLayout.Override.CardAreaAppearance = Appearance29
        Appearance30.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance30, "Appearance30")
        Appearance30.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_ProdMesto.DisplayLayout.Override.CellAppearance = Appearance30
        Me.cmb_ProdMesto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_ProdMesto.DisplayLayout.Override.CellPadding = 0
        Appearance31.BackColor = System.Drawing.SystemColors.Control
        Appearance31.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance31.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance31.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance31, "Appearance31")
        Me.cmb_ProdMesto.DisplayLayout.Override.GroupByRowAppearance = Appearance31
        resources.ApplyResources(Appearance32, "Appearance32")
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderAppearance = Appearance32
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance33, "Appearance33")
        Me.cmb_ProdMesto.DisplayLayout.Override.RowAppearance = Appearance33
        Me.cmb_ProdMesto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance34, "Appearance34")
        Me.cmb_ProdMesto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance34
        Me.cmb_ProdMesto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_ProdMesto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_ProdMesto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        '
        'cmb_komercialist
        '
        resources.ApplyResources(Me.cmb_komercialist, "cmb_komercialist")
        resources.ApplyResources(EditorButton3, "EditorButton3")
        Me.cmb_komercialist.ButtonsRight.Add(EditorButton3)
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance35, "Appearance35")
        Me.cmb_komercialist.DisplayLayout.Appearance = Appearance35
        Me.cmb_komercialist.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_komercialist.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance36.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance36.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance36.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.Appearance = Appearance36
        Appearance37.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance37, "Appearance37")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance37
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance38.BackColor2 = System.Drawing.SystemColors.Control
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance38.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.PromptAppearance = Appearance38
        Me.cmb_komercialist.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_komercialist.DisplayLayout.MaxRowScrollRegions = 1
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.cmb_komercialist.DisplayLayout.Override.ActiveCellAppearance = Appearance39
        Appearance40.BackColor = System.Drawing.SystemColors.Highlight
        Appearance40.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance40, "Appearance40")
        Me.cmb_komercialist.DisplayLayout.Override.ActiveRowAppearance = Appearance40
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance41, "Appearance41")
        Me.cmb_komercialist.DisplayLayout.Override.CardAreaAppearance = Appearance41
        Appearance42.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance42, "Appearance42")
        Appearance42.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_komercialist.DisplayLayout.Override.CellAppearance = Appearance42
        Me.cmb_komercialist.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_komercialist.DisplayLayout.Override.CellPadding = 0
        Appearance43.BackColor = System.Drawing.SystemColors.Control
        Appearance43.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance43.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance43.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance43, "Appearance43")
        Me.cmb_komercialist.DisplayLayout.Override.GroupByRowAppearance = Appearance43
        resources.ApplyResources(Appearance44, "Appearance44")
        Me.cmb_komercialist.DisplayLayout.Override.HeaderAppearance = Appearance44
        Me.cmb_komercialist.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_komercialist.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Appearance45.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance45, "Appearance45")
        Me.cmb_komercialist.DisplayLayout.Override.RowAppearance = Appearance45
        Me.cmb_komercialist.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance46.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance46, "Appearance46")
        Me.cmb_komercialist.DisplayLayout.Override.TemplateAddRowAppearance = Appearance46
        Me.cmb_komercialist.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_komercialist.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_komercialist.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_komercialist.Name = "cmb_komercialist"
        '
        'cmb_vrsta_Dok
        '
        resources.ApplyResources(Me.cmb_vrsta_Dok, "cmb_vrsta_Dok")
        ValueListItem7.DataValue = "999"
        resources.ApplyResources(ValueListItem7, "ValueListItem7")
        ValueListItem7.ForceApplyResources = ""
        ValueListItem3.DataValue = "663550"
        resources.ApplyResources(ValueListItem3, "ValueListItem3")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem1.DataValue = "663551"
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        ValueListItem4.DataValue = "663552"
        resources.ApplyResources(ValueListItem4, "ValueListItem4")
        ValueListItem4.ForceApplyResources = ""
        Me.cmb_vrsta_Dok.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem3, ValueListItem1, ValueListItem4})
        Me.cmb_vrsta_Dok.Name = "cmb_vrsta_Dok"
        '
        'opt_plateno
        '
        resources.ApplyResources(Me.opt_plateno, "opt_plateno")
        ValueListItem9.DataValue = 0R
        resources.ApplyResources(ValueListItem9, "ValueListItem9")
        ValueListItem9.ForceApplyResources = ""
        ValueListItem2.DataValue = 1.0R
        resources.ApplyResources(ValueListItem2, "ValueListItem2")
        ValueListItem2.ForceApplyResources = ""
        ValueListItem5.DataValue = 2.0R
        resources.ApplyResources(ValueListItem5, "ValueListItem5")
        ValueListItem5.ForceApplyResources = ""
        ValueListItem6.DataValue = 3.0R
        resources.ApplyResources(ValueListItem6, "ValueListItem6")
        ValueListItem6.ForceApplyResources = ""
        Me.opt_plateno.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem2, ValueListItem5, ValueListItem6})
        Me.opt_plateno.Name = "opt_plateno"
        '
        'cmb_subKupuvac
        '
        resources.ApplyResources(Me.cmb_subKupuvac, "cmb_subKupuvac")
        resources.ApplyResources(EditorButton4, "EditorButton4")
        Me.cmb_subKupuvac.ButtonsRight.Add(EditorButton4)
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance47, "Appearance47")
        Me.cmb_subKupuvac.DisplayLayout.Appearance = Appearance47
        Me.cmb_subKupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_subKupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance48.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance48, "Appearance48")
        Me.cmb_subKupuvac.DisplayLayout.GroupByBox.Appearance = Appearance48
        Appearance49.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance49, "Appearance49")
        Me.cmb_subKupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance49
        Me.cmb_subKupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance50.BackColor2 = System.Drawing.SystemColors.Control
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance50.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance50, "Appearance50")
        Me.cmb_subKupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance50
        Me.cmb_subKupuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_subKupuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance51, "Appearance51")
        Me.cmb_subKupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.SystemColors.Highlight
        Appearance52.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance52, "Appearance52")
        Me.cmb_subKupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance52
        Me.cmb_subKupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_subKupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance53, "Appearance53")
        Me.cmb_subKupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance53
        Appearance54.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance54, "Appearance54")
        Appearance54.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_subKupuvac.DisplayLayout.Override.CellAppearance = Appearance54
        Me.cmb_subKupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_subKupuvac.DisplayLayout.Override.CellPadding = 0
        Appearance55.BackColor = System.Drawing.SystemColors.Control
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance55, "Appearance55")
        Me.cmb_subKupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance55
        Me.cmb_subKupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_subKupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance56.BackColor = System.Drawing.SystemColors.Window
        Appearance56.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance56, "Appearance56")
        Me.cmb_subKupuvac.DisplayLayout.Override.RowAppearance = Appearance56
        Me.cmb_subKupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance57.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance57, "Appearance57")
        Me.cmb_subKupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance57
        Me.cmb_subKupuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_subKupuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_subKupuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_subKupuvac.Name = "cmb_subKupuvac"
        '
        'chk_denes
        '
        resources.ApplyResources(Me.chk_denes, "chk_denes")
        Me.chk_denes.Name = "chk_denes"
        '
        'cmb_odberi_meseci
        '
        resources.ApplyResources(Me.cmb_odberi_meseci, "cmb_odberi_meseci")
        ValueListItem10.DataValue = "D"
        resources.ApplyResources(ValueListItem10, "ValueListItem10")
        ValueListItem10.ForceApplyResources = ""
        ValueListItem11.DataValue = "N"
        resources.ApplyResources(ValueListItem11, "ValueListItem11")
        ValueListItem11.ForceApplyResources = ""
        ValueListItem12.DataValue = "M"
        resources.ApplyResources(ValueListItem12, "ValueListItem12")
        ValueListItem12.ForceApplyResources = ""
        ValueListItem29.DataValue = "G"
        resources.ApplyResources(ValueListItem29, "ValueListItem29")
        ValueListItem29.ForceApplyResources = ""
        ValueListItem13.DataValue = "IT"
        resources.ApplyResources(ValueListItem13, "ValueListItem13")
        ValueListItem13.ForceApplyResources = ""
        ValueListItem14.DataValue = "IIT"
        resources.ApplyResources(ValueListItem14, "ValueListItem14")
        ValueListItem14.ForceApplyResources = ""
        ValueListItem15.DataValue = "IIIT"
        resources.ApplyResources(ValueListItem15, "ValueListItem15")
        ValueListItem15.ForceApplyResources = ""
        ValueListItem16.DataValue = "IVT"
        resources.ApplyResources(ValueListItem16, "ValueListItem16")
        ValueListItem16.ForceApplyResources = ""
        ValueListItem17.DataValue = "M1"
        resources.ApplyResources(ValueListItem17, "ValueListItem17")
        ValueListItem17.ForceApplyResources = ""
        ValueListItem18.DataValue = "M2"
        resources.ApplyResources(ValueListItem18, "ValueListItem18")
        ValueListItem18.ForceApplyResources = ""
        ValueListItem19.DataValue = "M3"
        resources.ApplyResources(ValueListItem19, "ValueListItem19")
        ValueListItem19.ForceApplyResources = ""
        ValueListItem20.DataValue = "M4"
        resources.ApplyResources(ValueListItem20, "ValueListItem20")
        ValueListItem20.ForceApplyResources = ""
        ValueListItem21.DataValue = "M5"
        resources.ApplyResources(ValueListItem21, "ValueListItem21")
        ValueListItem21.ForceApplyResources = ""
        ValueListItem22.DataValue = "M6"
        resources.ApplyResources(ValueListItem22, "ValueListItem22")
        ValueListItem22.ForceApplyResources = ""
        ValueListItem23.DataValue = "M7"
        resources.ApplyResources(ValueListItem23, "ValueListItem23")
        ValueListItem23.ForceApplyResources = ""
        ValueListItem24.DataValue = "M8"
        resources.ApplyResources(ValueListItem24, "ValueListItem24")
        ValueListItem24.ForceApplyResources = ""
        ValueListItem25.DataValue = "M9"
        resources.ApplyResources(ValueListItem25, "ValueListItem25")
        ValueListItem25.ForceApplyResources = ""
        ValueListItem26.DataValue = "M10"
        resources.ApplyResources(ValueListItem26, "ValueListItem26")
        ValueListItem26.ForceApplyResources = ""
        ValueListItem27.DataValue = "M11"
        resources.ApplyResources(ValueListItem27, "ValueListItem27")
        ValueListItem27.ForceApplyResources = ""
        ValueListItem28.DataValue = "M12"
        resources.ApplyResources(ValueListItem28, "ValueListItem28")
        ValueListItem28.ForceApplyResources = ""
        Me.cmb_odberi_meseci.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem29, ValueListItem13, ValueListItem14, ValueListItem15, ValueListItem16, ValueListItem17, ValueListItem18, ValueListItem19, ValueListItem20, ValueListItem21, ValueListItem22, ValueListItem23, ValueListItem24, ValueListItem25, ValueListItem26, ValueListItem27, ValueListItem28})
        Me.cmb_odberi_meseci.Name = "cmb_odberi_meseci"
        '
        'chk_grup_klient
        '
        resources.ApplyResources(Me.chk_grup_klient, "chk_grup_klient")
        Me.chk_grup_klient.Name = "chk_grup_klient"
        '
        'DataGridViewTextBoxColumn1
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle11.Format = "d"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle12.Format = "d"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle13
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
        'DataGridViewTextBoxColumn8
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N0"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N0"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N0"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn18, "DataGridViewTextBoxColumn18")
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn21, "DataGridViewTextBoxColumn21")
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn22, "DataGridViewTextBoxColumn22")
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn23, "DataGridViewTextBoxColumn23")
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N0"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle19
        resources.ApplyResources(Me.DataGridViewTextBoxColumn24, "DataGridViewTextBoxColumn24")
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N0"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle20
        resources.ApplyResources(Me.DataGridViewTextBoxColumn25, "DataGridViewTextBoxColumn25")
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'MatEX_Prodazba_Izlezni_Fakturi_Browse
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chk_grup_klient)
        Me.Controls.Add(Me.cmb_odberi_meseci)
        Me.Controls.Add(Me.chk_denes)
        Me.Controls.Add(Me.cmb_subKupuvac)
        Me.Controls.Add(Me.opt_plateno)
        Me.Controls.Add(Me.cmb_vrsta_Dok)
        Me.Controls.Add(Me.cmb_komercialist)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.cmb_Do)
        Me.Controls.Add(Me.cmb_OD)
        Me.Controls.Add(Me.btn_izlez_print)
        Me.Controls.Add(Me.cmb_ProdMesto)
        Me.Controls.Add(Me.cmb_kupuvac)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.ReportViewer1)
        Me.KeyPreview = True
        Me.Name = "MatEX_Prodazba_Izlezni_Fakturi_Browse"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.DG_tat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_In_5_Usluga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_In_Bez_DDV_Usluga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_In_Komplet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_In_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_In_Bez_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_kupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_plateno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_subKupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_denes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_odberi_meseci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_grup_klient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
