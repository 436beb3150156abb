<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Poracka_Stavki
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_Poracka_Stavki))
        Appearance1 = New Infragistics.Win.Appearance()
        Appearance2 = New Infragistics.Win.Appearance()
        Appearance3 = New Infragistics.Win.Appearance()
        Appearance4 = New Infragistics.Win.Appearance()
        Appearance5 = New Infragistics.Win.Appearance()
        Appearance6 = New Infragistics.Win.Appearance()
        Appearance7 = New Infragistics.Win.Appearance()
        Appearance8 = New Infragistics.Win.Appearance()
        Appearance9 = New Infragistics.Win.Appearance()
        Appearance10 = New Infragistics.Win.Appearance()
        Appearance11 = New Infragistics.Win.Appearance()
        Appearance12 = New Infragistics.Win.Appearance()
        Appearance13 = New Infragistics.Win.Appearance()
        Appearance14 = New Infragistics.Win.Appearance()
        Appearance15 = New Infragistics.Win.Appearance()
        Appearance16 = New Infragistics.Win.Appearance()
        Appearance17 = New Infragistics.Win.Appearance()
        Appearance18 = New Infragistics.Win.Appearance()
        Appearance19 = New Infragistics.Win.Appearance()
        Appearance20 = New Infragistics.Win.Appearance()
        Appearance21 = New Infragistics.Win.Appearance()
        Appearance22 = New Infragistics.Win.Appearance()
        Appearance23 = New Infragistics.Win.Appearance()
        Appearance24 = New Infragistics.Win.Appearance()
        Appearance25 = New Infragistics.Win.Appearance()
        Appearance26 = New Infragistics.Win.Appearance()
        Appearance27 = New Infragistics.Win.Appearance()
        Appearance28 = New Infragistics.Win.Appearance()
        Appearance29 = New Infragistics.Win.Appearance()
        Appearance30 = New Infragistics.Win.Appearance()
        Appearance31 = New Infragistics.Win.Appearance()
        Appearance32 = New Infragistics.Win.Appearance()
        Appearance33 = New Infragistics.Win.Appearance()
        Appearance34 = New Infragistics.Win.Appearance()
        Appearance35 = New Infragistics.Win.Appearance()
        Appearance36 = New Infragistics.Win.Appearance()
        Appearance37 = New Infragistics.Win.Appearance()
        Appearance38 = New Infragistics.Win.Appearance()
        Appearance39 = New Infragistics.Win.Appearance()
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle15 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_FakturaOpis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.A_rbr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.VV_Vkupno_SoRabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Naziv = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.A_barkod = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.VV_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.Btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.Btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Poracka_BR = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Pr1_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_Data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txt_PR1_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Kup_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_VidDOK = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Br_Dok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_GUIoo = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_komercialist = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Kupuvac_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.Menu_DG = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ПромениДеталиНаАртикалToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmb_Kupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_data_porosi = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.DG = New Jalvelix.EnterAsTabDataGridView()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zaliha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.txt_FakturaOpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_rbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Vkupno_SoRabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Naziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_barkod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Poracka_BR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kup_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_VidDOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Br_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kupuvac_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Menu_DG.SuspendLayout()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_data_porosi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        '
        'UltraPanel1.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel1.ClientArea, "UltraPanel1.ClientArea")
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel20)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_FakturaOpis)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_rbr)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Otkazi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Vkupno_SoRabat)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_Naziv)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_barkod)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Rabat)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_sifra)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel11)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Snimi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Print)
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
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'A_rbr
        '
        resources.ApplyResources(Me.A_rbr, "A_rbr")
        Me.A_rbr.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.A_rbr.Name = "A_rbr"
        Me.A_rbr.ReadOnly = True
        '
        'btn_Otkazi
        '
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Appearance1.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.btn_Otkazi.Appearance = Appearance1
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(32, 32)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'VV_Vkupno_SoRabat
        '
        resources.ApplyResources(Me.VV_Vkupno_SoRabat, "VV_Vkupno_SoRabat")
        Me.VV_Vkupno_SoRabat.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Vkupno_SoRabat.Name = "VV_Vkupno_SoRabat"
        Me.VV_Vkupno_SoRabat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Vkupno_SoRabat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Vkupno_SoRabat.ReadOnly = True
        Me.VV_Vkupno_SoRabat.TabStop = False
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
        resources.ApplyResources(Me.A_Naziv, "A_Naziv")
        Me.A_Naziv.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.A_Naziv.Name = "A_Naziv"
        Me.A_Naziv.ReadOnly = True
        '
        'A_barkod
        '
        resources.ApplyResources(Me.A_barkod, "A_barkod")
        Me.A_barkod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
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
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.UltraLabel5.Appearance = Appearance2
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'A_sifra
        '
        resources.ApplyResources(Me.A_sifra, "A_sifra")
        Me.A_sifra.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.A_sifra.Name = "A_sifra"
        Me.A_sifra.ReadOnly = True
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.UltraLabel7.Appearance = Appearance3
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel11
        '
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel11.Appearance = Appearance4
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'Btn_Snimi
        '
        resources.ApplyResources(Me.Btn_Snimi, "Btn_Snimi")
        Appearance5.Image = My.Resources.Resources.F9_incizo_24
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.Btn_Snimi.Appearance = Appearance5
        Me.Btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.Btn_Snimi.ImageSize = New System.Drawing.Size(32, 32)
        Me.Btn_Snimi.Name = "Btn_Snimi"
        Me.Btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton2
        '
        resources.ApplyResources(Me.UltraButton2, "UltraButton2")
        Appearance6.Image = My.Resources.Resources.F6_print_24
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.UltraButton2.Appearance = Appearance6
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.UltraButton2.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Btn_Print
        '
        resources.ApplyResources(Me.Btn_Print, "Btn_Print")
        Appearance7.Image = My.Resources.Resources.F6_print_24
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.Btn_Print.Appearance = Appearance7
        Me.Btn_Print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.Btn_Print.ImageSize = New System.Drawing.Size(32, 32)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel31
        '
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.UltraLabel31.Appearance = Appearance8
        Me.UltraLabel31.Name = "UltraLabel31"
        '
        'txt_Poracka_BR
        '
        resources.ApplyResources(Me.txt_Poracka_BR, "txt_Poracka_BR")
        Me.txt_Poracka_BR.Name = "txt_Poracka_BR"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel2.Appearance = Appearance9
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.UltraLabel3.Appearance = Appearance10
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraLabel32
        '
        resources.ApplyResources(Me.UltraLabel32, "UltraLabel32")
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.UltraLabel32.Appearance = Appearance11
        Me.UltraLabel32.Name = "UltraLabel32"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.UltraLabel4.Appearance = Appearance12
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'txt_Pr1_Emri
        '
        resources.ApplyResources(Me.txt_Pr1_Emri, "txt_Pr1_Emri")
        Me.txt_Pr1_Emri.Name = "txt_Pr1_Emri"
        Me.txt_Pr1_Emri.ReadOnly = True
        Me.txt_Pr1_Emri.TabStop = False
        '
        'cmb_Data
        '
        resources.ApplyResources(Me.cmb_Data, "cmb_Data")
        Me.cmb_Data.DateTime = New Date(2014, 3, 10, 0, 0, 0, 0)
        Me.cmb_Data.Name = "cmb_Data"
        Me.cmb_Data.Value = New Date(2014, 3, 10, 0, 0, 0, 0)
        '
        'txt_PR1_konto
        '
        resources.ApplyResources(Me.txt_PR1_konto, "txt_PR1_konto")
        Me.txt_PR1_konto.Name = "txt_PR1_konto"
        Me.txt_PR1_konto.ReadOnly = True
        Me.txt_PR1_konto.TabStop = False
        '
        'txt_Kup_Konto
        '
        resources.ApplyResources(Me.txt_Kup_Konto, "txt_Kup_Konto")
        Me.txt_Kup_Konto.Name = "txt_Kup_Konto"
        Me.txt_Kup_Konto.ReadOnly = True
        Me.txt_Kup_Konto.TabStop = False
        '
        'txt_VidDOK
        '
        resources.ApplyResources(Me.txt_VidDOK, "txt_VidDOK")
        Me.txt_VidDOK.Name = "txt_VidDOK"
        Me.txt_VidDOK.ReadOnly = True
        Me.txt_VidDOK.TabStop = False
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
        'txt_Opis
        '
        resources.ApplyResources(Me.txt_Opis, "txt_Opis")
        Me.txt_Opis.Name = "txt_Opis"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.UltraLabel16.Appearance = Appearance13
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'txt_GUIoo
        '
        resources.ApplyResources(Me.txt_GUIoo, "txt_GUIoo")
        Me.txt_GUIoo.Name = "txt_GUIoo"
        '
        'cmb_komercialist
        '
        resources.ApplyResources(Me.cmb_komercialist, "cmb_komercialist")
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.cmb_komercialist.DisplayLayout.Appearance = Appearance14
        Me.cmb_komercialist.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_komercialist.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.Appearance = Appearance15
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance16
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance17.BackColor2 = System.Drawing.SystemColors.Control
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.PromptAppearance = Appearance17
        Me.cmb_komercialist.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_komercialist.DisplayLayout.MaxRowScrollRegions = 1
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.cmb_komercialist.DisplayLayout.Override.ActiveCellAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.SystemColors.Highlight
        Appearance19.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.cmb_komercialist.DisplayLayout.Override.ActiveRowAppearance = Appearance19
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.cmb_komercialist.DisplayLayout.Override.CardAreaAppearance = Appearance20
        Appearance21.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance21, "Appearance21")
        Appearance21.TextTrimming = Infragistics.Win.TextTrimming.[None]
        Me.cmb_komercialist.DisplayLayout.Override.CellAppearance = Appearance21
        Me.cmb_komercialist.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_komercialist.DisplayLayout.Override.CellPadding = 0
        Appearance22.BackColor = System.Drawing.SystemColors.Control
        Appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance22.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.cmb_komercialist.DisplayLayout.Override.GroupByRowAppearance = Appearance22
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.cmb_komercialist.DisplayLayout.Override.HeaderAppearance = Appearance23
        Me.cmb_komercialist.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.cmb_komercialist.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.cmb_komercialist.DisplayLayout.Override.RowAppearance = Appearance24
        Me.cmb_komercialist.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance25.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.cmb_komercialist.DisplayLayout.Override.TemplateAddRowAppearance = Appearance25
        Me.cmb_komercialist.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_komercialist.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_komercialist.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_komercialist.Name = "cmb_komercialist"
        '
        'UltraLabel19
        '
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.UltraLabel19.Appearance = Appearance26
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'txt_Kupuvac_Rabat
        '
        resources.ApplyResources(Me.txt_Kupuvac_Rabat, "txt_Kupuvac_Rabat")
        Me.txt_Kupuvac_Rabat.MaskInput = "nn.nn"
        Me.txt_Kupuvac_Rabat.Name = "txt_Kupuvac_Rabat"
        Me.txt_Kupuvac_Rabat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Kupuvac_Rabat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Kupuvac_Rabat.ReadOnly = True
        Me.txt_Kupuvac_Rabat.TabStop = False
        '
        'UltraLabel23
        '
        resources.ApplyResources(Me.UltraLabel23, "UltraLabel23")
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.UltraLabel23.Appearance = Appearance27
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'Menu_DG
        '
        resources.ApplyResources(Me.Menu_DG, "Menu_DG")
        Me.Menu_DG.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПромениДеталиНаАртикалToolStripMenuItem})
        Me.Menu_DG.Name = "ContextMenuStrip1"
        '
        'ПромениДеталиНаАртикалToolStripMenuItem
        '
        resources.ApplyResources(Me.ПромениДеталиНаАртикалToolStripMenuItem, "ПромениДеталиНаАртикалToolStripMenuItem")
        Me.ПромениДеталиНаАртикалToolStripMenuItem.Name = "ПромениДеталиНаАртикалToolStripMenuItem"
        '
        'cmb_Kupuvac
        '
        resources.ApplyResources(Me.cmb_Kupuvac, "cmb_Kupuvac")
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.cmb_Kupuvac.DisplayLayout.Appearance = Appearance28
        Me.cmb_Kupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Kupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance29.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance29.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance29.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.Appearance = Appearance29
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance30, "Appearance30")
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance30
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance31.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance31.BackColor2 = System.Drawing.SystemColors.Control
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance31.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance31, "Appearance31")
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance31
        Me.cmb_Kupuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Kupuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance32, "Appearance32")
        Me.cmb_Kupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance32
        Appearance33.BackColor = System.Drawing.SystemColors.Highlight
        Appearance33.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance33, "Appearance33")
        Me.cmb_Kupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance33
        Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance34, "Appearance34")
        Me.cmb_Kupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance34
        Appearance35.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance35, "Appearance35")
        Appearance35.TextTrimming = Infragistics.Win.TextTrimming.[None]
        Me.cmb_Kupuvac.DisplayLayout.Override.CellAppearance = Appearance35
        Me.cmb_Kupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Kupuvac.DisplayLayout.Override.CellPadding = 0
        Appearance36.BackColor = System.Drawing.SystemColors.Control
        Appearance36.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance36.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance36.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.cmb_Kupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance36
        resources.ApplyResources(Appearance37, "Appearance37")
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderAppearance = Appearance37
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.cmb_Kupuvac.DisplayLayout.Override.RowAppearance = Appearance38
        Me.cmb_Kupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance39.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.cmb_Kupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance39
        Me.cmb_Kupuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Kupuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Kupuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Kupuvac.Name = "cmb_Kupuvac"
        '
        'cmb_data_porosi
        '
        resources.ApplyResources(Me.cmb_data_porosi, "cmb_data_porosi")
        Me.cmb_data_porosi.DateTime = New Date(2014, 3, 10, 0, 0, 0, 0)
        Me.cmb_data_porosi.Name = "cmb_data_porosi"
        Me.cmb_data_porosi.Value = New Date(2014, 3, 10, 0, 0, 0, 0)
        '
        'UltraLabel17
        '
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'DG
        '
        resources.ApplyResources(Me.DG, "DG")
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column1, Me.Column2, Me.Column12, Me.Column14, Me.Column16, Me.Column3, Me.Column4, Me.Column9, Me.Column5, Me.Column6, Me.Column20, Me.Column22, Me.Column18, Me.Column23, Me.Column7, Me.Column29, Me.Zaliha, Me.Column17, Me.Column8})
        Me.DG.ContextMenuStrip = Me.Menu_DG
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle7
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
        'Column3
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column3.FillWeight = 62.04042!
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column4.FillWeight = 71.22449!
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        '
        'Column9
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        '
        'Column5
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column5.FillWeight = 80.21741!
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column6.FillWeight = 89.02318!
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        '
        'Column20
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column20.FillWeight = 97.64565!
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        '
        'Column22
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.Column22, "Column22")
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        '
        'Column18
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle2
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
        'Column7
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column7.FillWeight = 114.356!
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column29
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column29.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Column29, "Column29")
        Me.Column29.Name = "Column29"
        Me.Column29.ReadOnly = True
        '
        'Zaliha
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Zaliha.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.Zaliha, "Zaliha")
        Me.Zaliha.Name = "Zaliha"
        Me.Zaliha.ReadOnly = True
        '
        'Column17
        '
        resources.ApplyResources(Me.Column17, "Column17")
        Me.Column17.Name = "Column17"
        '
        'Column8
        '
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        '
        'MatEX_Poracka_Stavki
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cmb_Kupuvac)
        Me.Controls.Add(Me.UltraLabel32)
        Me.Controls.Add(Me.UltraLabel23)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.txt_VidDOK)
        Me.Controls.Add(Me.txt_Kupuvac_Rabat)
        Me.Controls.Add(Me.txt_Br_Dok)
        Me.Controls.Add(Me.cmb_komercialist)
        Me.Controls.Add(Me.UltraLabel19)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.txt_GUIoo)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.txt_Opis)
        Me.Controls.Add(Me.txt_Poracka_BR)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel17)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.txt_Pr1_Emri)
        Me.Controls.Add(Me.cmb_data_porosi)
        Me.Controls.Add(Me.cmb_Data)
        Me.Controls.Add(Me.txt_PR1_konto)
        Me.Controls.Add(Me.txt_Kup_Konto)
        Me.Controls.Add(Me.DG)
        Me.KeyPreview = True
        Me.Name = "MatEX_Poracka_Stavki"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.txt_FakturaOpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_rbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Vkupno_SoRabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Naziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_barkod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Poracka_BR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kup_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_VidDOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Br_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kupuvac_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Menu_DG.ResumeLayout(False)
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_data_porosi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
