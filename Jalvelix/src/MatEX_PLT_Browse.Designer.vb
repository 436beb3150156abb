<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_PLT_Browse
    Inherits System.Windows.Forms.Form


    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_PLT_Browse))
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.grp_Vkupno = New Infragistics.Win.Misc.UltraGroupBox()
        Me.txt_In_Komplet = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_IN_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_In_Bez_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_OUT_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Marza = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_new = New Infragistics.Win.Misc.UltraButton()
        Me.btn_update = New Infragistics.Win.Misc.UltraButton()
        Me.btn_delete = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.Cmb_OE = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_klient = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ШтампајToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.НаправиФактураToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LejoNdryshiminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EvidentoPagesëToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ПромениКарактерНаДокументToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_Osvezi = New Infragistics.Win.Misc.UltraButton()
        Me.cmb_Do = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.cmb_OD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.btn_izlez_print = New Infragistics.Win.Misc.UltraButton()
        Me.ReportViewer1 = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.cmb_DokTip = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.cmb_plateno = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.cmb_odberi_meseci = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.chk_denes = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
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
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.grp_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_Vkupno.SuspendLayout()
        CType(Me.txt_In_Komplet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_IN_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_In_Bez_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_OUT_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Marza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cmb_OE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_klient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DokTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_plateno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_odberi_meseci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_denes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        '
        'UltraPanel1.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel1.ClientArea, "UltraPanel1.ClientArea")
        Me.UltraPanel1.ClientArea.Controls.Add(Me.grp_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_new)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_update)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_delete)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_exit)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Print)
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'grp_Vkupno
        '
        resources.ApplyResources(Me.grp_Vkupno, "grp_Vkupno")
        Me.grp_Vkupno.Controls.Add(Me.txt_In_Komplet)
        Me.grp_Vkupno.Controls.Add(Me.txt_IN_DDV)
        Me.grp_Vkupno.Controls.Add(Me.txt_In_Bez_DDV)
        Me.grp_Vkupno.Controls.Add(Me.txt_Vkupno)
        Me.grp_Vkupno.Controls.Add(Me.UltraLabel12)
        Me.grp_Vkupno.Controls.Add(Me.UltraLabel8)
        Me.grp_Vkupno.Controls.Add(Me.txt_OUT_DDV)
        Me.grp_Vkupno.Controls.Add(Me.txt_Marza)
        Me.grp_Vkupno.Controls.Add(Me.UltraLabel10)
        Me.grp_Vkupno.Controls.Add(Me.UltraLabel7)
        Me.grp_Vkupno.Controls.Add(Me.UltraLabel9)
        Me.grp_Vkupno.Controls.Add(Me.UltraLabel5)
        Me.grp_Vkupno.Name = "grp_Vkupno"
        '
        'txt_In_Komplet
        '
        resources.ApplyResources(Me.txt_In_Komplet, "txt_In_Komplet")
        Me.txt_In_Komplet.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_In_Komplet.Name = "txt_In_Komplet"
        Me.txt_In_Komplet.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_Komplet.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_IN_DDV
        '
        resources.ApplyResources(Me.txt_IN_DDV, "txt_IN_DDV")
        Me.txt_IN_DDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_IN_DDV.Name = "txt_IN_DDV"
        Me.txt_IN_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_IN_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_In_Bez_DDV
        '
        resources.ApplyResources(Me.txt_In_Bez_DDV, "txt_In_Bez_DDV")
        Me.txt_In_Bez_DDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_In_Bez_DDV.Name = "txt_In_Bez_DDV"
        Me.txt_In_Bez_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_Bez_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Vkupno
        '
        resources.ApplyResources(Me.txt_Vkupno, "txt_Vkupno")
        Me.txt_Vkupno.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_Vkupno.Name = "txt_Vkupno"
        Me.txt_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel12
        '
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'txt_OUT_DDV
        '
        resources.ApplyResources(Me.txt_OUT_DDV, "txt_OUT_DDV")
        Me.txt_OUT_DDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_OUT_DDV.Name = "txt_OUT_DDV"
        Me.txt_OUT_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_OUT_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Marza
        '
        resources.ApplyResources(Me.txt_Marza, "txt_Marza")
        Me.txt_Marza.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_Marza.Name = "txt_Marza"
        Me.txt_Marza.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Marza.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel10
        '
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel9
        '
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'btn_new
        '
        resources.ApplyResources(Me.btn_new, "btn_new")
        appearance1.Image = My.Resources.Resources._new1
        resources.ApplyResources(appearance1, "Appearance1")
        Me.btn_new.Appearance = appearance1
        Me.btn_new.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_new.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_new.Name = "btn_new"
        Me.btn_new.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_update
        '
        resources.ApplyResources(Me.btn_update, "btn_update")
        Appearance2.Image = My.Resources.Resources.edit
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.btn_update.Appearance = Appearance2
        Me.btn_update.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_update.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_update.Name = "btn_update"
        Me.btn_update.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_delete
        '
        resources.ApplyResources(Me.btn_delete, "btn_delete")
        Appearance3.Image = My.Resources.Resources.Delete_Doc
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.btn_delete.Appearance = Appearance3
        Me.btn_delete.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_delete.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton1
        '
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Appearance4.Image = My.Resources.Resources._money_Pari_48
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraButton1.Appearance = Appearance4
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.UltraButton1.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_exit
        '
        resources.ApplyResources(Me.btn_exit, "btn_exit")
        Appearance5.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.btn_exit.Appearance = Appearance5
        Me.btn_exit.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_exit.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_Print
        '
        resources.ApplyResources(Me.btn_Print, "btn_Print")
        Appearance6.Image = My.Resources.Resources.F6_print_24
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.btn_Print.Appearance = Appearance6
        Me.btn_Print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_Print.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Cmb_OE
        '
        resources.ApplyResources(Me.Cmb_OE, "Cmb_OE")
        resources.ApplyResources(EditorButton1, "EditorButton1")
        Me.Cmb_OE.ButtonsRight.Add(EditorButton1)
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.Cmb_OE.DisplayLayout.Appearance = Appearance7
        Me.Cmb_OE.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Cmb_OE.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance8.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.Cmb_OE.DisplayLayout.GroupByBox.Appearance = Appearance8
        Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.Cmb_OE.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance9
        Me.Cmb_OE.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance10.BackColor2 = System.Drawing.SystemColors.Control
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.Cmb_OE.DisplayLayout.GroupByBox.PromptAppearance = Appearance10
        Me.Cmb_OE.DisplayLayout.MaxColScrollRegions = 1
        Me.Cmb_OE.DisplayLayout.MaxRowScrollRegions = 1
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.Cmb_OE.DisplayLayout.Override.ActiveCellAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.SystemColors.Highlight
        Appearance12.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.Cmb_OE.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Me.Cmb_OE.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.Cmb_OE.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.Cmb_OE.DisplayLayout.Override.CardAreaAppearance = Appearance13
        Appearance14.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance14, "Appearance14")
        Appearance14.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.Cmb_OE.DisplayLayout.Override.CellAppearance = Appearance14
        Me.Cmb_OE.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.Cmb_OE.DisplayLayout.Override.CellPadding = 0
        Appearance15.BackColor = System.Drawing.SystemColors.Control
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.Cmb_OE.DisplayLayout.Override.GroupByRowAppearance = Appearance15
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.Cmb_OE.DisplayLayout.Override.HeaderAppearance = Appearance16
        Me.Cmb_OE.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.Cmb_OE.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.Cmb_OE.DisplayLayout.Override.RowAppearance = Appearance17
        Me.Cmb_OE.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.Cmb_OE.DisplayLayout.Override.TemplateAddRowAppearance = Appearance18
        Me.Cmb_OE.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Cmb_OE.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Cmb_OE.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Cmb_OE.Name = "Cmb_OE"
        '
        'cmb_klient
        '
        resources.ApplyResources(Me.cmb_klient, "cmb_klient")
        resources.ApplyResources(EditorButton2, "EditorButton2")
        Me.cmb_klient.ButtonsRight.Add(EditorButton2)
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.cmb_klient.DisplayLayout.Appearance = Appearance19
        Me.cmb_klient.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_klient.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance20.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.cmb_klient.DisplayLayout.GroupByBox.Appearance = Appearance20
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.cmb_klient.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance21
        Me.cmb_klient.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance22.BackColor2 = System.Drawing.SystemColors.Control
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.cmb_klient.DisplayLayout.GroupByBox.PromptAppearance = Appearance22
        Me.cmb_klient.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_klient.DisplayLayout.MaxRowScrollRegions = 1
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.cmb_klient.DisplayLayout.Override.ActiveCellAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.SystemColors.Highlight
        Appearance24.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.cmb_klient.DisplayLayout.Override.ActiveRowAppearance = Appearance24
        Me.cmb_klient.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_klient.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.cmb_klient.DisplayLayout.Override.CardAreaAppearance = Appearance25
        Appearance26.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance26, "Appearance26")
        Appearance26.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_klient.DisplayLayout.Override.CellAppearance = Appearance26
        Me.cmb_klient.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_klient.DisplayLayout.Override.CellPadding = 0
        Appearance27.BackColor = System.Drawing.SystemColors.Control
        Appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance27.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance27.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.cmb_klient.DisplayLayout.Override.GroupByRowAppearance = Appearance27
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.cmb_klient.DisplayLayout.Override.HeaderAppearance = Appearance28
        Me.cmb_klient.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_klient.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.cmb_klient.DisplayLayout.Override.RowAppearance = Appearance29
        Me.cmb_klient.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance30, "Appearance30")
        Me.cmb_klient.DisplayLayout.Override.TemplateAddRowAppearance = Appearance30
        Me.cmb_klient.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_klient.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_klient.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_klient.Name = "cmb_klient"
        '
        'DG
        '
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.AllowUserToOrderColumns = True
        Me.DG.AllowUserToResizeRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column11, Me.Column9, Me.Column8, Me.Column10, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column19, Me.Column16})
        Me.DG.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        DataGridViewCellStyle8.Format = "d"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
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
        'Column7
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column11
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        '
        'Column9
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column10
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        '
        'Column12
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Column13
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.Column13, "Column13")
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        '
        'Column14
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N0"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle19
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        '
        'Column15
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle9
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
        'Column16
        '
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ШтампајToolStripMenuItem, Me.НаправиФактураToolStripMenuItem, Me.LejoNdryshiminToolStripMenuItem, Me.EvidentoPagesëToolStripMenuItem, Me.ПромениКарактерНаДокументToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'ШтампајToolStripMenuItem
        '
        resources.ApplyResources(Me.ШтампајToolStripMenuItem, "ШтампајToolStripMenuItem")
        Me.ШтампајToolStripMenuItem.Name = "ШтампајToolStripMenuItem"
        '
        'НаправиФактураToolStripMenuItem
        '
        resources.ApplyResources(Me.НаправиФактураToolStripMenuItem, "НаправиФактураToolStripMenuItem")
        Me.НаправиФактураToolStripMenuItem.Name = "НаправиФактураToolStripMenuItem"
        '
        'LejoNdryshiminToolStripMenuItem
        '
        resources.ApplyResources(Me.LejoNdryshiminToolStripMenuItem, "LejoNdryshiminToolStripMenuItem")
        Me.LejoNdryshiminToolStripMenuItem.Name = "LejoNdryshiminToolStripMenuItem"
        '
        'EvidentoPagesëToolStripMenuItem
        '
        resources.ApplyResources(Me.EvidentoPagesëToolStripMenuItem, "EvidentoPagesëToolStripMenuItem")
        Me.EvidentoPagesëToolStripMenuItem.Name = "EvidentoPagesëToolStripMenuItem"
        '
        'ПромениКарактерНаДокументToolStripMenuItem
        '
        resources.ApplyResources(Me.ПромениКарактерНаДокументToolStripMenuItem, "ПромениКарактерНаДокументToolStripMenuItem")
        Me.ПромениКарактерНаДокументToolStripMenuItem.Name = "ПромениКарактерНаДокументToolStripMenuItem"
        '
        'btn_Osvezi
        '
        resources.ApplyResources(Me.btn_Osvezi, "btn_Osvezi")
        Me.btn_Osvezi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_Osvezi.Name = "btn_Osvezi"
        Me.btn_Osvezi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_Do
        '
        resources.ApplyResources(Me.cmb_Do, "cmb_Do")
        Me.cmb_Do.DateTime = New Date(2014, 2, 22, 0, 0, 0, 0)
        Me.cmb_Do.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.cmb_Do.Name = "cmb_Do"
        Me.cmb_Do.Value = New Date(2014, 2, 22, 0, 0, 0, 0)
        '
        'cmb_OD
        '
        resources.ApplyResources(Me.cmb_OD, "cmb_OD")
        Me.cmb_OD.DateTime = New Date(2014, 2, 22, 0, 0, 0, 0)
        Me.cmb_OD.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.cmb_OD.Name = "cmb_OD"
        Me.cmb_OD.Value = New Date(2014, 2, 22, 0, 0, 0, 0)
        '
        'btn_izlez_print
        '
        resources.ApplyResources(Me.btn_izlez_print, "btn_izlez_print")
        Me.btn_izlez_print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        Me.btn_izlez_print.Name = "btn_izlez_print"
        Me.btn_izlez_print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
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
        'cmb_DokTip
        '
        resources.ApplyResources(Me.cmb_DokTip, "cmb_DokTip")
        resources.ApplyResources(EditorButton3, "EditorButton3")
        Me.cmb_DokTip.ButtonsRight.Add(EditorButton3)
        ValueListItem5.DataValue = "663001"
        resources.ApplyResources(ValueListItem5, "ValueListItem5")
        ValueListItem5.ForceApplyResources = ""
        ValueListItem6.DataValue = "663201"
        resources.ApplyResources(ValueListItem6, "ValueListItem6")
        ValueListItem6.ForceApplyResources = ""
        ValueListItem7.DataValue = "663010"
        resources.ApplyResources(ValueListItem7, "ValueListItem7")
        ValueListItem7.ForceApplyResources = ""
        ValueListItem8.DataValue = "663020"
        resources.ApplyResources(ValueListItem8, "ValueListItem8")
        ValueListItem8.ForceApplyResources = ""
        ValueListItem1.DataValue = "663130"
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        Me.cmb_DokTip.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem1})
        Me.cmb_DokTip.Name = "cmb_DokTip"
        '
        'cmb_plateno
        '
        resources.ApplyResources(Me.cmb_plateno, "cmb_plateno")
        ValueListItem2.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem2.DataValue = "0"
        resources.ApplyResources(ValueListItem2, "ValueListItem2")
        ValueListItem2.ForceApplyResources = ""
        ValueListItem3.DataValue = "1"
        resources.ApplyResources(ValueListItem3, "ValueListItem3")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem4.DataValue = "2"
        resources.ApplyResources(ValueListItem4, "ValueListItem4")
        ValueListItem4.ForceApplyResources = ""
        ValueListItem9.DataValue = "3"
        resources.ApplyResources(ValueListItem9, "ValueListItem9")
        ValueListItem9.ForceApplyResources = ""
        Me.cmb_plateno.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem9})
        Me.cmb_plateno.Name = "cmb_plateno"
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
        'chk_denes
        '
        resources.ApplyResources(Me.chk_denes, "chk_denes")
        Me.chk_denes.Name = "chk_denes"
        '
        'DataGridViewTextBoxColumn1
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle10.Format = "d"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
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
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N0"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle13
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
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N0"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle20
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
        'MatEX_PLT_Browse
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.chk_denes)
        Me.Controls.Add(Me.cmb_odberi_meseci)
        Me.Controls.Add(Me.cmb_plateno)
        Me.Controls.Add(Me.cmb_DokTip)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.Cmb_OE)
        Me.Controls.Add(Me.cmb_klient)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Osvezi)
        Me.Controls.Add(Me.cmb_Do)
        Me.Controls.Add(Me.cmb_OD)
        Me.Controls.Add(Me.btn_izlez_print)
        Me.Controls.Add(Me.ReportViewer1)
        Me.KeyPreview = True
        Me.Name = "MatEX_PLT_Browse"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.grp_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_Vkupno.ResumeLayout(False)
        Me.grp_Vkupno.PerformLayout()
        CType(Me.txt_In_Komplet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_IN_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_In_Bez_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_OUT_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Marza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cmb_OE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_klient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DokTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_plateno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_odberi_meseci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_denes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
