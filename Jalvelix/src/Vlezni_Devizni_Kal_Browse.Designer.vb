<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vlezni_Devizni_Kal_Browse
    Inherits System.Windows.Forms.Form


    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vlezni_Devizni_Kal_Browse))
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
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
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
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Razlika = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Plan_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.Txt_Out_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Marza = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_In_Komplet = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_In_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_In_Bez_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_new = New Infragistics.Win.Misc.UltraButton()
        Me.btn_print = New Infragistics.Win.Misc.UltraButton()
        Me.btn_update = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        Me.btn_delete = New Infragistics.Win.Misc.UltraButton()
        Me.cmb_Oprema = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Cmb_OE = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_klient = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ШтампајToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ШтампајКАЛКУЛАЦИЈАToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.НаправиДОМАШНАФАКТУРАToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.НаправиДЕВИЗНАФАКТУРАToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОзначиПЛАТЕНОToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОзначиНеплатеноToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ОслободиПромениНаДокументToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_Osvezi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraFormManager1 = New Infragistics.Win.UltraWinForm.UltraFormManager(Me.components)
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Top = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Left = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Right = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me.cmb_Do = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.cmb_OD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.cmb_plateno = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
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
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.txt_Razlika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Plan_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Out_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Marza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_In_Komplet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_In_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_In_Bez_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Oprema, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cmb_OE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_klient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_plateno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.UltraPanel1.Appearance = Appearance1
        '
        'UltraPanel1.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel1.ClientArea, "UltraPanel1.ClientArea")
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_Razlika)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_Plan_Iznos)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Txt_Out_5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_Marza)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_In_Komplet)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_In_5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_In_Bez_DDV)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel12)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_new)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_print)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_update)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_exit)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_delete)
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.UltraLabel2.Appearance = Appearance2
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'txt_Razlika
        '
        resources.ApplyResources(Me.txt_Razlika, "txt_Razlika")
        Me.txt_Razlika.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.txt_Razlika.Name = "txt_Razlika"
        Me.txt_Razlika.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Razlika.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.UltraLabel1.Appearance = Appearance3
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'txt_Plan_Iznos
        '
        resources.ApplyResources(Me.txt_Plan_Iznos, "txt_Plan_Iznos")
        Me.txt_Plan_Iznos.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.txt_Plan_Iznos.Name = "txt_Plan_Iznos"
        Me.txt_Plan_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Plan_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Vkupno
        '
        resources.ApplyResources(Me.txt_Vkupno, "txt_Vkupno")
        Me.txt_Vkupno.MaskInput = "nnn,nnn,nnn,nnn"
        Me.txt_Vkupno.Name = "txt_Vkupno"
        Me.txt_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel5.Appearance = Appearance4
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.UltraLabel6.Appearance = Appearance5
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'Txt_Out_5
        '
        resources.ApplyResources(Me.Txt_Out_5, "Txt_Out_5")
        Me.Txt_Out_5.MaskInput = "nnn,nnn,nnn,nnn"
        Me.Txt_Out_5.Name = "Txt_Out_5"
        Me.Txt_Out_5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.Txt_Out_5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel9
        '
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.UltraLabel9.Appearance = Appearance6
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'txt_Marza
        '
        resources.ApplyResources(Me.txt_Marza, "txt_Marza")
        Me.txt_Marza.MaskInput = "nnn,nnn,nnn,nnn"
        Me.txt_Marza.Name = "txt_Marza"
        Me.txt_Marza.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Marza.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.UltraLabel8.Appearance = Appearance7
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'txt_In_Komplet
        '
        resources.ApplyResources(Me.txt_In_Komplet, "txt_In_Komplet")
        Me.txt_In_Komplet.MaskInput = "nnn,nnn,nnn,nnn"
        Me.txt_In_Komplet.Name = "txt_In_Komplet"
        Me.txt_In_Komplet.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_Komplet.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel10
        '
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.UltraLabel10.Appearance = Appearance8
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'txt_In_5
        '
        resources.ApplyResources(Me.txt_In_5, "txt_In_5")
        Me.txt_In_5.MaskInput = "nnn,nnn,nnn,nnn"
        Me.txt_In_5.Name = "txt_In_5"
        Me.txt_In_5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_In_Bez_DDV
        '
        resources.ApplyResources(Me.txt_In_Bez_DDV, "txt_In_Bez_DDV")
        Me.txt_In_Bez_DDV.MaskInput = "nnn,nnn,nnn,nnn"
        Me.txt_In_Bez_DDV.Name = "txt_In_Bez_DDV"
        Me.txt_In_Bez_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_In_Bez_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel12
        '
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel12.Appearance = Appearance9
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'btn_new
        '
        resources.ApplyResources(Me.btn_new, "btn_new")
        Appearance10.Image = My.Resources.Resources._new1
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.btn_new.Appearance = Appearance10
        Me.btn_new.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btn_new.ImageSize = New System.Drawing.Size(26, 26)
        Me.btn_new.Name = "btn_new"
        Me.btn_new.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_print
        '
        resources.ApplyResources(Me.btn_print, "btn_print")
        Appearance11.Image = My.Resources.Resources.F6_print_24
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.btn_print.Appearance = Appearance11
        Me.btn_print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btn_print.ImageSize = New System.Drawing.Size(26, 26)
        Me.btn_print.Name = "btn_print"
        Me.btn_print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_update
        '
        resources.ApplyResources(Me.btn_update, "btn_update")
        Appearance12.Image = My.Resources.Resources.edit
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.btn_update.Appearance = Appearance12
        Me.btn_update.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btn_update.ImageSize = New System.Drawing.Size(26, 26)
        Me.btn_update.Name = "btn_update"
        Me.btn_update.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_exit
        '
        resources.ApplyResources(Me.btn_exit, "btn_exit")
        Appearance13.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.btn_exit.Appearance = Appearance13
        Me.btn_exit.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btn_exit.ImageSize = New System.Drawing.Size(26, 26)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_delete
        '
        resources.ApplyResources(Me.btn_delete, "btn_delete")
        Appearance14.Image = My.Resources.Resources.Delete_Doc
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.btn_delete.Appearance = Appearance14
        Me.btn_delete.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btn_delete.ImageSize = New System.Drawing.Size(26, 26)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_Oprema
        '
        resources.ApplyResources(Me.cmb_Oprema, "cmb_Oprema")
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.cmb_Oprema.DisplayLayout.Appearance = Appearance15
        Me.cmb_Oprema.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Oprema.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.cmb_Oprema.DisplayLayout.GroupByBox.Appearance = Appearance16
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.cmb_Oprema.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance17
        Me.cmb_Oprema.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance18.BackColor2 = System.Drawing.SystemColors.Control
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.cmb_Oprema.DisplayLayout.GroupByBox.PromptAppearance = Appearance18
        Me.cmb_Oprema.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Oprema.DisplayLayout.MaxRowScrollRegions = 1
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.cmb_Oprema.DisplayLayout.Override.ActiveCellAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.SystemColors.Highlight
        Appearance20.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.cmb_Oprema.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Me.cmb_Oprema.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Oprema.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.cmb_Oprema.DisplayLayout.Override.CardAreaAppearance = Appearance21
        Appearance22.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance22, "Appearance22")
        Appearance22.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Oprema.DisplayLayout.Override.CellAppearance = Appearance22
        Me.cmb_Oprema.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Oprema.DisplayLayout.Override.CellPadding = 0
        Appearance23.BackColor = System.Drawing.SystemColors.Control
        Appearance23.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance23.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance23.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.cmb_Oprema.DisplayLayout.Override.GroupByRowAppearance = Appearance23
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.cmb_Oprema.DisplayLayout.Override.HeaderAppearance = Appearance24
        Me.cmb_Oprema.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Oprema.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.cmb_Oprema.DisplayLayout.Override.RowAppearance = Appearance25
        Me.cmb_Oprema.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.cmb_Oprema.DisplayLayout.Override.TemplateAddRowAppearance = Appearance26
        Me.cmb_Oprema.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Oprema.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Oprema.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Oprema.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Ribbon
        Me.cmb_Oprema.Name = "cmb_Oprema"
        '
        'Cmb_OE
        '
        resources.ApplyResources(Me.Cmb_OE, "Cmb_OE")
        resources.ApplyResources(EditorButton1, "EditorButton1")
        Me.Cmb_OE.ButtonsRight.Add(EditorButton1)
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.Cmb_OE.DisplayLayout.Appearance = Appearance27
        Me.Cmb_OE.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Cmb_OE.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.Cmb_OE.DisplayLayout.GroupByBox.Appearance = Appearance28
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.Cmb_OE.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance29
        Me.Cmb_OE.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance30.BackColor2 = System.Drawing.SystemColors.Control
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance30, "Appearance30")
        Me.Cmb_OE.DisplayLayout.GroupByBox.PromptAppearance = Appearance30
        Me.Cmb_OE.DisplayLayout.MaxColScrollRegions = 1
        Me.Cmb_OE.DisplayLayout.MaxRowScrollRegions = 1
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance31, "Appearance31")
        Me.Cmb_OE.DisplayLayout.Override.ActiveCellAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.SystemColors.Highlight
        Appearance32.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance32, "Appearance32")
        Me.Cmb_OE.DisplayLayout.Override.ActiveRowAppearance = Appearance32
        Me.Cmb_OE.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.Cmb_OE.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance33, "Appearance33")
        Me.Cmb_OE.DisplayLayout.Override.CardAreaAppearance = Appearance33
        Appearance34.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance34, "Appearance34")
        Appearance34.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.Cmb_OE.DisplayLayout.Override.CellAppearance = Appearance34
        Me.Cmb_OE.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.Cmb_OE.DisplayLayout.Override.CellPadding = 0
        Appearance35.BackColor = System.Drawing.SystemColors.Control
        Appearance35.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance35.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance35.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance35, "Appearance35")
        Me.Cmb_OE.DisplayLayout.Override.GroupByRowAppearance = Appearance35
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.Cmb_OE.DisplayLayout.Override.HeaderAppearance = Appearance36
        Me.Cmb_OE.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.Cmb_OE.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance37, "Appearance37")
        Me.Cmb_OE.DisplayLayout.Override.RowAppearance = Appearance37
        Me.Cmb_OE.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.Cmb_OE.DisplayLayout.Override.TemplateAddRowAppearance = Appearance38
        Me.Cmb_OE.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Cmb_OE.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Cmb_OE.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Cmb_OE.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Ribbon
        Me.Cmb_OE.Name = "Cmb_OE"
        '
        'cmb_klient
        '
        resources.ApplyResources(Me.cmb_klient, "cmb_klient")
        resources.ApplyResources(EditorButton2, "EditorButton2")
        Me.cmb_klient.ButtonsRight.Add(EditorButton2)
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.cmb_klient.DisplayLayout.Appearance = Appearance39
        Me.cmb_klient.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_klient.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance40.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance40, "Appearance40")
        Me.cmb_klient.DisplayLayout.GroupByBox.Appearance = Appearance40
        Appearance41.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance41, "Appearance41")
        Me.cmb_klient.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance41
        Me.cmb_klient.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance42.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance42.BackColor2 = System.Drawing.SystemColors.Control
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance42.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance42, "Appearance42")
        Me.cmb_klient.DisplayLayout.GroupByBox.PromptAppearance = Appearance42
        Me.cmb_klient.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_klient.DisplayLayout.MaxRowScrollRegions = 1
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance43, "Appearance43")
        Me.cmb_klient.DisplayLayout.Override.ActiveCellAppearance = Appearance43
        Appearance44.BackColor = System.Drawing.SystemColors.Highlight
        Appearance44.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance44, "Appearance44")
        Me.cmb_klient.DisplayLayout.Override.ActiveRowAppearance = Appearance44
        Me.cmb_klient.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_klient.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance45, "Appearance45")
        Me.cmb_klient.DisplayLayout.Override.CardAreaAppearance = Appearance45
        Appearance46.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance46, "Appearance46")
        Appearance46.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_klient.DisplayLayout.Override.CellAppearance = Appearance46
        Me.cmb_klient.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_klient.DisplayLayout.Override.CellPadding = 0
        Appearance47.BackColor = System.Drawing.SystemColors.Control
        Appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance47.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        Appearance47.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance47, "Appearance47")
        Me.cmb_klient.DisplayLayout.Override.GroupByRowAppearance = Appearance47
        resources.ApplyResources(Appearance48, "Appearance48")
        Me.cmb_klient.DisplayLayout.Override.HeaderAppearance = Appearance48
        Me.cmb_klient.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_klient.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance49.BackColor = System.Drawing.SystemColors.Window
        Appearance49.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance49, "Appearance49")
        Me.cmb_klient.DisplayLayout.Override.RowAppearance = Appearance49
        Me.cmb_klient.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance50, "Appearance50")
        Me.cmb_klient.DisplayLayout.Override.TemplateAddRowAppearance = Appearance50
        Me.cmb_klient.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_klient.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_klient.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_klient.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Ribbon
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
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column18, Me.Column2, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.ID, Me.Column19, Me.Column3, Me.Column17, Me.Column20, Me.Column21, Me.Column22})
        Me.DG.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        '
        'ContextMenuStrip1
        '
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ШтампајToolStripMenuItem, Me.ШтампајКАЛКУЛАЦИЈАToolStripMenuItem, Me.НаправиДОМАШНАФАКТУРАToolStripMenuItem, Me.НаправиДЕВИЗНАФАКТУРАToolStripMenuItem, Me.ОзначиПЛАТЕНОToolStripMenuItem, Me.ОзначиНеплатеноToolStripMenuItem, Me.ОслободиПромениНаДокументToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'ШтампајToolStripMenuItem
        '
        resources.ApplyResources(Me.ШтампајToolStripMenuItem, "ШтампајToolStripMenuItem")
        Me.ШтампајToolStripMenuItem.Name = "ШтампајToolStripMenuItem"
        '
        'ШтампајКАЛКУЛАЦИЈАToolStripMenuItem
        '
        resources.ApplyResources(Me.ШтампајКАЛКУЛАЦИЈАToolStripMenuItem, "ШтампајКАЛКУЛАЦИЈАToolStripMenuItem")
        Me.ШтампајКАЛКУЛАЦИЈАToolStripMenuItem.Name = "ШтампајКАЛКУЛАЦИЈАToolStripMenuItem"
        '
        'НаправиДОМАШНАФАКТУРАToolStripMenuItem
        '
        resources.ApplyResources(Me.НаправиДОМАШНАФАКТУРАToolStripMenuItem, "НаправиДОМАШНАФАКТУРАToolStripMenuItem")
        Me.НаправиДОМАШНАФАКТУРАToolStripMenuItem.Name = "НаправиДОМАШНАФАКТУРАToolStripMenuItem"
        '
        'НаправиДЕВИЗНАФАКТУРАToolStripMenuItem
        '
        resources.ApplyResources(Me.НаправиДЕВИЗНАФАКТУРАToolStripMenuItem, "НаправиДЕВИЗНАФАКТУРАToolStripMenuItem")
        Me.НаправиДЕВИЗНАФАКТУРАToolStripMenuItem.Name = "НаправиДЕВИЗНАФАКТУРАToolStripMenuItem"
        '
        'ОзначиПЛАТЕНОToolStripMenuItem
        '
        resources.ApplyResources(Me.ОзначиПЛАТЕНОToolStripMenuItem, "ОзначиПЛАТЕНОToolStripMenuItem")
        Me.ОзначиПЛАТЕНОToolStripMenuItem.Name = "ОзначиПЛАТЕНОToolStripMenuItem"
        '
        'ОзначиНеплатеноToolStripMenuItem
        '
        resources.ApplyResources(Me.ОзначиНеплатеноToolStripMenuItem, "ОзначиНеплатеноToolStripMenuItem")
        Me.ОзначиНеплатеноToolStripMenuItem.Name = "ОзначиНеплатеноToolStripMenuItem"
        '
        'ОслободиПромениНаДокументToolStripMenuItem
        '
        resources.ApplyResources(Me.ОслободиПромениНаДокументToolStripMenuItem, "ОслободиПромениНаДокументToolStripMenuItem")
        Me.ОслободиПромениНаДокументToolStripMenuItem.Name = "ОслободиПромениНаДокументToolStripMenuItem"
        '
        'btn_Osvezi
        '
        resources.ApplyResources(Me.btn_Osvezi, "btn_Osvezi")
        Me.btn_Osvezi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btn_Osvezi.Name = "btn_Osvezi"
        Me.btn_Osvezi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraFormManager1
        '
        Me.UltraFormManager1.Form = Me
        '
        '_Mat_Kalkulacija_UltraFormManager_Dock_Area_Top
        '
        resources.ApplyResources(Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Top, "_Mat_Kalkulacija_UltraFormManager_Dock_Area_Top")
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Top
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Top.FormManager = Me.UltraFormManager1
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Top.Name = "_Mat_Kalkulacija_UltraFormManager_Dock_Area_Top"
        '
        '_Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom
        '
        resources.ApplyResources(Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom, "_Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom")
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Bottom
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom.FormManager = Me.UltraFormManager1
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom.InitialResizeAreaExtent = 8
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom.Name = "_Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom"
        '
        '_Mat_Kalkulacija_UltraFormManager_Dock_Area_Left
        '
        resources.ApplyResources(Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Left, "_Mat_Kalkulacija_UltraFormManager_Dock_Area_Left")
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Left
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Left.FormManager = Me.UltraFormManager1
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Left.InitialResizeAreaExtent = 8
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Left.Name = "_Mat_Kalkulacija_UltraFormManager_Dock_Area_Left"
        '
        '_Mat_Kalkulacija_UltraFormManager_Dock_Area_Right
        '
        resources.ApplyResources(Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Right, "_Mat_Kalkulacija_UltraFormManager_Dock_Area_Right")
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Right
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Right.FormManager = Me.UltraFormManager1
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Right.InitialResizeAreaExtent = 8
        Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Right.Name = "_Mat_Kalkulacija_UltraFormManager_Dock_Area_Right"
        '
        'cmb_Do
        '
        resources.ApplyResources(Me.cmb_Do, "cmb_Do")
        Me.cmb_Do.DateTime = New Date(2014, 2, 22, 0, 0, 0, 0)
        Me.cmb_Do.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Ribbon
        Me.cmb_Do.Name = "cmb_Do"
        Me.cmb_Do.Value = New Date(2014, 2, 22, 0, 0, 0, 0)
        '
        'cmb_OD
        '
        resources.ApplyResources(Me.cmb_OD, "cmb_OD")
        Me.cmb_OD.DateTime = New Date(2014, 2, 22, 0, 0, 0, 0)
        Me.cmb_OD.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Ribbon
        Me.cmb_OD.Name = "cmb_OD"
        Me.cmb_OD.Value = New Date(2014, 2, 22, 0, 0, 0, 0)
        '
        'cmb_plateno
        '
        resources.ApplyResources(Me.cmb_plateno, "cmb_plateno")
        ValueListItem7.DataValue = "999"
        resources.ApplyResources(ValueListItem7, "ValueListItem7")
        ValueListItem7.ForceApplyResources = ""
        ValueListItem3.DataValue = "1"
        resources.ApplyResources(ValueListItem3, "ValueListItem3")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem1.DataValue = "0"
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        Me.cmb_plateno.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem3, ValueListItem1})
        Me.cmb_plateno.Name = "cmb_plateno"
        '
        'DataGridViewTextBoxColumn1
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle2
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
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle11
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
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N4"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.DataGridViewTextBoxColumn21, "DataGridViewTextBoxColumn21")
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N0"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle15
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
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column18
        '
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.Column18, "Column18")
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        '
        'Column2
        '
        DataGridViewCellStyle17.Format = "d"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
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
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N0"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column9
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N0"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle19
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Column10
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N0"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle20
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        '
        'Column11
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N0"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle21
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        '
        'Column12
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N0"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle22
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Column13
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N0"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle23
        resources.ApplyResources(Me.Column13, "Column13")
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        '
        'Column14
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N0"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle24
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        '
        'Column15
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N0"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle25
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'Column16
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N0"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle26
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        '
        'ID
        '
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'Column19
        '
        resources.ApplyResources(Me.Column19, "Column19")
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        '
        'Column3
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N2"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle27
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column17
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.Format = "N4"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle28
        resources.ApplyResources(Me.Column17, "Column17")
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        '
        'Column20
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N0"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle29
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        '
        'Column21
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N0"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle30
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
        'Vlezni_Devizni_Kal_Browse
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cmb_plateno)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.cmb_Oprema)
        Me.Controls.Add(Me.Cmb_OE)
        Me.Controls.Add(Me.cmb_klient)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Osvezi)
        Me.Controls.Add(Me.cmb_Do)
        Me.Controls.Add(Me.cmb_OD)
        Me.Controls.Add(Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Left)
        Me.Controls.Add(Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Right)
        Me.Controls.Add(Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Top)
        Me.Controls.Add(Me._Mat_Kalkulacija_UltraFormManager_Dock_Area_Bottom)
        Me.KeyPreview = True
        Me.Name = "Vlezni_Devizni_Kal_Browse"
        Me.ShowIcon = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.txt_Razlika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Plan_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Out_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Marza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_In_Komplet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_In_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_In_Bez_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Oprema, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cmb_OE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_klient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_plateno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
