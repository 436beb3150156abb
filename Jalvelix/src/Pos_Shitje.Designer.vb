<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pos_Shitje))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel2 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel3 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel4 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel5 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim UltraStatusPanel6 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel2 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel5 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel8 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel10 = New Infragistics.Win.Misc.UltraPanel()
        Me.btn_F10 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraPanel9 = New Infragistics.Win.Misc.UltraPanel()
        Me.btn_F8 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraPanel7 = New Infragistics.Win.Misc.UltraPanel()
        Me.btn_ClubCard = New Infragistics.Win.Misc.UltraButton()
        Me.UltraPanel6 = New Infragistics.Win.Misc.UltraPanel()
        Me.btn_F1 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraPanel4 = New Infragistics.Win.Misc.UltraPanel()
        Me.btn_ESC = New Infragistics.Win.Misc.UltraButton()
        Me.UltraPanel3 = New Infragistics.Win.Misc.UltraPanel()
        Me.btn_F5 = New Infragistics.Win.Misc.UltraButton()
        Me.t_gjithsejt = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_rabat_komplet = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Kusur = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_uplata = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_prethodna = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_F9 = New Infragistics.Win.Misc.UltraButton()
        Me.btn_F6 = New Infragistics.Win.Misc.UltraButton()
        Me.btn_F11 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraPanel11 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel12 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.btn_refresh_Art = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_KlientEmri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.pic_logo = New System.Windows.Forms.PictureBox()
        Me.txt_rabat_Vkupno = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_nrllog = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_KlientID = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_ProdMesto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_ProdMestoEmri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_Kupuvac = New Infragistics.Win.Misc.UltraButton()
        Me.t_nrarkes = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_Kupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.t_arketari = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lbl_kupuvac = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_data = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraStatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerConnection = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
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
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        Me.UltraPanel2.ClientArea.SuspendLayout()
        Me.UltraPanel2.SuspendLayout()
        Me.UltraPanel5.ClientArea.SuspendLayout()
        Me.UltraPanel5.SuspendLayout()
        Me.UltraPanel8.ClientArea.SuspendLayout()
        Me.UltraPanel8.SuspendLayout()
        Me.UltraPanel10.ClientArea.SuspendLayout()
        Me.UltraPanel10.SuspendLayout()
        Me.UltraPanel9.ClientArea.SuspendLayout()
        Me.UltraPanel9.SuspendLayout()
        Me.UltraPanel7.ClientArea.SuspendLayout()
        Me.UltraPanel7.SuspendLayout()
        Me.UltraPanel6.ClientArea.SuspendLayout()
        Me.UltraPanel6.SuspendLayout()
        Me.UltraPanel4.ClientArea.SuspendLayout()
        Me.UltraPanel4.SuspendLayout()
        Me.UltraPanel3.ClientArea.SuspendLayout()
        Me.UltraPanel3.SuspendLayout()
        CType(Me.t_gjithsejt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_rabat_komplet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Kusur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_uplata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_prethodna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel11.ClientArea.SuspendLayout()
        Me.UltraPanel11.SuspendLayout()
        Me.UltraPanel12.ClientArea.SuspendLayout()
        Me.UltraPanel12.SuspendLayout()
        CType(Me.txt_KlientEmri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_rabat_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_nrllog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_KlientID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ProdMestoEmri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_nrarkes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_arketari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraStatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraPanel2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_gjithsejt)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_rabat_komplet)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_Kusur)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_uplata)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_prethodna)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_F9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_F6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_F11)
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'UltraPanel2
        '
        '
        'UltraPanel2.ClientArea
        '
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraPanel5)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraPanel4)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraPanel3)
        resources.ApplyResources(Me.UltraPanel2, "UltraPanel2")
        Me.UltraPanel2.Name = "UltraPanel2"
        '
        'UltraPanel5
        '
        '
        'UltraPanel5.ClientArea
        '
        Me.UltraPanel5.ClientArea.Controls.Add(Me.UltraPanel8)
        Me.UltraPanel5.ClientArea.Controls.Add(Me.UltraPanel7)
        Me.UltraPanel5.ClientArea.Controls.Add(Me.UltraPanel6)
        resources.ApplyResources(Me.UltraPanel5, "UltraPanel5")
        Me.UltraPanel5.Name = "UltraPanel5"
        '
        'UltraPanel8
        '
        '
        'UltraPanel8.ClientArea
        '
        Me.UltraPanel8.ClientArea.Controls.Add(Me.UltraPanel10)
        Me.UltraPanel8.ClientArea.Controls.Add(Me.UltraPanel9)
        resources.ApplyResources(Me.UltraPanel8, "UltraPanel8")
        Me.UltraPanel8.Name = "UltraPanel8"
        '
        'UltraPanel10
        '
        '
        'UltraPanel10.ClientArea
        '
        Me.UltraPanel10.ClientArea.Controls.Add(Me.btn_F10)
        resources.ApplyResources(Me.UltraPanel10, "UltraPanel10")
        Me.UltraPanel10.Name = "UltraPanel10"
        '
        'btn_F10
        '
        Me.btn_F10.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        resources.ApplyResources(Me.btn_F10, "btn_F10")
        Me.btn_F10.Name = "btn_F10"
        Me.btn_F10.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraPanel9
        '
        '
        'UltraPanel9.ClientArea
        '
        Me.UltraPanel9.ClientArea.Controls.Add(Me.btn_F8)
        resources.ApplyResources(Me.UltraPanel9, "UltraPanel9")
        Me.UltraPanel9.Name = "UltraPanel9"
        '
        'btn_F8
        '
        Appearance1.Image = My.Resources.Resources.credit_card_24
        Me.btn_F8.Appearance = Appearance1
        Me.btn_F8.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        resources.ApplyResources(Me.btn_F8, "btn_F8")
        Me.btn_F8.ImageSize = New System.Drawing.Size(32, 32)
        Me.btn_F8.Name = "btn_F8"
        Me.btn_F8.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraPanel7
        '
        '
        'UltraPanel7.ClientArea
        '
        Me.UltraPanel7.ClientArea.Controls.Add(Me.btn_ClubCard)
        resources.ApplyResources(Me.UltraPanel7, "UltraPanel7")
        Me.UltraPanel7.Name = "UltraPanel7"
        '
        'btn_ClubCard
        '
        Me.btn_ClubCard.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        resources.ApplyResources(Me.btn_ClubCard, "btn_ClubCard")
        Me.btn_ClubCard.Name = "btn_ClubCard"
        Me.btn_ClubCard.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraPanel6
        '
        '
        'UltraPanel6.ClientArea
        '
        Me.UltraPanel6.ClientArea.Controls.Add(Me.btn_F1)
        resources.ApplyResources(Me.UltraPanel6, "UltraPanel6")
        Me.UltraPanel6.Name = "UltraPanel6"
        '
        'btn_F1
        '
        Appearance24.Image = My.Resources.Resources._novNalog
        Me.btn_F1.Appearance = Appearance24
        Me.btn_F1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        resources.ApplyResources(Me.btn_F1, "btn_F1")
        Me.btn_F1.ImageSize = New System.Drawing.Size(32, 32)
        Me.btn_F1.Name = "btn_F1"
        Me.btn_F1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraPanel4
        '
        '
        'UltraPanel4.ClientArea
        '
        Me.UltraPanel4.ClientArea.Controls.Add(Me.btn_ESC)
        resources.ApplyResources(Me.UltraPanel4, "UltraPanel4")
        Me.UltraPanel4.Name = "UltraPanel4"
        '
        'btn_ESC
        '
        Appearance34.Image = My.Resources.Resources.Close_24
        Me.btn_ESC.Appearance = Appearance34
        Me.btn_ESC.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        resources.ApplyResources(Me.btn_ESC, "btn_ESC")
        Me.btn_ESC.ImageSize = New System.Drawing.Size(32, 32)
        Me.btn_ESC.Name = "btn_ESC"
        Me.btn_ESC.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraPanel3
        '
        '
        'UltraPanel3.ClientArea
        '
        Me.UltraPanel3.ClientArea.Controls.Add(Me.btn_F5)
        resources.ApplyResources(Me.UltraPanel3, "UltraPanel3")
        Me.UltraPanel3.Name = "UltraPanel3"
        '
        'btn_F5
        '
        Appearance36.Image = My.Resources.Resources._Fiskalna_48
        Me.btn_F5.Appearance = Appearance36
        Me.btn_F5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        resources.ApplyResources(Me.btn_F5, "btn_F5")
        Me.btn_F5.ImageSize = New System.Drawing.Size(32, 32)
        Me.btn_F5.Name = "btn_F5"
        Me.btn_F5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        't_gjithsejt
        '
        resources.ApplyResources(Me.t_gjithsejt, "t_gjithsejt")
        Appearance37.ForeColor = System.Drawing.Color.ForestGreen
        Me.t_gjithsejt.Appearance = Appearance37
        Me.t_gjithsejt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.t_gjithsejt.MaskInput = "nnn,nnn.nn"
        Me.t_gjithsejt.Name = "t_gjithsejt"
        Me.t_gjithsejt.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_gjithsejt.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_gjithsejt.ReadOnly = True
        Me.t_gjithsejt.TabStop = False
        '
        'UltraLabel6
        '
        resources.ApplyResources(Appearance38, "Appearance6")
        Me.UltraLabel6.Appearance = Appearance38
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Appearance39, "Appearance7")
        Me.UltraLabel7.Appearance = Appearance39
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        't_rabat_komplet
        '
        resources.ApplyResources(Me.t_rabat_komplet, "t_rabat_komplet")
        Me.t_rabat_komplet.MaskInput = "nnn.nn"
        Me.t_rabat_komplet.Name = "t_rabat_komplet"
        Me.t_rabat_komplet.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_rabat_komplet.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_rabat_komplet.TabStop = False
        '
        'UltraLabel8
        '
        resources.ApplyResources(Appearance40, "Appearance8")
        Me.UltraLabel8.Appearance = Appearance40
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        't_Kusur
        '
        resources.ApplyResources(Me.t_Kusur, "t_Kusur")
        Me.t_Kusur.MaskInput = "nnn,nnn.nn"
        Me.t_Kusur.Name = "t_Kusur"
        Me.t_Kusur.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Kusur.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Kusur.ReadOnly = True
        Me.t_Kusur.TabStop = False
        '
        'UltraLabel9
        '
        resources.ApplyResources(Appearance41, "Appearance9")
        Me.UltraLabel9.Appearance = Appearance41
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        't_uplata
        '
        resources.ApplyResources(Me.t_uplata, "t_uplata")
        Me.t_uplata.MaskInput = "nnn,nnn.nn"
        Me.t_uplata.Name = "t_uplata"
        Me.t_uplata.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_uplata.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_uplata.ReadOnly = True
        Me.t_uplata.TabStop = False
        '
        't_prethodna
        '
        resources.ApplyResources(Me.t_prethodna, "t_prethodna")
        Me.t_prethodna.MaskInput = "nnn,nnn.nn"
        Me.t_prethodna.Name = "t_prethodna"
        Me.t_prethodna.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_prethodna.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_prethodna.ReadOnly = True
        Me.t_prethodna.TabStop = False
        '
        'btn_F9
        '
        resources.ApplyResources(Me.btn_F9, "btn_F9")
        Me.btn_F9.Name = "btn_F9"
        '
        'btn_F6
        '
        resources.ApplyResources(Me.btn_F6, "btn_F6")
        Me.btn_F6.Name = "btn_F6"
        '
        'btn_F11
        '
        resources.ApplyResources(Me.btn_F11, "btn_F11")
        Me.btn_F11.Name = "btn_F11"
        '
        'UltraPanel11
        '
        '
        'UltraPanel11.ClientArea
        '
        Me.UltraPanel11.ClientArea.Controls.Add(Me.UltraPanel12)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.txt_KlientEmri)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.pic_logo)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.txt_rabat_Vkupno)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.t_nrllog)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.txt_KlientID)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.t_ProdMesto)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.t_ProdMestoEmri)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.btn_Kupuvac)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.t_nrarkes)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.cmb_Kupuvac)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.t_arketari)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.lbl_kupuvac)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.t_data)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.UltraLabel3)
        Me.UltraPanel11.ClientArea.Controls.Add(Me.UltraLabel4)
        resources.ApplyResources(Me.UltraPanel11, "UltraPanel11")
        Me.UltraPanel11.Name = "UltraPanel11"
        '
        'UltraPanel12
        '
        '
        'UltraPanel12.ClientArea
        '
        Me.UltraPanel12.ClientArea.Controls.Add(Me.UltraButton1)
        Me.UltraPanel12.ClientArea.Controls.Add(Me.btn_refresh_Art)
        resources.ApplyResources(Me.UltraPanel12, "UltraPanel12")
        Me.UltraPanel12.Name = "UltraPanel12"
        '
        'UltraButton1
        '
        Appearance32.Image = My.Resources.Res_Fotos._Vraboteni
        Me.UltraButton1.Appearance = Appearance32
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.UltraButton1.ImageSize = New System.Drawing.Size(32, 32)
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_refresh_Art
        '
        Me.btn_refresh_Art.Appearance = New Infragistics.Win.Appearance() With {.Image = My.Resources.Resources.refresh_32}
        Me.btn_refresh_Art.ImageSize = New System.Drawing.Size(32, 32)
        Me.btn_refresh_Art.Name = "btn_refresh_Art"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Appearance33, "Appearance11")
        Me.UltraLabel1.Appearance = Appearance33
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'txt_KlientEmri
        '
        resources.ApplyResources(Me.txt_KlientEmri, "txt_KlientEmri")
        Me.txt_KlientEmri.Name = "txt_KlientEmri"
        Me.txt_KlientEmri.ReadOnly = True
        '
        'pic_logo
        '
        Me.pic_logo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.pic_logo, "pic_logo")
        Me.pic_logo.Name = "pic_logo"
        Me.pic_logo.TabStop = False
        '
        'txt_rabat_Vkupno
        '
        resources.ApplyResources(Me.txt_rabat_Vkupno, "txt_rabat_Vkupno")
        Me.txt_rabat_Vkupno.Name = "txt_rabat_Vkupno"
        Me.txt_rabat_Vkupno.ReadOnly = True
        '
        't_nrllog
        '
        resources.ApplyResources(Me.t_nrllog, "t_nrllog")
        Me.t_nrllog.Name = "t_nrllog"
        Me.t_nrllog.ReadOnly = True
        '
        'txt_KlientID
        '
        resources.ApplyResources(Me.txt_KlientID, "txt_KlientID")
        Me.txt_KlientID.Name = "txt_KlientID"
        Me.txt_KlientID.ReadOnly = True
        '
        't_ProdMesto
        '
        resources.ApplyResources(Me.t_ProdMesto, "t_ProdMesto")
        Me.t_ProdMesto.Name = "t_ProdMesto"
        Me.t_ProdMesto.ReadOnly = True
        '
        't_ProdMestoEmri
        '
        resources.ApplyResources(Me.t_ProdMestoEmri, "t_ProdMestoEmri")
        Me.t_ProdMestoEmri.Name = "t_ProdMestoEmri"
        Me.t_ProdMestoEmri.ReadOnly = True
        '
        'btn_Kupuvac
        '
        Appearance6.Image = My.Resources.Resources._32_plus
        Me.btn_Kupuvac.Appearance = Appearance6
        Me.btn_Kupuvac.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        resources.ApplyResources(Me.btn_Kupuvac, "btn_Kupuvac")
        Me.btn_Kupuvac.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_Kupuvac.Name = "btn_Kupuvac"
        Me.btn_Kupuvac.TabStop = False
        Me.btn_Kupuvac.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        't_nrarkes
        '
        resources.ApplyResources(Me.t_nrarkes, "t_nrarkes")
        Me.t_nrarkes.Name = "t_nrarkes"
        Me.t_nrarkes.ReadOnly = True
        '
        'cmb_Kupuvac
        '
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Kupuvac.DisplayLayout.Appearance = Appearance10
        Me.cmb_Kupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Kupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.Appearance = Appearance13
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance16
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance17.BackColor2 = System.Drawing.SystemColors.Control
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance17
        Me.cmb_Kupuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Kupuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Kupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.SystemColors.Highlight
        Appearance20.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Kupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Kupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance22
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Appearance23.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Kupuvac.DisplayLayout.Override.CellAppearance = Appearance23
        Me.cmb_Kupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Kupuvac.DisplayLayout.Override.CellPadding = 0
        Appearance25.BackColor = System.Drawing.SystemColors.Control
        Appearance25.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance25.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance25.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Kupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance25
        resources.ApplyResources(Appearance26, "Appearance22")
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderAppearance = Appearance26
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Kupuvac.DisplayLayout.Override.RowAppearance = Appearance27
        Me.cmb_Kupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance31.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Kupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance31
        Me.cmb_Kupuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Kupuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Kupuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Kupuvac, "cmb_Kupuvac")
        Me.cmb_Kupuvac.Name = "cmb_Kupuvac"
        '
        't_arketari
        '
        resources.ApplyResources(Me.t_arketari, "t_arketari")
        Me.t_arketari.Name = "t_arketari"
        Me.t_arketari.ReadOnly = True
        '
        'lbl_kupuvac
        '
        resources.ApplyResources(Appearance28, "Appearance25")
        Me.lbl_kupuvac.Appearance = Appearance28
        resources.ApplyResources(Me.lbl_kupuvac, "lbl_kupuvac")
        Me.lbl_kupuvac.Name = "lbl_kupuvac"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Appearance29, "Appearance26")
        Me.UltraLabel2.Appearance = Appearance29
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        't_data
        '
        Appearance30.FontData.BoldAsString = resources.GetString("resource.BoldAsString")
        Me.t_data.Appearance = Appearance30
        Me.t_data.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.t_data.InputMask = "{date} {time}"
        resources.ApplyResources(Me.t_data, "t_data")
        Me.t_data.Name = "t_data"
        Me.t_data.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_data.ReadOnly = True
        Me.t_data.TabStop = False
        '
        'UltraLabel5
        '
        resources.ApplyResources(Appearance21, "Appearance28")
        Me.UltraLabel5.Appearance = Appearance21
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Appearance15, "Appearance29")
        Me.UltraLabel3.Appearance = Appearance15
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Appearance14, "Appearance30")
        Me.UltraLabel4.Appearance = Appearance14
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'DG
        '
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.AllowUserToResizeRows = False
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column9, Me.Column7, Me.Column6, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column22})
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle32
        Me.DG.RowTemplate.Height = 35
        '
        'Column8
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        '
        'Column1
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N3"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column9
        '
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        '
        'Column7
        '
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        '
        'Column6
        '
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        '
        'Column10
        '
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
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
        'Column14
        '
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        '
        'Column15
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        '
        'Column16
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle19
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Column17, "Column17")
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        '
        'Column18
        '
        resources.ApplyResources(Me.Column18, "Column18")
        Me.Column18.Name = "Column18"
        '
        'Column19
        '
        resources.ApplyResources(Me.Column19, "Column19")
        Me.Column19.Name = "Column19"
        '
        'Column20
        '
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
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
        '
        'UltraStatusBar1
        '
        resources.ApplyResources(Me.UltraStatusBar1, "UltraStatusBar1")
        Me.UltraStatusBar1.Name = "UltraStatusBar1"
        UltraStatusPanel1.KeyStateInfo.OffText = resources.GetString("resource.OffText")
        UltraStatusPanel1.KeyStateInfo.OnText = resources.GetString("resource.OnText")
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel2.KeyStateInfo.Key = Infragistics.Win.UltraWinStatusBar.KeyState.CapsLock
        UltraStatusPanel2.KeyStateInfo.OffText = resources.GetString("resource.OffText1")
        UltraStatusPanel2.KeyStateInfo.OnText = resources.GetString("resource.OnText1")
        UltraStatusPanel2.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.KeyState
        UltraStatusPanel3.Width = 150
        UltraStatusPanel4.Width = 150
        UltraStatusPanel5.Width = 200
        UltraStatusPanel5.WrapText = Infragistics.Win.DefaultableBoolean.[False]
        UltraStatusPanel6.Width = 150
        Me.UltraStatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1, UltraStatusPanel2, UltraStatusPanel3, UltraStatusPanel4, UltraStatusPanel5, UltraStatusPanel6})
        '
        'Timer2
        '
        Me.Timer2.Interval = 59000
        '
        'TimerConnection
        '
        Me.TimerConnection.Enabled = True
        Me.TimerConnection.Interval = 300000
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N3"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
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
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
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
        '
        'Pos_Shitje
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UltraPanel11)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.UltraStatusBar1)
        Me.Name = "Pos_Shitje"
        Me.ShowInTaskbar = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        Me.UltraPanel2.ClientArea.ResumeLayout(False)
        Me.UltraPanel2.ResumeLayout(False)
        Me.UltraPanel5.ClientArea.ResumeLayout(False)
        Me.UltraPanel5.ResumeLayout(False)
        Me.UltraPanel8.ClientArea.ResumeLayout(False)
        Me.UltraPanel8.ResumeLayout(False)
        Me.UltraPanel10.ClientArea.ResumeLayout(False)
        Me.UltraPanel10.ResumeLayout(False)
        Me.UltraPanel9.ClientArea.ResumeLayout(False)
        Me.UltraPanel9.ResumeLayout(False)
        Me.UltraPanel7.ClientArea.ResumeLayout(False)
        Me.UltraPanel7.ResumeLayout(False)
        Me.UltraPanel6.ClientArea.ResumeLayout(False)
        Me.UltraPanel6.ResumeLayout(False)
        Me.UltraPanel4.ClientArea.ResumeLayout(False)
        Me.UltraPanel4.ResumeLayout(False)
        Me.UltraPanel3.ClientArea.ResumeLayout(False)
        Me.UltraPanel3.ResumeLayout(False)
        CType(Me.t_gjithsejt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_rabat_komplet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Kusur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_uplata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_prethodna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel11.ClientArea.ResumeLayout(False)
        Me.UltraPanel11.ClientArea.PerformLayout()
        Me.UltraPanel11.ResumeLayout(False)
        Me.UltraPanel12.ClientArea.ResumeLayout(False)
        Me.UltraPanel12.ResumeLayout(False)
        CType(Me.txt_KlientEmri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_rabat_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_nrllog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_KlientID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ProdMestoEmri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_nrarkes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_arketari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraStatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
