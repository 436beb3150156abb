Partial Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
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
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim ValueListItem2 As Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem
        ValueListItem2 = New Infragistics.Win.ValueListItem
        ValueListItem3 = New Infragistics.Win.ValueListItem
        ValueListItem4 = New Infragistics.Win.ValueListItem
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel
        Me.VV_Plan_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lbl_Plan_Iznos = New Infragistics.Win.Misc.UltraLabel
        Me.txt_fakturaOpis = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.chk_zaos_dolg = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.A_barkod = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.VV_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.A_Naziv = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.VV_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.A_rbr = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.A_sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton
        Me.Btn_Print = New Infragistics.Win.Misc.UltraButton
        Me.Btn_Snimi = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_Pr1_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cmb_DataOD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txt_PR1_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txt_Kup_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txt_Kup_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txt_Br_Dok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_Faktura_BR = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.chkbox_clen32 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.cmb_DatumDO = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txt_Rok_dena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_Opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_GUI = New Infragistics.Win.Misc.UltraLabel
        Me.cmb_komercialist = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel
        Me.cmb_Valuta = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.txt_kurs = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_kupuvac_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.DG_Menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ПромениДеталиНаАртикалToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.txt_Sub_Kupuvac = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txt_Sub_Kupuvac_IME = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.DG_Tatime = New EnterAsTabDataGridView
        Me.Column35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column37 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG = New EnterAsTabDataGridView
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column19 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.art_Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.art_CmimiFurnizues = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.VV_Plan_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_fakturaOpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_zaos_dolg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_barkod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Naziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_rbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DataOD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kup_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kup_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Br_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkbox_clen32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DatumDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Rok_dena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Valuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kurs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kupuvac_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DG_Menu.SuspendLayout()
        CType(Me.txt_Sub_Kupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Sub_Kupuvac_IME, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Tatime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.DG_Tatime)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Plan_Iznos)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_Plan_Iznos)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_fakturaOpis)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.chk_zaos_dolg)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_barkod)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_Naziv)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Rabat)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_rbr)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_sifra)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Otkazi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Print)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Snimi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel11)
        resources = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_Prodazba_Izlezni_Fakturi_Stavki))
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'VV_Plan_Iznos
        '
        resources.ApplyResources(Me.VV_Plan_Iznos, "VV_Plan_Iznos")
        Me.VV_Plan_Iznos.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Plan_Iznos.Name = "VV_Plan_Iznos"
        Me.VV_Plan_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Plan_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Plan_Iznos.ReadOnly = True
        Me.VV_Plan_Iznos.TabStop = False
        '
        'lbl_Plan_Iznos
        '
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.lbl_Plan_Iznos.Appearance = Appearance1
        resources.ApplyResources(Me.lbl_Plan_Iznos, "lbl_Plan_Iznos")
        Me.lbl_Plan_Iznos.Name = "lbl_Plan_Iznos"
        '
        'txt_fakturaOpis
        '
        resources.ApplyResources(Me.txt_fakturaOpis, "txt_fakturaOpis")
        Me.txt_fakturaOpis.MaxLength = 254
        Me.txt_fakturaOpis.Name = "txt_fakturaOpis"
        '
        'chk_zaos_dolg
        '
        resources.ApplyResources(Me.chk_zaos_dolg, "chk_zaos_dolg")
        Me.chk_zaos_dolg.Name = "chk_zaos_dolg"
        '
        'UltraLabel18
        '
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'A_barkod
        '
        Me.A_barkod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        resources.ApplyResources(Me.A_barkod, "A_barkod")
        Me.A_barkod.Name = "A_barkod"
        Me.A_barkod.ReadOnly = True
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
        Me.A_Naziv.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        resources.ApplyResources(Me.A_Naziv, "A_Naziv")
        Me.A_Naziv.Name = "A_Naziv"
        Me.A_Naziv.ReadOnly = True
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
        'A_rbr
        '
        Me.A_rbr.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        resources.ApplyResources(Me.A_rbr, "A_rbr")
        Me.A_rbr.Name = "A_rbr"
        Me.A_rbr.ReadOnly = True
        '
        'A_sifra
        '
        Me.A_sifra.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        resources.ApplyResources(Me.A_sifra, "A_sifra")
        Me.A_sifra.Name = "A_sifra"
        Me.A_sifra.ReadOnly = True
        '
        'btn_Otkazi
        '
        Appearance2.Image = My.Resources.Resources.Close_24
        Me.btn_Otkazi.Appearance = Appearance2
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Btn_Print
        '
        Appearance3.Image = My.Resources.Resources.F6_print_24
        Me.Btn_Print.Appearance = Appearance3
        Me.Btn_Print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        resources.ApplyResources(Me.Btn_Print, "Btn_Print")
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Btn_Snimi
        '
        Appearance4.Image = My.Resources.Resources.F9_incizo_24
        Me.Btn_Snimi.Appearance = Appearance4
        Me.Btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        resources.ApplyResources(Me.Btn_Snimi, "Btn_Snimi")
        Me.Btn_Snimi.Name = "Btn_Snimi"
        Me.Btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel7
        '
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.UltraLabel7.Appearance = Appearance5
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel11
        '
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.UltraLabel11.Appearance = Appearance6
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.UltraLabel2.Appearance = Appearance7
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.UltraLabel3.Appearance = Appearance8
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel1.Appearance = Appearance9
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.UltraLabel4.Appearance = Appearance10
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'txt_Pr1_Emri
        '
        resources.ApplyResources(Me.txt_Pr1_Emri, "txt_Pr1_Emri")
        Me.txt_Pr1_Emri.Name = "txt_Pr1_Emri"
        Me.txt_Pr1_Emri.ReadOnly = True
        Me.txt_Pr1_Emri.TabStop = False
        '
        'cmb_DataOD
        '
        Me.cmb_DataOD.DateTime = New Date(2014, 3, 10, 0, 0, 0, 0)
        resources.ApplyResources(Me.cmb_DataOD, "cmb_DataOD")
        Me.cmb_DataOD.Name = "cmb_DataOD"
        Me.cmb_DataOD.Value = New Date(2014, 3, 10, 0, 0, 0, 0)
        '
        'txt_PR1_konto
        '
        resources.ApplyResources(Me.txt_PR1_konto, "txt_PR1_konto")
        Me.txt_PR1_konto.Name = "txt_PR1_konto"
        Me.txt_PR1_konto.ReadOnly = True
        Me.txt_PR1_konto.TabStop = False
        '
        'txt_Kup_Emri
        '
        resources.ApplyResources(Me.txt_Kup_Emri, "txt_Kup_Emri")
        Me.txt_Kup_Emri.Name = "txt_Kup_Emri"
        Me.txt_Kup_Emri.ReadOnly = True
        Me.txt_Kup_Emri.TabStop = False
        '
        'txt_Kup_Konto
        '
        resources.ApplyResources(Me.txt_Kup_Konto, "txt_Kup_Konto")
        Me.txt_Kup_Konto.Name = "txt_Kup_Konto"
        Me.txt_Kup_Konto.ReadOnly = True
        Me.txt_Kup_Konto.TabStop = False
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
        'UltraLabel31
        '
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.UltraLabel31.Appearance = Appearance11
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        Me.UltraLabel31.Name = "UltraLabel31"
        '
        'txt_Faktura_BR
        '
        resources.ApplyResources(Me.txt_Faktura_BR, "txt_Faktura_BR")
        Me.txt_Faktura_BR.Name = "txt_Faktura_BR"
        '
        'chkbox_clen32
        '
        resources.ApplyResources(Me.chkbox_clen32, "chkbox_clen32")
        Me.chkbox_clen32.Name = "chkbox_clen32"
        '
        'cmb_DatumDO
        '
        Me.cmb_DatumDO.DateTime = New Date(2014, 3, 10, 0, 0, 0, 0)
        resources.ApplyResources(Me.cmb_DatumDO, "cmb_DatumDO")
        Me.cmb_DatumDO.Name = "cmb_DatumDO"
        Me.cmb_DatumDO.ReadOnly = True
        Me.cmb_DatumDO.Value = New Date(2014, 3, 10, 0, 0, 0, 0)
        '
        'txt_Rok_dena
        '
        resources.ApplyResources(Me.txt_Rok_dena, "txt_Rok_dena")
        Me.txt_Rok_dena.MaskInput = "nnnn"
        Me.txt_Rok_dena.Name = "txt_Rok_dena"
        Me.txt_Rok_dena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Rok_dena.ReadOnly = True
        Me.txt_Rok_dena.TabStop = False
        '
        'txt_Opis
        '
        resources.ApplyResources(Me.txt_Opis, "txt_Opis")
        Me.txt_Opis.Name = "txt_Opis"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.UltraLabel16.Appearance = Appearance12
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'txt_GUI
        '
        resources.ApplyResources(Me.txt_GUI, "txt_GUI")
        Me.txt_GUI.Name = "txt_GUI"
        '
        'cmb_komercialist
        '
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_komercialist.DisplayLayout.Appearance = Appearance13
        Me.cmb_komercialist.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_komercialist.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_komercialist.DisplayLayout.GroupByBox.Appearance = Appearance14
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance15
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance16.BackColor2 = System.Drawing.SystemColors.Control
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_komercialist.DisplayLayout.GroupByBox.PromptAppearance = Appearance16
        Me.cmb_komercialist.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_komercialist.DisplayLayout.MaxRowScrollRegions = 1
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_komercialist.DisplayLayout.Override.ActiveCellAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.SystemColors.Highlight
        Appearance18.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_komercialist.DisplayLayout.Override.ActiveRowAppearance = Appearance18
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_komercialist.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Appearance20.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_komercialist.DisplayLayout.Override.CellAppearance = Appearance20
        Me.cmb_komercialist.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_komercialist.DisplayLayout.Override.CellPadding = 0
        Appearance21.BackColor = System.Drawing.SystemColors.Control
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_komercialist.DisplayLayout.Override.GroupByRowAppearance = Appearance21
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.cmb_komercialist.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.cmb_komercialist.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_komercialist.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsVista
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Me.cmb_komercialist.DisplayLayout.Override.RowAppearance = Appearance23
        Me.cmb_komercialist.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_komercialist.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me.cmb_komercialist.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_komercialist.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_komercialist.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_komercialist, "cmb_komercialist")
        Me.cmb_komercialist.Name = "cmb_komercialist"
        '
        'UltraLabel19
        '
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.UltraLabel19.Appearance = Appearance25
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'cmb_Valuta
        '
        ValueListItem2.DataValue = "EUR"
        resources.ApplyResources(ValueListItem2, "ValueListItem4")
        ValueListItem2.ForceApplyResources = ""
        ValueListItem3.DataValue = "USD"
        resources.ApplyResources(ValueListItem3, "ValueListItem2")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem1.DataValue = "CHF"
        resources.ApplyResources(ValueListItem1, "ValueListItem3")
        ValueListItem1.ForceApplyResources = ""
        ValueListItem4.DataValue = "YTL"
        resources.ApplyResources(ValueListItem4, "ValueListItem5")
        ValueListItem4.ForceApplyResources = ""
        Me.cmb_Valuta.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem2, ValueListItem3, ValueListItem1, ValueListItem4})
        resources.ApplyResources(Me.cmb_Valuta, "cmb_Valuta")
        Me.cmb_Valuta.Name = "cmb_Valuta"
        Me.cmb_Valuta.ReadOnly = True
        '
        'txt_kurs
        '
        resources.ApplyResources(Me.txt_kurs, "txt_kurs")
        Me.txt_kurs.MaskInput = "nnn,nnn.nnnn"
        Me.txt_kurs.Name = "txt_kurs"
        Me.txt_kurs.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_kurs.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_kurs.ReadOnly = True
        '
        'UltraLabel20
        '
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.UltraLabel20.Appearance = Appearance26
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'UltraLabel21
        '
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.UltraLabel21.Appearance = Appearance27
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'txt_kupuvac_Rabat
        '
        resources.ApplyResources(Me.txt_kupuvac_Rabat, "txt_kupuvac_Rabat")
        Me.txt_kupuvac_Rabat.MaskInput = "nn.nn"
        Me.txt_kupuvac_Rabat.Name = "txt_kupuvac_Rabat"
        Me.txt_kupuvac_Rabat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_kupuvac_Rabat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_kupuvac_Rabat.ReadOnly = True
        Me.txt_kupuvac_Rabat.TabStop = False
        '
        'DG_Menu
        '
        Me.DG_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПромениДеталиНаАртикалToolStripMenuItem})
        Me.DG_Menu.Name = "DG_Menu"
        resources.ApplyResources(Me.DG_Menu, "DG_Menu")
        '
        'ПромениДеталиНаАртикалToolStripMenuItem
        '
        Me.ПромениДеталиНаАртикалToolStripMenuItem.Name = "ПромениДеталиНаАртикалToolStripMenuItem"
        resources.ApplyResources(Me.ПромениДеталиНаАртикалToolStripMenuItem, "ПромениДеталиНаАртикалToolStripMenuItem")
        '
        'txt_Sub_Kupuvac
        '
        resources.ApplyResources(Me.txt_Sub_Kupuvac, "txt_Sub_Kupuvac")
        Me.txt_Sub_Kupuvac.Name = "txt_Sub_Kupuvac"
        Me.txt_Sub_Kupuvac.ReadOnly = True
        Me.txt_Sub_Kupuvac.TabStop = False
        '
        'txt_Sub_Kupuvac_IME
        '
        resources.ApplyResources(Me.txt_Sub_Kupuvac_IME, "txt_Sub_Kupuvac_IME")
        Me.txt_Sub_Kupuvac_IME.Name = "txt_Sub_Kupuvac_IME"
        Me.txt_Sub_Kupuvac_IME.ReadOnly = True
        Me.txt_Sub_Kupuvac_IME.TabStop = False
        '
        'UltraLabel5
        '
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.UltraLabel5.Appearance = Appearance28
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'DG_Tatime
        '
        Me.DG_Tatime.AllowUserToAddRows = False
        Me.DG_Tatime.AllowUserToDeleteRows = False
        Me.DG_Tatime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Tatime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column35, Me.Column36, Me.Column37, Me.Column38})
        resources.ApplyResources(Me.DG_Tatime, "DG_Tatime")
        Me.DG_Tatime.Name = "DG_Tatime"
        Me.DG_Tatime.ReadOnly = True
        Me.DG_Tatime.RowHeadersVisible = False
        '
        'Column35
        '
        resources.ApplyResources(Me.Column35, "Column35")
        Me.Column35.Name = "Column35"
        Me.Column35.ReadOnly = True
        '
        'Column36
        '
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column36.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.Column36, "Column36")
        Me.Column36.Name = "Column36"
        Me.Column36.ReadOnly = True
        '
        'Column37
        '
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column37.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column37, "Column37")
        Me.Column37.Name = "Column37"
        Me.Column37.ReadOnly = True
        '
        'Column38
        '
        resources.ApplyResources(Me.Column38, "Column38")
        Me.Column38.Name = "Column38"
        Me.Column38.ReadOnly = True
        '
        'DG
        '
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column1, Me.Column2, Me.Column12, Me.Column3, Me.Column4, Me.Column9, Me.Column5, Me.Column6, Me.Column20, Me.Column22, Me.Column18, Me.Column23, Me.Column15, Me.Column19, Me.Column7, Me.art_Barcode, Me.art_CmimiFurnizues, Me.Column10, Me.Column8, Me.Column11, Me.Column14, Me.Column16, Me.Column17, Me.Column21, Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column30, Me.Column31, Me.Column32, Me.Column33, Me.Column34, Me.Column39, Me.Column40})
        Me.DG.ContextMenuStrip = Me.DG_Menu
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DG.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column3.FillWeight = 62.04042!
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle15 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column4.FillWeight = 71.22449!
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        '
        'Column9
        '
        DataGridViewCellStyle16 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        '
        'Column5
        '
        DataGridViewCellStyle17 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column5.FillWeight = 80.21741!
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle18 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column6.FillWeight = 89.02318!
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        '
        'Column20
        '
        DataGridViewCellStyle19 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column20.FillWeight = 97.64565!
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
        '
        'Column22
        '
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Column22, "Column22")
        Me.Column22.Name = "Column22"
        '
        'Column18
        '
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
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
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Column23, "Column23")
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        '
        'Column15
        '
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'Column19
        '
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = False
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.Column19, "Column19")
        Me.Column19.Name = "Column19"
        Me.Column19.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column7
        '
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle8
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
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.art_CmimiFurnizues.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.art_CmimiFurnizues, "art_CmimiFurnizues")
        Me.art_CmimiFurnizues.Name = "art_CmimiFurnizues"
        Me.art_CmimiFurnizues.ReadOnly = True
        '
        'Column10
        '
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        '
        'Column8
        '
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        '
        'Column11
        '
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        '
        'Column14
        '
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        '
        'Column16
        '
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        DataGridViewCellStyle20 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N3"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle20
        resources.ApplyResources(Me.Column17, "Column17")
        Me.Column17.Name = "Column17"
        '
        'Column21
        '
        resources.ApplyResources(Me.Column21, "Column21")
        Me.Column21.Name = "Column21"
        '
        'Column24
        '
        resources.ApplyResources(Me.Column24, "Column24")
        Me.Column24.Name = "Column24"
        '
        'Column25
        '
        resources.ApplyResources(Me.Column25, "Column25")
        Me.Column25.Name = "Column25"
        '
        'Column26
        '
        DataGridViewCellStyle22 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.Column26.DefaultCellStyle = DataGridViewCellStyle22
        resources.ApplyResources(Me.Column26, "Column26")
        Me.Column26.Name = "Column26"
        Me.Column26.ReadOnly = True
        '
        'Column27
        '
        DataGridViewCellStyle23 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.Column27.DefaultCellStyle = DataGridViewCellStyle23
        resources.ApplyResources(Me.Column27, "Column27")
        Me.Column27.Name = "Column27"
        Me.Column27.ReadOnly = True
        '
        'Column28
        '
        resources.ApplyResources(Me.Column28, "Column28")
        Me.Column28.Name = "Column28"
        '
        'Column29
        '
        resources.ApplyResources(Me.Column29, "Column29")
        Me.Column29.Name = "Column29"
        '
        'Column30
        '
        DataGridViewCellStyle24 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.Column30.DefaultCellStyle = DataGridViewCellStyle24
        resources.ApplyResources(Me.Column30, "Column30")
        Me.Column30.Name = "Column30"
        '
        'Column31
        '
        DataGridViewCellStyle21 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.Column31.DefaultCellStyle = DataGridViewCellStyle21
        resources.ApplyResources(Me.Column31, "Column31")
        Me.Column31.Name = "Column31"
        '
        'Column32
        '
        resources.ApplyResources(Me.Column32, "Column32")
        Me.Column32.Name = "Column32"
        '
        'Column33
        '
        resources.ApplyResources(Me.Column33, "Column33")
        Me.Column33.Name = "Column33"
        Me.Column33.ReadOnly = True
        '
        'Column34
        '
        DataGridViewCellStyle25 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.Column34.DefaultCellStyle = DataGridViewCellStyle25
        resources.ApplyResources(Me.Column34, "Column34")
        Me.Column34.Name = "Column34"
        '
        'Column39
        '
        resources.ApplyResources(Me.Column39, "Column39")
        Me.Column39.Name = "Column39"
        Me.Column39.ReadOnly = True
        '
        'Column40
        '
        resources.ApplyResources(Me.Column40, "Column40")
        Me.Column40.Name = "Column40"
        '
        'MatEX_Prodazba_Izlezni_Fakturi_Stavki
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UltraLabel21)
        Me.Controls.Add(Me.txt_kupuvac_Rabat)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.cmb_Valuta)
        Me.Controls.Add(Me.txt_kurs)
        Me.Controls.Add(Me.UltraLabel20)
        Me.Controls.Add(Me.cmb_komercialist)
        Me.Controls.Add(Me.UltraLabel19)
        Me.Controls.Add(Me.txt_GUI)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.chkbox_clen32)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.txt_Pr1_Emri)
        Me.Controls.Add(Me.cmb_DatumDO)
        Me.Controls.Add(Me.cmb_DataOD)
        Me.Controls.Add(Me.txt_PR1_konto)
        Me.Controls.Add(Me.txt_Opis)
        Me.Controls.Add(Me.txt_Faktura_BR)
        Me.Controls.Add(Me.txt_Sub_Kupuvac_IME)
        Me.Controls.Add(Me.txt_Sub_Kupuvac)
        Me.Controls.Add(Me.txt_Kup_Emri)
        Me.Controls.Add(Me.txt_Kup_Konto)
        Me.Controls.Add(Me.txt_Rok_dena)
        Me.Controls.Add(Me.txt_Br_Dok)
        Me.Controls.Add(Me.DG)
        Me.KeyPreview = True
        Me.Name = "MatEX_Prodazba_Izlezni_Fakturi_Stavki"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.VV_Plan_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_fakturaOpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_zaos_dolg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_barkod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Naziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_rbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DataOD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kup_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kup_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Br_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkbox_clen32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DatumDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Rok_dena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Valuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_kurs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_kupuvac_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DG_Menu.ResumeLayout(False)
        CType(Me.txt_Sub_Kupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Sub_Kupuvac_IME, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Tatime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
