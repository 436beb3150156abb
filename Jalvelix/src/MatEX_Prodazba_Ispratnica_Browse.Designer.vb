<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Prodazba_Ispratnica_Browse
    Inherits System.Windows.Forms.Form
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_Prodazba_Ispratnica_Browse))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton()
        Me.txt_IN_Razlika = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_IN_Dok_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Grupiranje = New Infragistics.Win.Misc.UltraButton()
        Me.btn_new = New Infragistics.Win.Misc.UltraButton()
        Me.btn_update = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        Me.txt_In_Komplet = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.txt_In_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_In_Bez_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Do = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.cmb_OD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_Prodmesto2 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.cmb_DokTip = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.cmb_komercialist = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.БришиИспратницаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОслободиПромениToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txt_opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.chk_procesirani = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.cmb_subKupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.chk_denes = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.cmb_odberi_meseci = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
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
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.txt_IN_Razlika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_IN_Dok_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_In_Komplet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_In_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_In_Bez_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Prodmesto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DokTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.txt_opis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_procesirani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_subKupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_denes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_odberi_meseci, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        '
        'UltraPanel1.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel1.ClientArea, "UltraPanel1.ClientArea")
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_IN_Razlika)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_IN_Dok_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Grupiranje)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_new)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_update)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_exit)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_In_Komplet)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_In_5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_In_Bez_DDV)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'UltraButton3
        '
        resources.ApplyResources(Me.UltraButton3, "UltraButton3")
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_IN_Razlika
        '
        resources.ApplyResources(Me.txt_IN_Razlika, "txt_IN_Razlika")
        Me.txt_IN_Razlika.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_IN_Razlika.Name = "txt_IN_Razlika"
        Me.txt_IN_Razlika.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_IN_Razlika.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_IN_Dok_Vkupno
        '
        resources.ApplyResources(Me.txt_IN_Dok_Vkupno, "txt_IN_Dok_Vkupno")
        Me.txt_IN_Dok_Vkupno.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_IN_Dok_Vkupno.Name = "txt_IN_Dok_Vkupno"
        Me.txt_IN_Dok_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_IN_Dok_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraButton2
        '
        resources.ApplyResources(Me.UltraButton2, "UltraButton2")
        Appearance1.Image = Global.Jalvelix.My.Resources.Resources.F6_print_24
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.UltraButton2.Appearance = Appearance1
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.UltraButton2.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_Grupiranje
        '
        resources.ApplyResources(Me.btn_Grupiranje, "btn_Grupiranje")
        Me.btn_Grupiranje.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.btn_Grupiranje.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_Grupiranje.Name = "btn_Grupiranje"
        Me.btn_Grupiranje.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_new
        '
        resources.ApplyResources(Me.btn_new, "btn_new")
        Appearance2.Image = Global.Jalvelix.My.Resources.Resources._new1
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.btn_new.Appearance = Appearance2
        Me.btn_new.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.btn_new.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_new.Name = "btn_new"
        Me.btn_new.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_update
        '
        resources.ApplyResources(Me.btn_update, "btn_update")
        Appearance3.Image = Global.Jalvelix.My.Resources.Resources._edit
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.btn_update.Appearance = Appearance3
        Me.btn_update.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.btn_update.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_update.Name = "btn_update"
        Me.btn_update.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_exit
        '
        resources.ApplyResources(Me.btn_exit, "btn_exit")
        Appearance4.Image = Global.Jalvelix.My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.btn_exit.Appearance = Appearance4
        Me.btn_exit.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.btn_exit.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_In_Komplet
        '
        resources.ApplyResources(Me.txt_In_Komplet, "txt_In_Komplet")
        Me.txt_In_Komplet.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_In_Komplet.Name = "txt_In_Komplet"
        Me.txt_In_Komplet.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_Komplet.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraButton1
        '
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Appearance5.Image = Global.Jalvelix.My.Resources.Resources._novNalog
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.UltraButton1.Appearance = Appearance5
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.UltraButton1.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_In_5
        '
        resources.ApplyResources(Me.txt_In_5, "txt_In_5")
        Me.txt_In_5.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_In_5.Name = "txt_In_5"
        Me.txt_In_5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'txt_In_Bez_DDV
        '
        resources.ApplyResources(Me.txt_In_Bez_DDV, "txt_In_Bez_DDV")
        Me.txt_In_Bez_DDV.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_In_Bez_DDV.Name = "txt_In_Bez_DDV"
        Me.txt_In_Bez_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_Bez_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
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
        'cmb_ProdMesto
        '
        resources.ApplyResources(Me.cmb_ProdMesto, "cmb_ProdMesto")
        resources.ApplyResources(EditorButton1, "EditorButton1")
        Me.cmb_ProdMesto.ButtonsRight.Add(EditorButton1)
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.cmb_ProdMesto.DisplayLayout.Appearance = Appearance6
        Me.cmb_ProdMesto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_ProdMesto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.Appearance = Appearance7
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance8
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance9.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance9.BackColor2 = System.Drawing.SystemColors.Control
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.PromptAppearance = Appearance9
        Me.cmb_ProdMesto.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_ProdMesto.DisplayLayout.MaxRowScrollRegions = 1
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveCellAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.SystemColors.Highlight
        Appearance11.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveRowAppearance = Appearance11
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.cmb_ProdMesto.DisplayLayout.Override.CardAreaAppearance = Appearance12
        Appearance13.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance13, "Appearance13")
        Appearance13.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_ProdMesto.DisplayLayout.Override.CellAppearance = Appearance13
        Me.cmb_ProdMesto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_ProdMesto.DisplayLayout.Override.CellPadding = 0
        Appearance14.BackColor = System.Drawing.SystemColors.Control
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.cmb_ProdMesto.DisplayLayout.Override.GroupByRowAppearance = Appearance14
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.cmb_ProdMesto.DisplayLayout.Override.RowAppearance = Appearance15
        Me.cmb_ProdMesto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.cmb_ProdMesto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance16
        Me.cmb_ProdMesto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_ProdMesto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_ProdMesto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        '
        'cmb_Prodmesto2
        '
        resources.ApplyResources(Me.cmb_Prodmesto2, "cmb_Prodmesto2")
        resources.ApplyResources(EditorButton2, "EditorButton2")
        Me.cmb_Prodmesto2.ButtonsRight.Add(EditorButton2)
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.cmb_Prodmesto2.DisplayLayout.Appearance = Appearance17
        Me.cmb_Prodmesto2.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Prodmesto2.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance18.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance18.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance18.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.cmb_Prodmesto2.DisplayLayout.GroupByBox.Appearance = Appearance18
        Appearance19.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.cmb_Prodmesto2.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance19
        Me.cmb_Prodmesto2.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance20.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance20.BackColor2 = System.Drawing.SystemColors.Control
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.cmb_Prodmesto2.DisplayLayout.GroupByBox.PromptAppearance = Appearance20
        Me.cmb_Prodmesto2.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Prodmesto2.DisplayLayout.MaxRowScrollRegions = 1
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.cmb_Prodmesto2.DisplayLayout.Override.ActiveCellAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.SystemColors.Highlight
        Appearance22.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.cmb_Prodmesto2.DisplayLayout.Override.ActiveRowAppearance = Appearance22
        Me.cmb_Prodmesto2.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Prodmesto2.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.cmb_Prodmesto2.DisplayLayout.Override.CardAreaAppearance = Appearance23
        Appearance24.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance24, "Appearance24")
        Appearance24.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Prodmesto2.DisplayLayout.Override.CellAppearance = Appearance24
        Me.cmb_Prodmesto2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Prodmesto2.DisplayLayout.Override.CellPadding = 0
        Appearance25.BackColor = System.Drawing.SystemColors.Control
        Appearance25.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance25.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance25.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.cmb_Prodmesto2.DisplayLayout.Override.GroupByRowAppearance = Appearance25
        Me.cmb_Prodmesto2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Prodmesto2.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.cmb_Prodmesto2.DisplayLayout.Override.RowAppearance = Appearance26
        Me.cmb_Prodmesto2.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.cmb_Prodmesto2.DisplayLayout.Override.TemplateAddRowAppearance = Appearance27
        Me.cmb_Prodmesto2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Prodmesto2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Prodmesto2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Prodmesto2.Name = "cmb_Prodmesto2"
        '
        'DG
        '
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToResizeRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column15, Me.Column20, Me.Column2, Me.Column3, Me.Column4, Me.Column14, Me.Column5, Me.Column6, Me.Column8, Me.Column9, Me.Column10, Me.Column19, Me.Column1, Me.Column7, Me.Column11, Me.Column12, Me.Column13, Me.Column16, Me.Column17, Me.Column18, Me.Column21})
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        '
        'cmb_DokTip
        '
        resources.ApplyResources(Me.cmb_DokTip, "cmb_DokTip")
        ValueListItem1.DataValue = "663660"
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        ValueListItem2.DataValue = "663665"
        resources.ApplyResources(ValueListItem2, "ValueListItem2")
        ValueListItem2.ForceApplyResources = ""
        Me.cmb_DokTip.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.cmb_DokTip.Name = "cmb_DokTip"
        '
        'cmb_komercialist
        '
        resources.ApplyResources(Me.cmb_komercialist, "cmb_komercialist")
        resources.ApplyResources(EditorButton3, "EditorButton3")
        Me.cmb_komercialist.ButtonsRight.Add(EditorButton3)
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.cmb_komercialist.DisplayLayout.Appearance = Appearance28
        Me.cmb_komercialist.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_komercialist.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance29.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance29.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance29.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.Appearance = Appearance29
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance30, "Appearance30")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance30
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance31.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance31.BackColor2 = System.Drawing.SystemColors.Control
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance31.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance31, "Appearance31")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.PromptAppearance = Appearance31
        Me.cmb_komercialist.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_komercialist.DisplayLayout.MaxRowScrollRegions = 1
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance32, "Appearance32")
        Me.cmb_komercialist.DisplayLayout.Override.ActiveCellAppearance = Appearance32
        Appearance33.BackColor = System.Drawing.SystemColors.Highlight
        Appearance33.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance33, "Appearance33")
        Me.cmb_komercialist.DisplayLayout.Override.ActiveRowAppearance = Appearance33
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance34, "Appearance34")
        Me.cmb_komercialist.DisplayLayout.Override.CardAreaAppearance = Appearance34
        Appearance35.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance35, "Appearance35")
        Appearance35.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_komercialist.DisplayLayout.Override.CellAppearance = Appearance35
        Me.cmb_komercialist.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_komercialist.DisplayLayout.Override.CellPadding = 0
        Appearance36.BackColor = System.Drawing.SystemColors.Control
        Appearance36.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance36.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance36.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.cmb_komercialist.DisplayLayout.Override.GroupByRowAppearance = Appearance36
        Me.cmb_komercialist.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_komercialist.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance37, "Appearance37")
        Me.cmb_komercialist.DisplayLayout.Override.RowAppearance = Appearance37
        Me.cmb_komercialist.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.cmb_komercialist.DisplayLayout.Override.TemplateAddRowAppearance = Appearance38
        Me.cmb_komercialist.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_komercialist.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_komercialist.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_komercialist.Name = "cmb_komercialist"
        '
        'ContextMenuStrip1
        '
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.БришиИспратницаToolStripMenuItem, Me.ОслободиПромениToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        '
        'ToolStripMenuItem1
        '
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'БришиИспратницаToolStripMenuItem
        '
        resources.ApplyResources(Me.БришиИспратницаToolStripMenuItem, "БришиИспратницаToolStripMenuItem")
        Me.БришиИспратницаToolStripMenuItem.Name = "БришиИспратницаToolStripMenuItem"
        '
        'ОслободиПромениToolStripMenuItem
        '
        resources.ApplyResources(Me.ОслободиПромениToolStripMenuItem, "ОслободиПромениToolStripMenuItem")
        Me.ОслободиПромениToolStripMenuItem.Name = "ОслободиПромениToolStripMenuItem"
        '
        'txt_opis
        '
        resources.ApplyResources(Me.txt_opis, "txt_opis")
        resources.ApplyResources(EditorButton4, "EditorButton4")
        Me.txt_opis.ButtonsRight.Add(EditorButton4)
        Me.txt_opis.Name = "txt_opis"
        '
        'chk_procesirani
        '
        resources.ApplyResources(Me.chk_procesirani, "chk_procesirani")
        Me.chk_procesirani.Name = "chk_procesirani"
        '
        'cmb_subKupuvac
        '
        resources.ApplyResources(Me.cmb_subKupuvac, "cmb_subKupuvac")
        resources.ApplyResources(EditorButton5, "EditorButton5")
        Me.cmb_subKupuvac.ButtonsRight.Add(EditorButton5)
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.cmb_subKupuvac.DisplayLayout.Appearance = Appearance39
        Me.cmb_subKupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_subKupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance40.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance40, "Appearance40")
        Me.cmb_subKupuvac.DisplayLayout.GroupByBox.Appearance = Appearance40
        Appearance41.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance41, "Appearance41")
        Me.cmb_subKupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance41
        Me.cmb_subKupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance42.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance42.BackColor2 = System.Drawing.SystemColors.Control
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance42.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance42, "Appearance42")
        Me.cmb_subKupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance42
        Me.cmb_subKupuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_subKupuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance43, "Appearance43")
        Me.cmb_subKupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance43
        Appearance44.BackColor = System.Drawing.SystemColors.Highlight
        Appearance44.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance44, "Appearance44")
        Me.cmb_subKupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance44
        Me.cmb_subKupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_subKupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance45, "Appearance45")
        Me.cmb_subKupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance45
        Appearance46.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance46, "Appearance46")
        Appearance46.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_subKupuvac.DisplayLayout.Override.CellAppearance = Appearance46
        Me.cmb_subKupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_subKupuvac.DisplayLayout.Override.CellPadding = 0
        Appearance47.BackColor = System.Drawing.SystemColors.Control
        Appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance47.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance47.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance47, "Appearance47")
        Me.cmb_subKupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance47
        Me.cmb_subKupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_subKupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance48, "Appearance48")
        Me.cmb_subKupuvac.DisplayLayout.Override.RowAppearance = Appearance48
        Me.cmb_subKupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance49.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance49, "Appearance49")
        Me.cmb_subKupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance49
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
        'DataGridViewCheckBoxColumn1
        '
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn1, "DataGridViewCheckBoxColumn1")
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle9.Format = "d"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn18, "DataGridViewTextBoxColumn18")
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'Column15
        '
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        Me.Column15.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column20
        '
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
        '
        'Column2
        '
        DataGridViewCellStyle15.Format = "d"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        '
        'Column14
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        '
        'Column5
        '
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        '
        'Column8
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N0"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        '
        'Column19
        '
        resources.ApplyResources(Me.Column19, "Column19")
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        '
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        '
        'Column7
        '
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        '
        'Column11
        '
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        resources.ApplyResources(Me.Column13, "Column13")
        Me.Column13.Name = "Column13"
        '
        'Column16
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        resources.ApplyResources(Me.Column17, "Column17")
        Me.Column17.Name = "Column17"
        '
        'Column18
        '
        resources.ApplyResources(Me.Column18, "Column18")
        Me.Column18.Name = "Column18"
        '
        'Column21
        '
        resources.ApplyResources(Me.Column21, "Column21")
        Me.Column21.Name = "Column21"
        '
        'MatEX_Prodazba_Ispratnica_Browse
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cmb_odberi_meseci)
        Me.Controls.Add(Me.chk_denes)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.chk_procesirani)
        Me.Controls.Add(Me.txt_opis)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.cmb_komercialist)
        Me.Controls.Add(Me.cmb_DokTip)
        Me.Controls.Add(Me.cmb_Do)
        Me.Controls.Add(Me.cmb_OD)
        Me.Controls.Add(Me.cmb_ProdMesto)
        Me.Controls.Add(Me.cmb_subKupuvac)
        Me.Controls.Add(Me.cmb_Prodmesto2)
        Me.KeyPreview = True
        Me.Name = "MatEX_Prodazba_Ispratnica_Browse"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.txt_IN_Razlika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_IN_Dok_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_In_Komplet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_In_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_In_Bez_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Prodmesto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DokTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.txt_opis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_procesirani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_subKupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_denes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_odberi_meseci, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
