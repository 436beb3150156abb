Partial Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_Prodazba_Ispratnica_Stavki))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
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
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.DG_Tatime = New CalriFen.EnterAsTabDataGridView()
        Me.Column35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_FakturaOpis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.A_rbr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.VV_Dev_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_ProdCena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Marza = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Naziv = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.A_barkod = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.VV_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_NabCena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.Btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.Btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Faktura_BR = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Pr1_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_DataOD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txt_PR1_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Kup_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Usluga_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Br_Dok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_GUI = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_komercialist = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Max_Zaost_Dolg = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Momet_Zaost_Dolg = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Kupuvac_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.Menu_DG = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ПромениДеталиНаАртикалToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmb_Kupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.grp_marza = New System.Windows.Forms.GroupBox()
        Me.txt_vkup_Marza = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_vkup_Nabavna = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_vkup_Prodazna = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Valuta = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.txt_kurs = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.chk_clen32 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_SubKupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.DG = New CalriFen.EnterAsTabDataGridView()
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
        Me.Column19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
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
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.DG_Tatime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_FakturaOpis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_rbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Dev_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_ProdCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Marza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Naziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_barkod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_NabCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DataOD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kup_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Usluga_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Br_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Max_Zaost_Dolg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Momet_Zaost_Dolg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kupuvac_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Menu_DG.SuspendLayout()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_marza.SuspendLayout()
        CType(Me.txt_vkup_Marza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_vkup_Nabavna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_vkup_Prodazna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Valuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kurs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_clen32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_SubKupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.DG_Tatime)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel20)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_FakturaOpis)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_rbr)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Otkazi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Dev_Iznos)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_ProdCena)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_Marza)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_Naziv)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_barkod)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Rabat)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_NabCena)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_sifra)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel13)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel14)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel11)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Snimi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Print)
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        Me.UltraPanel1.Name = "UltraPanel1"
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column36.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Column36, "Column36")
        Me.Column36.Name = "Column36"
        Me.Column36.ReadOnly = True
        '
        'Column37
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column37.DefaultCellStyle = DataGridViewCellStyle8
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
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaButton
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'A_rbr
        '
        Me.A_rbr.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Semilight
        resources.ApplyResources(Me.A_rbr, "A_rbr")
        Me.A_rbr.Name = "A_rbr"
        Me.A_rbr.ReadOnly = True
        '
        'btn_Otkazi
        '
        Appearance1.Image = My.Resources.Resources.close_16
        Me.btn_Otkazi.Appearance = Appearance1
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaButton
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'VV_Dev_Iznos
        '
        resources.ApplyResources(Me.VV_Dev_Iznos, "VV_Dev_Iznos")
        Me.VV_Dev_Iznos.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Dev_Iznos.Name = "VV_Dev_Iznos"
        Me.VV_Dev_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Dev_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Dev_Iznos.ReadOnly = True
        Me.VV_Dev_Iznos.TabStop = False
        '
        'A_ProdCena
        '
        Me.A_ProdCena.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Semilight
        resources.ApplyResources(Me.A_ProdCena, "A_ProdCena")
        Me.A_ProdCena.MaskInput = "{LOC}-nn,nnn,nnn.nn"
        Me.A_ProdCena.Name = "A_ProdCena"
        Me.A_ProdCena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_ProdCena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_ProdCena.ReadOnly = True
        '
        'A_Marza
        '
        Me.A_Marza.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Semilight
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
        Me.A_Naziv.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Semilight
        resources.ApplyResources(Me.A_Naziv, "A_Naziv")
        Me.A_Naziv.Name = "A_Naziv"
        Me.A_Naziv.ReadOnly = True
        '
        'A_barkod
        '
        Me.A_barkod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Semilight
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
        Me.A_NabCena.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Semilight
        resources.ApplyResources(Me.A_NabCena, "A_NabCena")
        Me.A_NabCena.MaskInput = "{LOC}-nn,nnn,nnn.nn"
        Me.A_NabCena.Name = "A_NabCena"
        Me.A_NabCena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_NabCena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_NabCena.ReadOnly = True
        '
        'UltraLabel18
        '
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.UltraLabel18.Appearance = Appearance2
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'A_sifra
        '
        Me.A_sifra.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007Semilight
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
        'Btn_Snimi
        '
        Appearance5.Image = My.Resources.Resources.F9_incizo_24
        Me.Btn_Snimi.Appearance = Appearance5
        Me.Btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaButton
        resources.ApplyResources(Me.Btn_Snimi, "Btn_Snimi")
        Me.Btn_Snimi.Name = "Btn_Snimi"
        Me.Btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Btn_Print
        '
        Appearance6.Image = My.Resources.Resources.F6_print_24
        Me.Btn_Print.Appearance = Appearance6
        Me.Btn_Print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VistaButton
        resources.ApplyResources(Me.Btn_Print, "Btn_Print")
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel31
        '
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        Me.UltraLabel31.Name = "UltraLabel31"
        '
        'txt_Faktura_BR
        '
        resources.ApplyResources(Me.txt_Faktura_BR, "txt_Faktura_BR")
        Me.txt_Faktura_BR.Name = "txt_Faktura_BR"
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
        'UltraLabel32
        '
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel32.Appearance = Appearance9
        resources.ApplyResources(Me.UltraLabel32, "UltraLabel32")
        Me.UltraLabel32.Name = "UltraLabel32"
        '
        'UltraLabel1
        '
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
        'txt_Kup_Konto
        '
        resources.ApplyResources(Me.txt_Kup_Konto, "txt_Kup_Konto")
        Me.txt_Kup_Konto.Name = "txt_Kup_Konto"
        Me.txt_Kup_Konto.ReadOnly = True
        Me.txt_Kup_Konto.TabStop = False
        '
        'txt_Usluga_Konto
        '
        resources.ApplyResources(Me.txt_Usluga_Konto, "txt_Usluga_Konto")
        Me.txt_Usluga_Konto.Name = "txt_Usluga_Konto"
        Me.txt_Usluga_Konto.ReadOnly = True
        Me.txt_Usluga_Konto.TabStop = False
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
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'txt_GUI
        '
        resources.ApplyResources(Me.txt_GUI, "txt_GUI")
        Me.txt_GUI.Name = "txt_GUI"
        '
        'cmb_komercialist
        '
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_komercialist.DisplayLayout.Appearance = Appearance11
        Me.cmb_komercialist.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Me.cmb_komercialist.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_komercialist.DisplayLayout.GroupByBox.Appearance = Appearance12
        Appearance13.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance13
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance14.BackColor2 = System.Drawing.SystemColors.Control
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance14.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_komercialist.DisplayLayout.GroupByBox.PromptAppearance = Appearance14
        Me.cmb_komercialist.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_komercialist.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_komercialist.DisplayLayout.Override.ActiveCellAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.SystemColors.Highlight
        Appearance16.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.cmb_komercialist.DisplayLayout.Override.ActiveRowAppearance = Appearance16
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_komercialist.DisplayLayout.Override.CardAreaAppearance = Appearance17
        Appearance18.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance18, "Appearance18")
        Appearance18.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_komercialist.DisplayLayout.Override.CellAppearance = Appearance18
        Me.cmb_komercialist.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_komercialist.DisplayLayout.Override.CellPadding = 0
        Appearance19.BackColor = System.Drawing.SystemColors.Control
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.cmb_komercialist.DisplayLayout.Override.GroupByRowAppearance = Appearance19
        Me.cmb_komercialist.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_komercialist.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Me.cmb_komercialist.DisplayLayout.Override.RowAppearance = Appearance20
        Me.cmb_komercialist.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_komercialist.DisplayLayout.Override.TemplateAddRowAppearance = Appearance21
        Me.cmb_komercialist.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_komercialist.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_komercialist.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_komercialist, "cmb_komercialist")
        Me.cmb_komercialist.Name = "cmb_komercialist"
        '
        'UltraLabel19
        '
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'UltraLabel21
        '
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.UltraLabel21.Appearance = Appearance22
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'txt_Max_Zaost_Dolg
        '
        resources.ApplyResources(Me.txt_Max_Zaost_Dolg, "txt_Max_Zaost_Dolg")
        Me.txt_Max_Zaost_Dolg.MaskInput = "nnn,nnn,nnn"
        Me.txt_Max_Zaost_Dolg.Name = "txt_Max_Zaost_Dolg"
        Me.txt_Max_Zaost_Dolg.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Max_Zaost_Dolg.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Max_Zaost_Dolg.ReadOnly = True
        '
        'txt_Momet_Zaost_Dolg
        '
        resources.ApplyResources(Me.txt_Momet_Zaost_Dolg, "txt_Momet_Zaost_Dolg")
        Me.txt_Momet_Zaost_Dolg.MaskInput = "nnn,nnn,nnn"
        Me.txt_Momet_Zaost_Dolg.Name = "txt_Momet_Zaost_Dolg"
        Me.txt_Momet_Zaost_Dolg.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Momet_Zaost_Dolg.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Momet_Zaost_Dolg.ReadOnly = True
        '
        'UltraLabel22
        '
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        Me.UltraLabel22.Name = "UltraLabel22"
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
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'Menu_DG
        '
        Me.Menu_DG.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПромениДеталиНаАртикалToolStripMenuItem})
        Me.Menu_DG.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.Menu_DG, "Menu_DG")
        '
        'ПромениДеталиНаАртикалToolStripMenuItem
        '
        Me.ПромениДеталиНаАртикалToolStripMenuItem.Name = "ПромениДеталиНаАртикалToolStripMenuItem"
        resources.ApplyResources(Me.ПромениДеталиНаАртикалToolStripMenuItem, "ПромениДеталиНаАртикалToolStripMenuItem")
        '
        'cmb_Kupuvac
        '
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Kupuvac.DisplayLayout.Appearance = Appearance23
        Me.cmb_Kupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Me.cmb_Kupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.Appearance = Appearance24
        Appearance25.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance25
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Appearance26.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance26.BackColor2 = System.Drawing.SystemColors.Control
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance26.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance26
        Me.cmb_Kupuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Kupuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.cmb_Kupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.SystemColors.Highlight
        Appearance28.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Kupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance28
        Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Kupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance29
        Appearance30.BorderColor = System.Drawing.Color.Silver
        Appearance30.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Kupuvac.DisplayLayout.Override.CellAppearance = Appearance30
        Me.cmb_Kupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Kupuvac.DisplayLayout.Override.CellPadding = 0
        Appearance31.BackColor = System.Drawing.SystemColors.Control
        Appearance31.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance31.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance31.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Kupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance31
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Kupuvac.DisplayLayout.Override.RowAppearance = Appearance32
        Me.cmb_Kupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance33.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Kupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance33
        Me.cmb_Kupuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Kupuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Kupuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Kupuvac, "cmb_Kupuvac")
        Me.cmb_Kupuvac.Name = "cmb_Kupuvac"
        '
        'grp_marza
        '
        Me.grp_marza.Controls.Add(Me.txt_vkup_Marza)
        Me.grp_marza.Controls.Add(Me.txt_vkup_Nabavna)
        Me.grp_marza.Controls.Add(Me.txt_vkup_Prodazna)
        Me.grp_marza.Controls.Add(Me.UltraLabel9)
        Me.grp_marza.Controls.Add(Me.UltraLabel6)
        Me.grp_marza.Controls.Add(Me.UltraLabel5)
        resources.ApplyResources(Me.grp_marza, "grp_marza")
        Me.grp_marza.Name = "grp_marza"
        Me.grp_marza.TabStop = False
        '
        'txt_vkup_Marza
        '
        resources.ApplyResources(Me.txt_vkup_Marza, "txt_vkup_Marza")
        Me.txt_vkup_Marza.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_vkup_Marza.Name = "txt_vkup_Marza"
        Me.txt_vkup_Marza.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_vkup_Marza.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_vkup_Marza.ReadOnly = True
        Me.txt_vkup_Marza.TabStop = False
        '
        'txt_vkup_Nabavna
        '
        resources.ApplyResources(Me.txt_vkup_Nabavna, "txt_vkup_Nabavna")
        Me.txt_vkup_Nabavna.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_vkup_Nabavna.Name = "txt_vkup_Nabavna"
        Me.txt_vkup_Nabavna.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_vkup_Nabavna.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_vkup_Nabavna.ReadOnly = True
        Me.txt_vkup_Nabavna.TabStop = False
        '
        'txt_vkup_Prodazna
        '
        resources.ApplyResources(Me.txt_vkup_Prodazna, "txt_vkup_Prodazna")
        Me.txt_vkup_Prodazna.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_vkup_Prodazna.Name = "txt_vkup_Prodazna"
        Me.txt_vkup_Prodazna.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_vkup_Prodazna.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_vkup_Prodazna.ReadOnly = True
        Me.txt_vkup_Prodazna.TabStop = False
        '
        'UltraLabel9
        '
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'cmb_Valuta
        '
        ValueListItem4.DataValue = "EUR"
        resources.ApplyResources(ValueListItem4, "ValueListItem4")
        ValueListItem4.ForceApplyResources = ""
        ValueListItem2.DataValue = "USD"
        resources.ApplyResources(ValueListItem2, "ValueListItem2")
        ValueListItem2.ForceApplyResources = ""
        ValueListItem3.DataValue = "CHF"
        resources.ApplyResources(ValueListItem3, "ValueListItem3")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem5.DataValue = "YTL"
        resources.ApplyResources(ValueListItem5, "ValueListItem5")
        ValueListItem5.ForceApplyResources = ""
        Me.cmb_Valuta.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem4, ValueListItem2, ValueListItem3, ValueListItem5})
        resources.ApplyResources(Me.cmb_Valuta, "cmb_Valuta")
        Me.cmb_Valuta.Name = "cmb_Valuta"
        '
        'txt_kurs
        '
        resources.ApplyResources(Me.txt_kurs, "txt_kurs")
        Me.txt_kurs.MaskInput = "nnn,nnn.nnnn"
        Me.txt_kurs.Name = "txt_kurs"
        Me.txt_kurs.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_kurs.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel17
        '
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'chk_clen32
        '
        resources.ApplyResources(Me.chk_clen32, "chk_clen32")
        Me.chk_clen32.Name = "chk_clen32"
        '
        'UltraLabel10
        '
        resources.ApplyResources(Appearance34, "Appearance34")
        Me.UltraLabel10.Appearance = Appearance34
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'cmb_SubKupuvac
        '
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_SubKupuvac.DisplayLayout.Appearance = Appearance35
        Me.cmb_SubKupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Me.cmb_SubKupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance36.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance36.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance36.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_SubKupuvac.DisplayLayout.GroupByBox.Appearance = Appearance36
        Appearance37.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_SubKupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance37
        Me.cmb_SubKupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Solid]
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance38.BackColor2 = System.Drawing.SystemColors.Control
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance38.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_SubKupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance38
        Me.cmb_SubKupuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_SubKupuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.cmb_SubKupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance39
        Appearance40.BackColor = System.Drawing.SystemColors.Highlight
        Appearance40.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_SubKupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance40
        Me.cmb_SubKupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_SubKupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_SubKupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance41
        Appearance42.BorderColor = System.Drawing.Color.Silver
        Appearance42.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_SubKupuvac.DisplayLayout.Override.CellAppearance = Appearance42
        Me.cmb_SubKupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_SubKupuvac.DisplayLayout.Override.CellPadding = 0
        Appearance43.BackColor = System.Drawing.SystemColors.Control
        Appearance43.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance43.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance43.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_SubKupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance43
        Me.cmb_SubKupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_SubKupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.BorderColor = System.Drawing.Color.Silver
        Me.cmb_SubKupuvac.DisplayLayout.Override.RowAppearance = Appearance44
        Me.cmb_SubKupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance45.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_SubKupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance45
        Me.cmb_SubKupuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_SubKupuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_SubKupuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_SubKupuvac, "cmb_SubKupuvac")
        Me.cmb_SubKupuvac.Name = "cmb_SubKupuvac"
        '
        'DG
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column1, Me.Column2, Me.Column12, Me.Column3, Me.Column4, Me.Column9, Me.Column5, Me.Column6, Me.Column20, Me.Column22, Me.Column18, Me.Column23, Me.Column15, Me.Column19, Me.Column7, Me.art_Barcode, Me.art_CmimiFurnizues, Me.Column10, Me.Column8, Me.Zaliha, Me.Column11, Me.Column14, Me.Column16, Me.Column17, Me.Column21, Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column30, Me.Column31, Me.Column32})
        Me.DG.ContextMenuStrip = Me.Menu_DG
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle11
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column3.FillWeight = 62.04042!
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column4.FillWeight = 71.22449!
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        '
        'Column9
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        '
        'Column5
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column5.FillWeight = 80.21741!
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column6.FillWeight = 89.02318!
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        '
        'Column20
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column20.FillWeight = 97.64565!
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
        '
        'Column22
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.Column22, "Column22")
        Me.Column22.Name = "Column22"
        '
        'Column18
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column18.FillWeight = 106.0887!
        resources.ApplyResources(Me.Column18, "Column18")
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        '
        'Column23
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle21
        resources.ApplyResources(Me.Column23, "Column23")
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        '
        'Column15
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'Column19
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = False
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.Column19, "Column19")
        Me.Column19.Name = "Column19"
        Me.Column19.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column7
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle14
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
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Zaliha.DefaultCellStyle = DataGridViewCellStyle15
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
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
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
        'Column21
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.Column21, "Column21")
        Me.Column21.Name = "Column21"
        '
        'Column24
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.Column24, "Column24")
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        '
        'Column25
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle20
        resources.ApplyResources(Me.Column25, "Column25")
        Me.Column25.Name = "Column25"
        '
        'Column26
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.Column26.DefaultCellStyle = DataGridViewCellStyle22
        resources.ApplyResources(Me.Column26, "Column26")
        Me.Column26.Name = "Column26"
        '
        'Column27
        '
        resources.ApplyResources(Me.Column27, "Column27")
        Me.Column27.Name = "Column27"
        '
        'Column28
        '
        resources.ApplyResources(Me.Column28, "Column28")
        Me.Column28.Name = "Column28"
        '
        'Column29
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.Column29.DefaultCellStyle = DataGridViewCellStyle23
        resources.ApplyResources(Me.Column29, "Column29")
        Me.Column29.Name = "Column29"
        '
        'Column30
        '
        resources.ApplyResources(Me.Column30, "Column30")
        Me.Column30.Name = "Column30"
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
        'MatEX_Prodazba_Ispratnica_Stavki
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chk_clen32)
        Me.Controls.Add(Me.grp_marza)
        Me.Controls.Add(Me.cmb_SubKupuvac)
        Me.Controls.Add(Me.cmb_Kupuvac)
        Me.Controls.Add(Me.txt_Momet_Zaost_Dolg)
        Me.Controls.Add(Me.txt_Max_Zaost_Dolg)
        Me.Controls.Add(Me.UltraLabel22)
        Me.Controls.Add(Me.UltraLabel21)
        Me.Controls.Add(Me.UltraLabel32)
        Me.Controls.Add(Me.UltraLabel23)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.txt_Usluga_Konto)
        Me.Controls.Add(Me.txt_Kupuvac_Rabat)
        Me.Controls.Add(Me.txt_Br_Dok)
        Me.Controls.Add(Me.cmb_komercialist)
        Me.Controls.Add(Me.UltraLabel19)
        Me.Controls.Add(Me.cmb_Valuta)
        Me.Controls.Add(Me.txt_kurs)
        Me.Controls.Add(Me.UltraLabel17)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.txt_GUI)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.txt_Opis)
        Me.Controls.Add(Me.txt_Faktura_BR)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.txt_Pr1_Emri)
        Me.Controls.Add(Me.cmb_DataOD)
        Me.Controls.Add(Me.txt_PR1_konto)
        Me.Controls.Add(Me.txt_Kup_Konto)
        Me.Controls.Add(Me.DG)
        Me.KeyPreview = True
        Me.Name = "MatEX_Prodazba_Ispratnica_Stavki"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.DG_Tatime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_FakturaOpis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_rbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Dev_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_ProdCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Marza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Naziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_barkod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_NabCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DataOD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kup_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Usluga_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Br_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Max_Zaost_Dolg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Momet_Zaost_Dolg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kupuvac_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Menu_DG.ResumeLayout(False)
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_marza.ResumeLayout(False)
        Me.grp_marza.PerformLayout()
        CType(Me.txt_vkup_Marza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_vkup_Nabavna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_vkup_Prodazna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Valuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_kurs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_clen32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_SubKupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
