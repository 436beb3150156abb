<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Trebuvanje_Stavki
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance10 = New Infragistics.Win.Appearance()
        Appearance11 = New Infragistics.Win.Appearance()
        Appearance12 = New Infragistics.Win.Appearance()
        Appearance13 = New Infragistics.Win.Appearance()
        Appearance14 = New Infragistics.Win.Appearance()
        Appearance15 = New Infragistics.Win.Appearance()
        Appearance16 = New Infragistics.Win.Appearance()
        Appearance17 = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle13 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle()
        Appearance18 = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        ValueListItem4 = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.A_ProdCena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Marza = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_Naziv = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.A_barkod = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.A_NabCena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_rbr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.A_sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Faktura_BR = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.Btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.Btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Pr1_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_DataOD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txt_PR1_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.VV_Pro5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_UslVkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_DDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_Pro18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_DDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_UslDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Kup_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Kup_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Usluga_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Br_Dok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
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
        Me.Column19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.art_Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.art_CmimiFurnizues = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.o_option = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        CType(Me.A_ProdCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Marza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Naziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_barkod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_NabCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_rbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DataOD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Pro5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_UslVkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_DDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Pro18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_DDV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_UslDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kup_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Kup_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Usluga_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Br_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.o_option, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Otkazi
        '
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_Otkazi.Location = New System.Drawing.Point(369, 89)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.Size = New System.Drawing.Size(111, 36)
        Me.btn_Otkazi.TabIndex = 182
        Me.btn_Otkazi.Text = "Откажи ESC"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'A_ProdCena
        '
        Me.A_ProdCena.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.A_ProdCena.Location = New System.Drawing.Point(81, 96)
        Me.A_ProdCena.MaskInput = "{LOC}-nn,nnn,nnn.nn"
        Me.A_ProdCena.Name = "A_ProdCena"
        Me.A_ProdCena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_ProdCena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_ProdCena.ReadOnly = True
        Me.A_ProdCena.Size = New System.Drawing.Size(100, 24)
        Me.A_ProdCena.TabIndex = 191
        '
        'A_Marza
        '
        Me.A_Marza.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.A_Marza.Location = New System.Drawing.Point(237, 98)
        Me.A_Marza.MaskInput = "{LOC}-nn,nnn,nnn.nn"
        Me.A_Marza.Name = "A_Marza"
        Me.A_Marza.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Marza.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Marza.ReadOnly = True
        Me.A_Marza.Size = New System.Drawing.Size(100, 24)
        Me.A_Marza.TabIndex = 192
        '
        'A_Naziv
        '
        Me.A_Naziv.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.A_Naziv.Location = New System.Drawing.Point(12, 38)
        Me.A_Naziv.Name = "A_Naziv"
        Me.A_Naziv.ReadOnly = True
        Me.A_Naziv.Size = New System.Drawing.Size(325, 24)
        Me.A_Naziv.TabIndex = 187
        '
        'A_barkod
        '
        Me.A_barkod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.A_barkod.Location = New System.Drawing.Point(121, 8)
        Me.A_barkod.Name = "A_barkod"
        Me.A_barkod.ReadOnly = True
        Me.A_barkod.Size = New System.Drawing.Size(216, 24)
        Me.A_barkod.TabIndex = 186
        '
        'A_NabCena
        '
        Me.A_NabCena.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.A_NabCena.Location = New System.Drawing.Point(81, 70)
        Me.A_NabCena.MaskInput = "{LOC}-nn,nnn,nnn.nn"
        Me.A_NabCena.Name = "A_NabCena"
        Me.A_NabCena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_NabCena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_NabCena.ReadOnly = True
        Me.A_NabCena.Size = New System.Drawing.Size(100, 24)
        Me.A_NabCena.TabIndex = 190
        '
        'A_rbr
        '
        Me.A_rbr.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.A_rbr.Location = New System.Drawing.Point(12, 8)
        Me.A_rbr.Name = "A_rbr"
        Me.A_rbr.ReadOnly = True
        Me.A_rbr.Size = New System.Drawing.Size(38, 24)
        Me.A_rbr.TabIndex = 189
        '
        'A_sifra
        '
        Me.A_sifra.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.A_sifra.Location = New System.Drawing.Point(56, 8)
        Me.A_sifra.Name = "A_sifra"
        Me.A_sifra.ReadOnly = True
        Me.A_sifra.Size = New System.Drawing.Size(59, 24)
        Me.A_sifra.TabIndex = 188
        '
        'UltraLabel31
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance1
        Me.UltraLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel31.Location = New System.Drawing.Point(289, 69)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(95, 24)
        Me.UltraLabel31.TabIndex = 166
        Me.UltraLabel31.Text = "Требување бр :"
        '
        'UltraLabel13
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance2
        Me.UltraLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel13.Location = New System.Drawing.Point(5, 99)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(70, 21)
        Me.UltraLabel13.TabIndex = 175
        Me.UltraLabel13.Text = "Прод. цена :"
        '
        'UltraLabel14
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance3
        Me.UltraLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel14.Location = New System.Drawing.Point(185, 97)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(46, 21)
        Me.UltraLabel14.TabIndex = 180
        Me.UltraLabel14.Text = "Маржа"
        '
        'UltraLabel8
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance4
        Me.UltraLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(5, 73)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(70, 21)
        Me.UltraLabel8.TabIndex = 179
        Me.UltraLabel8.Text = "Наб. цена :"
        '
        'txt_Faktura_BR
        '
        Me.txt_Faktura_BR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Faktura_BR.Location = New System.Drawing.Point(390, 70)
        Me.txt_Faktura_BR.Name = "txt_Faktura_BR"
        Me.txt_Faktura_BR.Size = New System.Drawing.Size(100, 21)
        Me.txt_Faktura_BR.TabIndex = 160
        '
        'UltraLabel2
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance5
        Me.UltraLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(15, 15)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(103, 19)
        Me.UltraLabel2.TabIndex = 167
        Me.UltraLabel2.Text = "Продажно Место:"
        '
        'Btn_Print
        '
        Me.Btn_Print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.Btn_Print.Location = New System.Drawing.Point(369, 46)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.Size = New System.Drawing.Size(111, 36)
        Me.Btn_Print.TabIndex = 183
        Me.Btn_Print.Text = "Штампај F5"
        Me.Btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Btn_Snimi
        '
        Me.Btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.Btn_Snimi.Location = New System.Drawing.Point(369, 3)
        Me.Btn_Snimi.Name = "Btn_Snimi"
        Me.Btn_Snimi.Size = New System.Drawing.Size(111, 36)
        Me.Btn_Snimi.TabIndex = 184
        Me.Btn_Snimi.Text = "Сними F9"
        Me.Btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel3
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance6
        Me.UltraLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(508, 12)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(59, 22)
        Me.UltraLabel3.TabIndex = 165
        Me.UltraLabel3.Text = "Датум :"
        '
        'UltraLabel32
        '
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel32.Appearance = Appearance7
        Me.UltraLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel32.Location = New System.Drawing.Point(15, 70)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(103, 21)
        Me.UltraLabel32.TabIndex = 168
        Me.UltraLabel32.Text = "Вид на Док :"
        '
        'UltraLabel15
        '
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance8
        Me.UltraLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel15.Location = New System.Drawing.Point(757, 87)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(116, 21)
        Me.UltraLabel15.TabIndex = 164
        Me.UltraLabel15.Text = "ДДВ на Услуги :"
        '
        'UltraLabel11
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance9
        Me.UltraLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel11.Location = New System.Drawing.Point(486, 31)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(163, 21)
        Me.UltraLabel11.TabIndex = 176
        Me.UltraLabel11.Text = "Рабат :"
        '
        'UltraLabel7
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance10
        Me.UltraLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(486, 4)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(163, 21)
        Me.UltraLabel7.TabIndex = 178
        Me.UltraLabel7.Text = "Вкупна продажна вредност :"
        '
        'UltraLabel12
        '
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance11
        Me.UltraLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(757, 60)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(116, 21)
        Me.UltraLabel12.TabIndex = 177
        Me.UltraLabel12.Text = "Вредност на услуги :"
        '
        'UltraLabel6
        '
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance12
        Me.UltraLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(486, 86)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(163, 21)
        Me.UltraLabel6.TabIndex = 174
        Me.UltraLabel6.Text = "Прод. Вред. без ДДВ 18 %"
        '
        'UltraLabel10
        '
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance13
        Me.UltraLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(757, 32)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(116, 21)
        Me.UltraLabel10.TabIndex = 173
        Me.UltraLabel10.Text = "ДДВ 18 % :"
        '
        'UltraLabel5
        '
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance14
        Me.UltraLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(486, 58)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(163, 21)
        Me.UltraLabel5.TabIndex = 169
        Me.UltraLabel5.Text = "Прод. Вред. без ДДВ 5 %"
        '
        'UltraLabel9
        '
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance15
        Me.UltraLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(757, 5)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(116, 21)
        Me.UltraLabel9.TabIndex = 170
        Me.UltraLabel9.Text = "ДДВ 5 % :"
        '
        'UltraLabel1
        '
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance16
        Me.UltraLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(508, 66)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel1.TabIndex = 172
        Me.UltraLabel1.Text = "Бр.Док. :"
        '
        'UltraLabel4
        '
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance17
        Me.UltraLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(48, 43)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(70, 20)
        Me.UltraLabel4.TabIndex = 171
        Me.UltraLabel4.Text = "Купувач :"
        '
        'txt_Pr1_Emri
        '
        Me.txt_Pr1_Emri.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Pr1_Emri.Location = New System.Drawing.Point(200, 15)
        Me.txt_Pr1_Emri.Name = "txt_Pr1_Emri"
        Me.txt_Pr1_Emri.ReadOnly = True
        Me.txt_Pr1_Emri.Size = New System.Drawing.Size(290, 21)
        Me.txt_Pr1_Emri.TabIndex = 161
        Me.txt_Pr1_Emri.TabStop = False
        '
        'cmb_DataOD
        '
        Me.cmb_DataOD.DateTime = New Date(2014, 3, 10, 0, 0, 0, 0)
        Me.cmb_DataOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_DataOD.Location = New System.Drawing.Point(573, 13)
        Me.cmb_DataOD.Name = "cmb_DataOD"
        Me.cmb_DataOD.Size = New System.Drawing.Size(100, 21)
        Me.cmb_DataOD.TabIndex = 162
        Me.cmb_DataOD.Value = New Date(2014, 3, 10, 0, 0, 0, 0)
        '
        'txt_PR1_konto
        '
        Me.txt_PR1_konto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PR1_konto.Location = New System.Drawing.Point(124, 15)
        Me.txt_PR1_konto.Name = "txt_PR1_konto"
        Me.txt_PR1_konto.ReadOnly = True
        Me.txt_PR1_konto.Size = New System.Drawing.Size(70, 21)
        Me.txt_PR1_konto.TabIndex = 155
        Me.txt_PR1_konto.TabStop = False
        '
        'VV_Pro5
        '
        Me.VV_Pro5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VV_Pro5.Location = New System.Drawing.Point(655, 58)
        Me.VV_Pro5.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Pro5.Name = "VV_Pro5"
        Me.VV_Pro5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Pro5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Pro5.ReadOnly = True
        Me.VV_Pro5.Size = New System.Drawing.Size(96, 21)
        Me.VV_Pro5.TabIndex = 147
        Me.VV_Pro5.TabStop = False
        '
        'VV_UslVkupno
        '
        Me.VV_UslVkupno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VV_UslVkupno.Location = New System.Drawing.Point(879, 59)
        Me.VV_UslVkupno.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_UslVkupno.Name = "VV_UslVkupno"
        Me.VV_UslVkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_UslVkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_UslVkupno.ReadOnly = True
        Me.VV_UslVkupno.Size = New System.Drawing.Size(96, 21)
        Me.VV_UslVkupno.TabIndex = 148
        Me.VV_UslVkupno.TabStop = False
        '
        'VV_Rabat
        '
        Me.VV_Rabat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VV_Rabat.Location = New System.Drawing.Point(655, 31)
        Me.VV_Rabat.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Rabat.Name = "VV_Rabat"
        Me.VV_Rabat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Rabat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Rabat.ReadOnly = True
        Me.VV_Rabat.Size = New System.Drawing.Size(96, 21)
        Me.VV_Rabat.TabIndex = 146
        Me.VV_Rabat.TabStop = False
        '
        'VV_DDV18
        '
        Me.VV_DDV18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VV_DDV18.Location = New System.Drawing.Point(879, 32)
        Me.VV_DDV18.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_DDV18.Name = "VV_DDV18"
        Me.VV_DDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_DDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_DDV18.ReadOnly = True
        Me.VV_DDV18.Size = New System.Drawing.Size(96, 21)
        Me.VV_DDV18.TabIndex = 145
        Me.VV_DDV18.TabStop = False
        '
        'VV_Vkupno
        '
        Me.VV_Vkupno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VV_Vkupno.Location = New System.Drawing.Point(655, 4)
        Me.VV_Vkupno.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Vkupno.Name = "VV_Vkupno"
        Me.VV_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Vkupno.ReadOnly = True
        Me.VV_Vkupno.Size = New System.Drawing.Size(96, 21)
        Me.VV_Vkupno.TabIndex = 150
        Me.VV_Vkupno.TabStop = False
        '
        'VV_Pro18
        '
        Me.VV_Pro18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VV_Pro18.Location = New System.Drawing.Point(655, 86)
        Me.VV_Pro18.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Pro18.Name = "VV_Pro18"
        Me.VV_Pro18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Pro18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Pro18.ReadOnly = True
        Me.VV_Pro18.Size = New System.Drawing.Size(96, 21)
        Me.VV_Pro18.TabIndex = 152
        Me.VV_Pro18.TabStop = False
        '
        'VV_DDV5
        '
        Me.VV_DDV5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VV_DDV5.Location = New System.Drawing.Point(879, 5)
        Me.VV_DDV5.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_DDV5.Name = "VV_DDV5"
        Me.VV_DDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_DDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_DDV5.ReadOnly = True
        Me.VV_DDV5.Size = New System.Drawing.Size(96, 21)
        Me.VV_DDV5.TabIndex = 149
        Me.VV_DDV5.TabStop = False
        '
        'VV_UslDDV
        '
        Me.VV_UslDDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VV_UslDDV.Location = New System.Drawing.Point(879, 87)
        Me.VV_UslDDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_UslDDV.Name = "VV_UslDDV"
        Me.VV_UslDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_UslDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_UslDDV.ReadOnly = True
        Me.VV_UslDDV.Size = New System.Drawing.Size(96, 21)
        Me.VV_UslDDV.TabIndex = 151
        Me.VV_UslDDV.TabStop = False
        '
        'txt_Kup_Emri
        '
        Me.txt_Kup_Emri.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Kup_Emri.Location = New System.Drawing.Point(200, 42)
        Me.txt_Kup_Emri.Name = "txt_Kup_Emri"
        Me.txt_Kup_Emri.ReadOnly = True
        Me.txt_Kup_Emri.Size = New System.Drawing.Size(290, 21)
        Me.txt_Kup_Emri.TabIndex = 157
        Me.txt_Kup_Emri.TabStop = False
        '
        'txt_Kup_Konto
        '
        Me.txt_Kup_Konto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Kup_Konto.Location = New System.Drawing.Point(124, 42)
        Me.txt_Kup_Konto.Name = "txt_Kup_Konto"
        Me.txt_Kup_Konto.ReadOnly = True
        Me.txt_Kup_Konto.Size = New System.Drawing.Size(70, 21)
        Me.txt_Kup_Konto.TabIndex = 158
        Me.txt_Kup_Konto.TabStop = False
        '
        'txt_Usluga_Konto
        '
        Me.txt_Usluga_Konto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Usluga_Konto.Location = New System.Drawing.Point(124, 69)
        Me.txt_Usluga_Konto.Name = "txt_Usluga_Konto"
        Me.txt_Usluga_Konto.ReadOnly = True
        Me.txt_Usluga_Konto.Size = New System.Drawing.Size(70, 21)
        Me.txt_Usluga_Konto.TabIndex = 159
        Me.txt_Usluga_Konto.TabStop = False
        '
        'txt_Br_Dok
        '
        Me.txt_Br_Dok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Br_Dok.Location = New System.Drawing.Point(573, 67)
        Me.txt_Br_Dok.MaskInput = "nnnn"
        Me.txt_Br_Dok.Name = "txt_Br_Dok"
        Me.txt_Br_Dok.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Br_Dok.ReadOnly = True
        Me.txt_Br_Dok.Size = New System.Drawing.Size(100, 21)
        Me.txt_Br_Dok.TabIndex = 153
        Me.txt_Br_Dok.TabStop = False
        '
        'DG
        '
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column1, Me.Column2, Me.Column12, Me.Column3, Me.Column4, Me.Column9, Me.Column5, Me.Column6, Me.Column20, Me.Column22, Me.Column18, Me.Column23, Me.Column15, Me.Column19, Me.Column7, Me.art_Barcode, Me.art_CmimiFurnizues, Me.Column10, Me.Column8})
        Me.DG.Location = New System.Drawing.Point(15, 104)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DG.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG.Size = New System.Drawing.Size(963, 448)
        Me.DG.TabIndex = 181
        '
        'Column13
        '
        Me.Column13.FillWeight = 33.3003!
        Me.Column13.HeaderText = ""
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 30
        '
        'Column1
        '
        Me.Column1.FillWeight = 43.08253!
        Me.Column1.HeaderText = "Шифра"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 60
        '
        'Column2
        '
        Me.Column2.FillWeight = 52.66116!
        Me.Column2.HeaderText = "Назив"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 140
        '
        'Column12
        '
        Me.Column12.HeaderText = "Ед. Мера"
        Me.Column12.Name = "Column12"
        Me.Column12.Visible = False
        '
        'Column3
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column3.FillWeight = 62.04042!
        Me.Column3.HeaderText = "Коли чина"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 80
        '
        'Column4
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column4.FillWeight = 71.22449!
        Me.Column4.HeaderText = "Цена без ДДВ"
        Me.Column4.Name = "Column4"
        '
        'Column9
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column9.HeaderText = "Цена со ДДВ"
        Me.Column9.Name = "Column9"
        Me.Column9.Visible = False
        Me.Column9.Width = 75
        '
        'Column5
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column5.FillWeight = 80.21741!
        Me.Column5.HeaderText = "% Рабат"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column6.FillWeight = 89.02318!
        Me.Column6.HeaderText = "ден Рабат"
        Me.Column6.Name = "Column6"
        Me.Column6.Visible = False
        Me.Column6.Width = 65
        '
        'Column20
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column20.FillWeight = 97.64565!
        Me.Column20.HeaderText = "Прод. цена без ДДВ"
        Me.Column20.Name = "Column20"
        Me.Column20.Width = 90
        '
        'Column22
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column22.HeaderText = "Прод. Цена со ДДВ"
        Me.Column22.Name = "Column22"
        Me.Column22.Visible = False
        '
        'Column18
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column18.FillWeight = 106.0887!
        Me.Column18.HeaderText = "Износ без ДДВ"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        Me.Column18.Width = 120
        '
        'Column23
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column23.HeaderText = "Износ со ДДВ"
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        Me.Column23.Visible = False
        Me.Column23.Width = 120
        '
        'Column15
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column15.HeaderText = "ДДВ"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Width = 90
        '
        'Column19
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = False
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column19.HeaderText = "Услуга"
        Me.Column19.Name = "Column19"
        Me.Column19.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column19.Width = 50
        '
        'Column7
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column7.FillWeight = 114.356!
        Me.Column7.HeaderText = "Стапка на ДДВ %"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 80
        '
        'art_Barcode
        '
        Me.art_Barcode.HeaderText = "art_barcode"
        Me.art_Barcode.Name = "art_Barcode"
        Me.art_Barcode.Visible = False
        '
        'art_CmimiFurnizues
        '
        Me.art_CmimiFurnizues.HeaderText = "art_CmimiFurnizues"
        Me.art_CmimiFurnizues.Name = "art_CmimiFurnizues"
        Me.art_CmimiFurnizues.Visible = False
        '
        'Column10
        '
        Me.Column10.HeaderText = "Art Cmimi Furn DDV"
        Me.Column10.Name = "Column10"
        Me.Column10.Visible = False
        '
        'Column8
        '
        Me.Column8.HeaderText = "ARTSherbim"
        Me.Column8.Name = "Column8"
        Me.Column8.Visible = False
        '
        'UltraLabel16
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance18
        Me.UltraLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel16.Location = New System.Drawing.Point(187, 70)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(150, 21)
        Me.UltraLabel16.TabIndex = 180
        Me.UltraLabel16.Text = "F12 - Материјална Картица"
        '
        'o_option
        '
        Me.o_option.Enabled = False
        Me.o_option.ItemOrigin = New System.Drawing.Point(5, 5)
        ValueListItem1.DataValue = Global.Microsoft.VisualBasic.ChrW(80)
        ValueListItem1.DisplayText = "Продажни цени од Каталог на Артикли"
        ValueListItem4.DataValue = Global.Microsoft.VisualBasic.ChrW(65)
        ValueListItem4.DisplayText = "Продажни цени = Просечна Наб. Цена"
        ValueListItem2.DataValue = "FIFO"
        ValueListItem2.DisplayText = "Прва Влезна Прва Излезна ( ФИФО )"
        Me.o_option.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem4, ValueListItem2})
        Me.o_option.Location = New System.Drawing.Point(679, 13)
        Me.o_option.Name = "o_option"
        Me.o_option.Size = New System.Drawing.Size(303, 75)
        Me.o_option.TabIndex = 193
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Snimi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_UslDDV)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Otkazi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_DDV5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_ProdCena)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Pro18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_Marza)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_Naziv)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_DDV18)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_barkod)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Rabat)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_NabCena)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_UslVkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_rbr)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Pro5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.A_sifra)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel13)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel16)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel14)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel12)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel11)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel15)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Print)
        Me.UltraPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 558)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(992, 133)
        Me.UltraPanel1.TabIndex = 194
        '
        'Mat_Trebuvanje_Stavki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 691)
        Me.ControlBox = False
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.o_option)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.txt_Faktura_BR)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel32)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.txt_Pr1_Emri)
        Me.Controls.Add(Me.cmb_DataOD)
        Me.Controls.Add(Me.txt_PR1_konto)
        Me.Controls.Add(Me.txt_Kup_Emri)
        Me.Controls.Add(Me.txt_Kup_Konto)
        Me.Controls.Add(Me.txt_Usluga_Konto)
        Me.Controls.Add(Me.txt_Br_Dok)
        Me.Controls.Add(Me.DG)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Mat_Trebuvanje_Stavki"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Требување"
        CType(Me.A_ProdCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Marza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Naziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_barkod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_NabCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_rbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Faktura_BR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DataOD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Pro5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_UslVkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_DDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Pro18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_DDV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_UslDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kup_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Kup_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Usluga_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Br_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.o_option, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub


End Class
