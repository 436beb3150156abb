<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Prodazba_Raboten_Nalog_Stavki
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_Prodazba_Raboten_Nalog_Stavki))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_FakturaOpis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.A_rbr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.chkTovaren = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.VV_UslDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.A_ProdCena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Marza = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Naziv = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.A_barkod = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.VV_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_NabCena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_UslVkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.Btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.Btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.UltraPanel2 = New Infragistics.Win.Misc.UltraPanel()
        Me.txt_PR1_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Br_Dok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_GUI = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Usluga_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_DataOD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txt_GUIoo = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Kup_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Kup_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Pr1_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.DG = New Jalvelix.EnterAsTabDataGridView()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.art_Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.art_CmimiFurnizues = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zaliha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.DG2 = New Jalvelix.EnterAsTabDataGridView()
        Me.Column27 = New Infragistics.Win.UltraDataGridView.UltraDateTimeEditorColumn(Me.components)
        Me.Column28 = New Infragistics.Win.UltraDataGridView.UltraMaskEditorColumn(Me.components)
        Me.Column29 = New Infragistics.Win.UltraDataGridView.UltraDateTimeEditorColumn(Me.components)
        Me.Column30 = New Infragistics.Win.UltraDataGridView.UltraMaskEditorColumn(Me.components)
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ДодајОписНаАртикалToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.txt_FakturaOpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_rbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTovaren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_UslDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_ProdCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Marza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Naziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_barkod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_NabCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_UslVkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel2.ClientArea.SuspendLayout()
        Me.UltraPanel2.SuspendLayout()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Br_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Usluga_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DataOD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kup_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kup_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel20)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_FakturaOpis)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_rbr)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.chkTovaren)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_UslDDV)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Otkazi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_ProdCena)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_Marza)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_Naziv)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_barkod)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Rabat)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_NabCena)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_UslVkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_sifra)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel13)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel14)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel12)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel11)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel15)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Snimi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Print)
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'UltraLabel20
        '
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'txt_FakturaOpis
        '
        resources.ApplyResources(Me.txt_FakturaOpis, "txt_FakturaOpis")
        Me.txt_FakturaOpis.Name = "txt_FakturaOpis"
        '
        'UltraButton1
        '
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Toolbar
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'A_rbr
        '
        Me.A_rbr.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.A_rbr, "A_rbr")
        Me.A_rbr.Name = "A_rbr"
        Me.A_rbr.ReadOnly = True
        '
        'chkTovaren
        '
        resources.ApplyResources(Me.chkTovaren, "chkTovaren")
        Me.chkTovaren.Name = "chkTovaren"
        '
        'VV_UslDDV
        '
        resources.ApplyResources(Me.VV_UslDDV, "VV_UslDDV")
        Me.VV_UslDDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_UslDDV.Name = "VV_UslDDV"
        Me.VV_UslDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_UslDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_UslDDV.ReadOnly = True
        Me.VV_UslDDV.TabStop = False
        '
        'btn_Otkazi
        '
        Appearance1.Image = My.Resources.Resources.Close_24
        Me.btn_Otkazi.Appearance = Appearance1
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Toolbar
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'A_ProdCena
        '
        Me.A_ProdCena.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.A_ProdCena, "A_ProdCena")
        Me.A_ProdCena.MaskInput = "{LOC}-nn,nnn,nnn.nn"
        Me.A_ProdCena.Name = "A_ProdCena"
        Me.A_ProdCena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_ProdCena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_ProdCena.ReadOnly = True
        '
        'A_Marza
        '
        Me.A_Marza.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.A_Marza, "A_Marza")
        Me.A_Marza.MaskInput = "{LOC}-nn,nnn,nnn.nn"
        Me.A_Marza.Name = "A_Marza"
        Me.A_Marza.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Marza.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Marza.ReadOnly = True
        '
        'VV_Vkupno
        '
        resources.ApplyResources(Me.VV_Vkupno, "VV_Vkupno")
        Me.VV_Vkupno.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Vkupno.Name = "VV_Vkupno"
        Me.VV_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Vkupno.ReadOnly = True
        Me.VV_Vkupno.TabStop = False
        '
        'A_Naziv
        '
        Me.A_Naziv.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.A_Naziv, "A_Naziv")
        Me.A_Naziv.Name = "A_Naziv"
        Me.A_Naziv.ReadOnly = True
        '
        'A_barkod
        '
        Me.A_barkod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.A_barkod, "A_barkod")
        Me.A_barkod.Name = "A_barkod"
        Me.A_barkod.ReadOnly = True
        '
        'VV_Rabat
        '
        resources.ApplyResources(Me.VV_Rabat, "VV_Rabat")
        Me.VV_Rabat.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Rabat.Name = "VV_Rabat"
        Me.VV_Rabat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Rabat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Rabat.ReadOnly = True
        Me.VV_Rabat.TabStop = False
        '
        'A_NabCena
        '
        Me.A_NabCena.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.A_NabCena, "A_NabCena")
        Me.A_NabCena.MaskInput = "{LOC}-nn,nnn,nnn.nn"
        Me.A_NabCena.Name = "A_NabCena"
        Me.A_NabCena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_NabCena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_NabCena.ReadOnly = True
        '
        'VV_UslVkupno
        '
        resources.ApplyResources(Me.VV_UslVkupno, "VV_UslVkupno")
        Me.VV_UslVkupno.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_UslVkupno.Name = "VV_UslVkupno"
        Me.VV_UslVkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_UslVkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_UslVkupno.ReadOnly = True
        Me.VV_UslVkupno.TabStop = False
        '
        'A_sifra
        '
        Me.A_sifra.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.A_sifra, "A_sifra")
        Me.A_sifra.Name = "A_sifra"
        Me.A_sifra.ReadOnly = True
        '
        'UltraLabel13
        '
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel14
        '
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'UltraLabel12
        '
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.UltraLabel12.Appearance = Appearance2
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.UltraLabel7.Appearance = Appearance3
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel11
        '
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel11.Appearance = Appearance4
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'UltraLabel15
        '
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.UltraLabel15.Appearance = Appearance5
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'Btn_Snimi
        '
        Appearance13.Image = My.Resources.Resources.F9_incizo_24
        Me.Btn_Snimi.Appearance = Appearance13
        Me.Btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Toolbar
        Me.Btn_Snimi.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.Btn_Snimi, "Btn_Snimi")
        Me.Btn_Snimi.Name = "Btn_Snimi"
        Me.Btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Btn_Print
        '
        Appearance11.Image = My.Resources.Resources.F6_print_24
        Me.Btn_Print.Appearance = Appearance11
        Me.Btn_Print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Toolbar
        Me.Btn_Print.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.Btn_Print, "Btn_Print")
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraPanel2
        '
        '
        'UltraPanel2.ClientArea
        '
        Me.UltraPanel2.ClientArea.Controls.Add(Me.txt_PR1_konto)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.txt_Br_Dok)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel16)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.txt_GUI)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.txt_Opis)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel3)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.txt_Usluga_Konto)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.cmb_DataOD)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.txt_GUIoo)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.txt_Kup_Konto)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.txt_Kup_Emri)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.txt_Pr1_Emri)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel4)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel32)
        resources.ApplyResources(Me.UltraPanel2, "UltraPanel2")
        Me.UltraPanel2.Name = "UltraPanel2"
        '
        'txt_PR1_konto
        '
        resources.ApplyResources(Me.txt_PR1_konto, "txt_PR1_konto")
        Me.txt_PR1_konto.Name = "txt_PR1_konto"
        Me.txt_PR1_konto.ReadOnly = True
        Me.txt_PR1_konto.TabStop = False
        '
        'txt_Br_Dok
        '
        resources.ApplyResources(Me.txt_Br_Dok, "txt_Br_Dok")
        Me.txt_Br_Dok.MaskInput = "nnnn"
        Me.txt_Br_Dok.Name = "txt_Br_Dok"
        Me.txt_Br_Dok.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Br_Dok.ReadOnly = True
        Me.txt_Br_Dok.TabStop = False
        '
        'UltraLabel16
        '
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'txt_GUI
        '
        resources.ApplyResources(Me.txt_GUI, "txt_GUI")
        Me.txt_GUI.Name = "txt_GUI"
        '
        'txt_Opis
        '
        resources.ApplyResources(Me.txt_Opis, "txt_Opis")
        Me.txt_Opis.Name = "txt_Opis"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'txt_Usluga_Konto
        '
        resources.ApplyResources(Me.txt_Usluga_Konto, "txt_Usluga_Konto")
        Me.txt_Usluga_Konto.Name = "txt_Usluga_Konto"
        Me.txt_Usluga_Konto.ReadOnly = True
        Me.txt_Usluga_Konto.TabStop = False
        '
        'cmb_DataOD
        '
        Me.cmb_DataOD.DateTime = New Date(2014, 3, 10, 0, 0, 0, 0)
        resources.ApplyResources(Me.cmb_DataOD, "cmb_DataOD")
        Me.cmb_DataOD.Name = "cmb_DataOD"
        Me.cmb_DataOD.Value = New Date(2014, 3, 10, 0, 0, 0, 0)
        '
        'txt_GUIoo
        '
        resources.ApplyResources(Me.txt_GUIoo, "txt_GUIoo")
        Me.txt_GUIoo.Name = "txt_GUIoo"
        '
        'txt_Kup_Konto
        '
        resources.ApplyResources(Me.txt_Kup_Konto, "txt_Kup_Konto")
        Me.txt_Kup_Konto.Name = "txt_Kup_Konto"
        Me.txt_Kup_Konto.ReadOnly = True
        Me.txt_Kup_Konto.TabStop = False
        '
        'txt_Kup_Emri
        '
        resources.ApplyResources(Me.txt_Kup_Emri, "txt_Kup_Emri")
        Me.txt_Kup_Emri.Name = "txt_Kup_Emri"
        Me.txt_Kup_Emri.ReadOnly = True
        Me.txt_Kup_Emri.TabStop = False
        '
        'txt_Pr1_Emri
        '
        resources.ApplyResources(Me.txt_Pr1_Emri, "txt_Pr1_Emri")
        Me.txt_Pr1_Emri.Name = "txt_Pr1_Emri"
        Me.txt_Pr1_Emri.ReadOnly = True
        Me.txt_Pr1_Emri.TabStop = False
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel32
        '
        resources.ApplyResources(Me.UltraLabel32, "UltraLabel32")
        Me.UltraLabel32.Name = "UltraLabel32"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.DG)
        resources.ApplyResources(Me.UltraTabPageControl1, "UltraTabPageControl1")
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        '
        'DG
        '
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column1, Me.Column2, Me.Column12, Me.Column3, Me.Column4, Me.Column9, Me.Column5, Me.Column6, Me.Column20, Me.Column22, Me.Column18, Me.Column23, Me.Column15, Me.Column19, Me.Column7, Me.art_Barcode, Me.art_CmimiFurnizues, Me.Column10, Me.Column8, Me.Zaliha, Me.Column11, Me.Column14, Me.Column16, Me.Column17, Me.Column21, Me.Column24, Me.Column25, Me.Column26})
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle48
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
        '
        'Column12
        '
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        '
        'Column3
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column3.FillWeight = 62.04042!
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column4.FillWeight = 71.22449!
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        '
        'Column9
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle22
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        '
        'Column5
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column5.FillWeight = 80.21741!
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column6.FillWeight = 89.02318!
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        '
        'Column20
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column20.FillWeight = 97.64565!
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
        '
        'Column22
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle26
        resources.ApplyResources(Me.Column22, "Column22")
        Me.Column22.Name = "Column22"
        '
        'Column18
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column18.FillWeight = 106.0887!
        resources.ApplyResources(Me.Column18, "Column18")
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        '
        'Column23
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.Column23, "Column23")
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        '
        'Column15
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'Column19
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Column19, "Column19")
        Me.Column19.Name = "Column19"
        Me.Column19.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column7
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column7.FillWeight = 114.356!
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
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
        'Column10
        '
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        '
        'Column8
        '
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        '
        'Zaliha
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Zaliha.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.Zaliha, "Zaliha")
        Me.Zaliha.Name = "Zaliha"
        '
        'Column11
        '
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        '
        'Column14
        '
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        '
        'Column16
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        resources.ApplyResources(Me.Column17, "Column17")
        Me.Column17.Name = "Column17"
        '
        'Column21
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.Column21, "Column21")
        Me.Column21.Name = "Column21"
        '
        'Column24
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.Column24, "Column24")
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        '
        'Column25
        '
        resources.ApplyResources(Me.Column25, "Column25")
        Me.Column25.Name = "Column25"
        '
        'Column26
        '
        resources.ApplyResources(Me.Column26, "Column26")
        Me.Column26.Name = "Column26"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.DG2)
        resources.ApplyResources(Me.UltraTabPageControl2, "UltraTabPageControl2")
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        '
        'DG2
        '
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column27, Me.Column28, Me.Column29, Me.Column30, Me.Column33, Me.Column31, Me.Column32})
        resources.ApplyResources(Me.DG2, "DG2")
        Me.DG2.MultiSelect = False
        Me.DG2.Name = "DG2"
        Me.DG2.RowHeadersVisible = False
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG2.RowsDefaultCellStyle = DataGridViewCellStyle55
        Me.DG2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Column27
        '
        Me.Column27.DefaultNewRowValue = resources.GetObject("Column27.DefaultNewRowValue")
        Me.Column27.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.Column27.DropDownCalendarAlignment = Infragistics.Win.DropDownListAlignment.Right
        resources.ApplyResources(Me.Column27, "Column27")
        Me.Column27.MaskInput = Nothing
        Me.Column27.Name = "Column27"
        Me.Column27.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column27.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column27.SpinButtonAlignment = Infragistics.Win.SpinButtonDisplayStyle.None
        '
        'Column28
        '
        Me.Column28.DefaultNewRowValue = resources.GetObject("Column28.DefaultNewRowValue")
        Me.Column28.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        resources.ApplyResources(Me.Column28, "Column28")
        Me.Column28.MaskInput = "{LOC}hh:mm"
        Me.Column28.Name = "Column28"
        Me.Column28.PadChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Column28.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Column28.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column28.SpinButtonAlignment = Infragistics.Win.SpinButtonDisplayStyle.None
        '
        'Column29
        '
        DataGridViewCellStyle50.Format = "d"
        Me.Column29.DefaultCellStyle = DataGridViewCellStyle50
        Me.Column29.DefaultNewRowValue = resources.GetObject("Column29.DefaultNewRowValue")
        Me.Column29.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.Column29.DropDownCalendarAlignment = Infragistics.Win.DropDownListAlignment.Right
        resources.ApplyResources(Me.Column29, "Column29")
        Me.Column29.MaskInput = Nothing
        Me.Column29.Name = "Column29"
        Me.Column29.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Column29.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column29.SpinButtonAlignment = Infragistics.Win.SpinButtonDisplayStyle.None
        '
        'Column30
        '
        Me.Column30.DefaultNewRowValue = resources.GetObject("Column30.DefaultNewRowValue")
        Me.Column30.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        resources.ApplyResources(Me.Column30, "Column30")
        Me.Column30.MaskInput = "{LOC}hh:mm"
        Me.Column30.Name = "Column30"
        Me.Column30.PadChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.Column30.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Column30.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column30.SpinButtonAlignment = Infragistics.Win.SpinButtonDisplayStyle.None
        '
        'Column33
        '
        resources.ApplyResources(Me.Column33, "Column33")
        Me.Column33.Name = "Column33"
        Me.Column33.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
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
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ДодајОписНаАртикалToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'ДодајОписНаАртикалToolStripMenuItem
        '
        Me.ДодајОписНаАртикалToolStripMenuItem.Name = "ДодајОписНаАртикалToolStripMenuItem"
        resources.ApplyResources(Me.ДодајОписНаАртикалToolStripMenuItem, "ДодајОписНаАртикалToolStripMenuItem")
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        resources.ApplyResources(Me.UltraTabControl1, "UltraTabControl1")
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        UltraTab1.TabPage = Me.UltraTabPageControl1
        resources.ApplyResources(UltraTab1, "UltraTab1")
        UltraTab1.ForceApplyResources = ""
        UltraTab2.TabPage = Me.UltraTabPageControl2
        resources.ApplyResources(UltraTab2, "UltraTab2")
        UltraTab2.ForceApplyResources = ""
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        '
        'UltraTabSharedControlsPage1
        '
        resources.ApplyResources(Me.UltraTabSharedControlsPage1, "UltraTabSharedControlsPage1")
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        '
        'MatEX_Prodazba_Raboten_Nalog_Stavki
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.UltraPanel2)
        Me.Controls.Add(Me.UltraPanel1)
        Me.KeyPreview = True
        Me.Name = "MatEX_Prodazba_Raboten_Nalog_Stavki"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.txt_FakturaOpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_rbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTovaren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_UslDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_ProdCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Marza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Naziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_barkod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_NabCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_UslVkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_sifra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel2.ClientArea.ResumeLayout(False)
        Me.UltraPanel2.ClientArea.PerformLayout()
        Me.UltraPanel2.ResumeLayout(False)
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Br_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Usluga_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DataOD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kup_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kup_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraLabel20 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents chkTovaren As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Btn_Print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraPanel2 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_GUIoo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ДодајОписНаАртикалToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
End Class
