<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_DeviznaFakturi_Stavki
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_DeviznaFakturi_Stavki))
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.txt_Opis_Faktura = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.Btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.txt_parity = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.VV_Devizna = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_ProdCena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Marza = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Neto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_NabCena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Naziv = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_bruto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_transporter = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Tablica = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_VkupKolicina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_brPaleti = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_barkod = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_rbr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.txt_Vkup_Kolicina = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.Btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_Valuta = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Pr1_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_DataOD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txt_PR1_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Kup_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Kup_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Br_Dok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Faktura_BR = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Kurs = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_valuta = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Adresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Vendi = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.DG = New Jalvelix.EnterAsTabDataGridView()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.art_Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.art_CmimiFurnizues = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.txt_Opis_Faktura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_parity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Devizna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_ProdCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Marza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Neto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_NabCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Naziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_bruto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_transporter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Tablica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_VkupKolicina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_brPaleti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_barkod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_rbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DataOD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kup_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kup_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Br_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kurs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_valuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Adresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Vendi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_Opis_Faktura)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel19)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Snimi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_parity)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Devizna)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_ProdCena)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_Marza)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_Neto)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_NabCena)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Rabat)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_Naziv)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_bruto)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_transporter)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_Tablica)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_VkupKolicina)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_brPaleti)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_barkod)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_rbr)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_sifra)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Otkazi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_Vkup_Kolicina)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel20)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel12)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Print)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel11)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel14)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel13)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel15)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_Valuta)
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'txt_Opis_Faktura
        '
        Me.txt_Opis_Faktura.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.txt_Opis_Faktura, "txt_Opis_Faktura")
        Me.txt_Opis_Faktura.Name = "txt_Opis_Faktura"
        '
        'UltraLabel19
        '
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.UltraLabel19.Appearance = Appearance1
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'Btn_Snimi
        '
        Appearance2.Image = Global.Jalvelix.My.Resources.Resources.F9_incizo_24
        Me.Btn_Snimi.Appearance = Appearance2
        Me.Btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.Btn_Snimi.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.Btn_Snimi, "Btn_Snimi")
        Me.Btn_Snimi.Name = "Btn_Snimi"
        Me.Btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_parity
        '
        Me.txt_parity.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.txt_parity, "txt_parity")
        Me.txt_parity.Name = "txt_parity"
        '
        'VV_Devizna
        '
        resources.ApplyResources(Me.VV_Devizna, "VV_Devizna")
        Me.VV_Devizna.MaskInput = "-nnn,nnn,nnn.nnnn"
        Me.VV_Devizna.Name = "VV_Devizna"
        Me.VV_Devizna.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Devizna.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Devizna.ReadOnly = True
        Me.VV_Devizna.TabStop = False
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
        'txt_Neto
        '
        resources.ApplyResources(Me.txt_Neto, "txt_Neto")
        Me.txt_Neto.MaskInput = "nnn,nnn.nn"
        Me.txt_Neto.Name = "txt_Neto"
        Me.txt_Neto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Neto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Neto.TabStop = False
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
        'A_Naziv
        '
        Me.A_Naziv.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.A_Naziv, "A_Naziv")
        Me.A_Naziv.Name = "A_Naziv"
        Me.A_Naziv.ReadOnly = True
        '
        'txt_bruto
        '
        resources.ApplyResources(Me.txt_bruto, "txt_bruto")
        Me.txt_bruto.MaskInput = "nnn,nnn.nn"
        Me.txt_bruto.Name = "txt_bruto"
        Me.txt_bruto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_bruto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_bruto.TabStop = False
        '
        'txt_transporter
        '
        Me.txt_transporter.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.txt_transporter, "txt_transporter")
        Me.txt_transporter.Name = "txt_transporter"
        '
        'txt_Tablica
        '
        Me.txt_Tablica.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.txt_Tablica, "txt_Tablica")
        Me.txt_Tablica.Name = "txt_Tablica"
        '
        'txt_VkupKolicina
        '
        resources.ApplyResources(Me.txt_VkupKolicina, "txt_VkupKolicina")
        Me.txt_VkupKolicina.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_VkupKolicina.Name = "txt_VkupKolicina"
        Me.txt_VkupKolicina.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_VkupKolicina.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_VkupKolicina.TabStop = False
        '
        'txt_brPaleti
        '
        resources.ApplyResources(Me.txt_brPaleti, "txt_brPaleti")
        Me.txt_brPaleti.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_brPaleti.Name = "txt_brPaleti"
        Me.txt_brPaleti.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_brPaleti.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_brPaleti.TabStop = False
        '
        'A_barkod
        '
        Me.A_barkod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.A_barkod, "A_barkod")
        Me.A_barkod.Name = "A_barkod"
        Me.A_barkod.ReadOnly = True
        '
        'UltraLabel7
        '
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.UltraLabel7.Appearance = Appearance3
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'A_rbr
        '
        Me.A_rbr.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.A_rbr, "A_rbr")
        Me.A_rbr.Name = "A_rbr"
        Me.A_rbr.ReadOnly = True
        '
        'UltraLabel5
        '
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel5.Appearance = Appearance4
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'A_sifra
        '
        Me.A_sifra.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        resources.ApplyResources(Me.A_sifra, "A_sifra")
        Me.A_sifra.Name = "A_sifra"
        Me.A_sifra.ReadOnly = True
        '
        'UltraLabel9
        '
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.UltraLabel9.Appearance = Appearance5
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'btn_Otkazi
        '
        Appearance6.Image = Global.Jalvelix.My.Resources.Resources.Close_24
        Me.btn_Otkazi.Appearance = Appearance6
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_Vkup_Kolicina
        '
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.txt_Vkup_Kolicina.Appearance = Appearance7
        resources.ApplyResources(Me.txt_Vkup_Kolicina, "txt_Vkup_Kolicina")
        Me.txt_Vkup_Kolicina.Name = "txt_Vkup_Kolicina"
        '
        'UltraLabel20
        '
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.UltraLabel20.Appearance = Appearance8
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'UltraLabel10
        '
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel10.Appearance = Appearance9
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'UltraLabel12
        '
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.UltraLabel12.Appearance = Appearance10
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'Btn_Print
        '
        Appearance11.Image = Global.Jalvelix.My.Resources.Resources.F6_print_24
        Me.Btn_Print.Appearance = Appearance11
        Me.Btn_Print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.Btn_Print.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.Btn_Print, "Btn_Print")
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel18
        '
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.UltraLabel18.Appearance = Appearance12
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'UltraLabel11
        '
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.UltraLabel11.Appearance = Appearance13
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.UltraLabel8.Appearance = Appearance14
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'UltraLabel14
        '
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.UltraLabel14.Appearance = Appearance15
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'UltraLabel13
        '
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.UltraLabel13.Appearance = Appearance16
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.UltraLabel6.Appearance = Appearance17
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel15
        '
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.UltraLabel15.Appearance = Appearance18
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'lbl_Valuta
        '
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.lbl_Valuta.Appearance = Appearance19
        resources.ApplyResources(Me.lbl_Valuta, "lbl_Valuta")
        Me.lbl_Valuta.Name = "lbl_Valuta"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.UltraLabel2.Appearance = Appearance20
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.UltraLabel3.Appearance = Appearance21
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.UltraLabel1.Appearance = Appearance22
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.UltraLabel4.Appearance = Appearance23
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
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.UltraLabel31.Appearance = Appearance24
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        Me.UltraLabel31.Name = "UltraLabel31"
        '
        'txt_Faktura_BR
        '
        resources.ApplyResources(Me.txt_Faktura_BR, "txt_Faktura_BR")
        Me.txt_Faktura_BR.Name = "txt_Faktura_BR"
        '
        'txt_Opis
        '
        resources.ApplyResources(Me.txt_Opis, "txt_Opis")
        Me.txt_Opis.Name = "txt_Opis"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.UltraLabel16.Appearance = Appearance25
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'txt_Kurs
        '
        resources.ApplyResources(Me.txt_Kurs, "txt_Kurs")
        Me.txt_Kurs.MaskInput = "nnn,nnn.nnn"
        Me.txt_Kurs.Name = "txt_Kurs"
        Me.txt_Kurs.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Kurs.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Kurs.ReadOnly = True
        Me.txt_Kurs.TabStop = False
        '
        'UltraLabel17
        '
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.UltraLabel17.Appearance = Appearance26
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'txt_valuta
        '
        resources.ApplyResources(Me.txt_valuta, "txt_valuta")
        Me.txt_valuta.Name = "txt_valuta"
        Me.txt_valuta.ReadOnly = True
        '
        'txt_Adresa
        '
        resources.ApplyResources(Me.txt_Adresa, "txt_Adresa")
        Me.txt_Adresa.Name = "txt_Adresa"
        Me.txt_Adresa.ReadOnly = True
        Me.txt_Adresa.TabStop = False
        '
        'txt_Vendi
        '
        resources.ApplyResources(Me.txt_Vendi, "txt_Vendi")
        Me.txt_Vendi.Name = "txt_Vendi"
        Me.txt_Vendi.ReadOnly = True
        Me.txt_Vendi.TabStop = False
        '
        'DG
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column1, Me.Column2, Me.Column12, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column20, Me.Column22, Me.Column18, Me.Column23, Me.Column7, Me.art_Barcode, Me.art_CmimiFurnizues, Me.Column11, Me.Column8, Me.Column9, Me.Column10, Me.Column14, Me.Column15})
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle11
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
        Me.Column2.ReadOnly = True
        '
        'Column12
        '
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        '
        'Column3
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column3.FillWeight = 62.04042!
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column4.FillWeight = 71.22449!
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column5.FillWeight = 80.21741!
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column6.FillWeight = 89.02318!
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        '
        'Column20
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column20.FillWeight = 97.64565!
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
        '
        'Column22
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N4"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.Column22, "Column22")
        Me.Column22.Name = "Column22"
        '
        'Column18
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column18.FillWeight = 106.0887!
        resources.ApplyResources(Me.Column18, "Column18")
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        '
        'Column23
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N4"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Column23, "Column23")
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        '
        'Column7
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle3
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
        'Column11
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        '
        'Column8
        '
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        '
        'Column14
        '
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        '
        'Column15
        '
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        '
        'MatEX_DeviznaFakturi_Stavki
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel17)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.txt_Pr1_Emri)
        Me.Controls.Add(Me.cmb_DataOD)
        Me.Controls.Add(Me.txt_PR1_konto)
        Me.Controls.Add(Me.txt_valuta)
        Me.Controls.Add(Me.txt_Opis)
        Me.Controls.Add(Me.txt_Faktura_BR)
        Me.Controls.Add(Me.txt_Vendi)
        Me.Controls.Add(Me.txt_Adresa)
        Me.Controls.Add(Me.txt_Kup_Emri)
        Me.Controls.Add(Me.txt_Kup_Konto)
        Me.Controls.Add(Me.txt_Kurs)
        Me.Controls.Add(Me.txt_Br_Dok)
        Me.Controls.Add(Me.DG)
        Me.KeyPreview = True
        Me.Name = "MatEX_DeviznaFakturi_Stavki"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.txt_Opis_Faktura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_parity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Devizna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_ProdCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Marza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Neto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_NabCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Naziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_bruto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_transporter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Tablica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_VkupKolicina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_brPaleti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_barkod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_rbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DataOD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kup_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kup_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Br_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kurs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_valuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Adresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Vendi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
