<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Plt_Firma
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
     Private Sub InitializeComponent()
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_edb = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_matbr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_naziv = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_adresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_adresabr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_posta = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_grad = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_tel = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_faks = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.T_kontakt = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_vidObvrz = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.c_opstina = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.c_povbr = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_TelKontakt = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_email = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.c_OznakaZO = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.t_sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_Vcitaj = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_NovUpis = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Brisi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        Me.t_baza = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.DG = New Jalvelix.EnterAsTabDataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.t_z1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_z2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_z4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_z3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Dod_Neto = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.t_edb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_matbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_naziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_adresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_adresabr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_posta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_grad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_faks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_kontakt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_vidObvrz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_opstina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_povbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_TelKontakt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_email, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_OznakaZO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.t_baza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_z1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_z2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_z4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_z3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Dod_Neto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.Location = New System.Drawing.Point(382, 12)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(91, 23)
        Me.UltraLabel1.TabIndex = 1
        Me.UltraLabel1.Text = "Шифра :"
        '
        'UltraLabel2
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance2
        Me.UltraLabel2.Location = New System.Drawing.Point(382, 41)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel2.TabIndex = 1
        Me.UltraLabel2.Text = "Даночен бр. :"
        '
        'UltraLabel3
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance3
        Me.UltraLabel3.Location = New System.Drawing.Point(705, 41)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(100, 24)
        Me.UltraLabel3.TabIndex = 1
        Me.UltraLabel3.Text = "Матичен бр. :"
        '
        't_edb
        '
        Me.t_edb.Location = New System.Drawing.Point(479, 41)
        Me.t_edb.Name = "t_edb"
        Me.t_edb.Size = New System.Drawing.Size(199, 24)
        Me.t_edb.TabIndex = 1
        '
        't_matbr
        '
        Me.t_matbr.Location = New System.Drawing.Point(811, 42)
        Me.t_matbr.Name = "t_matbr"
        Me.t_matbr.Size = New System.Drawing.Size(142, 24)
        Me.t_matbr.TabIndex = 2
        '
        'UltraLabel4
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance4
        Me.UltraLabel4.Location = New System.Drawing.Point(382, 71)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel4.TabIndex = 1
        Me.UltraLabel4.Text = "Назив :"
        '
        't_naziv
        '
        Me.t_naziv.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_naziv.Location = New System.Drawing.Point(479, 71)
        Me.t_naziv.Name = "t_naziv"
        Me.t_naziv.Size = New System.Drawing.Size(474, 24)
        Me.t_naziv.TabIndex = 3
        '
        'UltraLabel6
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance5
        Me.UltraLabel6.Location = New System.Drawing.Point(382, 101)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel6.TabIndex = 1
        Me.UltraLabel6.Text = "Адреса :"
        '
        'UltraLabel7
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance6
        Me.UltraLabel7.Location = New System.Drawing.Point(811, 101)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(48, 24)
        Me.UltraLabel7.TabIndex = 1
        Me.UltraLabel7.Text = "Бр. :"
        '
        't_adresa
        '
        Me.t_adresa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_adresa.Location = New System.Drawing.Point(479, 101)
        Me.t_adresa.Name = "t_adresa"
        Me.t_adresa.Size = New System.Drawing.Size(326, 24)
        Me.t_adresa.TabIndex = 4
        '
        't_adresabr
        '
        Me.t_adresabr.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_adresabr.Location = New System.Drawing.Point(865, 102)
        Me.t_adresabr.Name = "t_adresabr"
        Me.t_adresabr.Size = New System.Drawing.Size(88, 24)
        Me.t_adresabr.TabIndex = 5
        '
        'UltraLabel8
        '
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance7
        Me.UltraLabel8.Location = New System.Drawing.Point(382, 131)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel8.TabIndex = 1
        Me.UltraLabel8.Text = "Пошта :"
        '
        't_posta
        '
        Me.t_posta.Location = New System.Drawing.Point(479, 131)
        Me.t_posta.Name = "t_posta"
        Me.t_posta.Size = New System.Drawing.Size(120, 24)
        Me.t_posta.TabIndex = 6
        '
        'UltraLabel10
        '
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance8
        Me.UltraLabel10.Location = New System.Drawing.Point(381, 161)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(92, 24)
        Me.UltraLabel10.TabIndex = 1
        Me.UltraLabel10.Text = "Насел. место:"
        '
        'UltraLabel11
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance9
        Me.UltraLabel11.Location = New System.Drawing.Point(672, 161)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(112, 24)
        Me.UltraLabel11.TabIndex = 1
        Me.UltraLabel11.Text = "Повикување бр :"
        '
        't_grad
        '
        Me.t_grad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_grad.Location = New System.Drawing.Point(479, 161)
        Me.t_grad.Name = "t_grad"
        Me.t_grad.Size = New System.Drawing.Size(170, 24)
        Me.t_grad.TabIndex = 7
        '
        'UltraLabel12
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance10
        Me.UltraLabel12.Location = New System.Drawing.Point(382, 191)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel12.TabIndex = 1
        Me.UltraLabel12.Text = "Телефон :"
        '
        'UltraLabel13
        '
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance11
        Me.UltraLabel13.Location = New System.Drawing.Point(702, 191)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(82, 24)
        Me.UltraLabel13.TabIndex = 1
        Me.UltraLabel13.Text = "Факс  :"
        '
        't_tel
        '
        Me.t_tel.Location = New System.Drawing.Point(479, 191)
        Me.t_tel.Name = "t_tel"
        Me.t_tel.Size = New System.Drawing.Size(199, 24)
        Me.t_tel.TabIndex = 9
        '
        't_faks
        '
        Me.t_faks.Location = New System.Drawing.Point(790, 192)
        Me.t_faks.Name = "t_faks"
        Me.t_faks.Size = New System.Drawing.Size(163, 24)
        Me.t_faks.TabIndex = 10
        '
        'UltraLabel14
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance12
        Me.UltraLabel14.Location = New System.Drawing.Point(382, 295)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(137, 24)
        Me.UltraLabel14.TabIndex = 1
        Me.UltraLabel14.Text = "Шифра на општина :"
        '
        'UltraLabel21
        '
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance13
        Me.UltraLabel21.Location = New System.Drawing.Point(381, 359)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(137, 24)
        Me.UltraLabel21.TabIndex = 1
        Me.UltraLabel21.Text = "Ознака за ЗО :"
        '
        'UltraLabel23
        '
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel23.Appearance = Appearance14
        Me.UltraLabel23.Location = New System.Drawing.Point(383, 455)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel23.TabIndex = 1
        Me.UltraLabel23.Text = "Контакт лице :"
        '
        'T_kontakt
        '
        Me.T_kontakt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T_kontakt.Location = New System.Drawing.Point(525, 455)
        Me.T_kontakt.Name = "T_kontakt"
        Me.T_kontakt.Size = New System.Drawing.Size(199, 24)
        Me.T_kontakt.TabIndex = 15
        '
        'UltraLabel16
        '
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance15
        Me.UltraLabel16.Location = New System.Drawing.Point(382, 327)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel16.TabIndex = 1
        Me.UltraLabel16.Text = "Вид Обврзник :"
        '
        'c_vidObvrz
        '
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_vidObvrz.DisplayLayout.Appearance = Appearance16
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.c_vidObvrz.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.c_vidObvrz.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_vidObvrz.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.c_vidObvrz.DisplayLayout.GroupByBox.Appearance = Appearance17
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_vidObvrz.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance18
        Me.c_vidObvrz.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance19.BackColor2 = System.Drawing.SystemColors.Control
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_vidObvrz.DisplayLayout.GroupByBox.PromptAppearance = Appearance19
        Me.c_vidObvrz.DisplayLayout.MaxColScrollRegions = 1
        Me.c_vidObvrz.DisplayLayout.MaxRowScrollRegions = 1
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_vidObvrz.DisplayLayout.Override.ActiveCellAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.SystemColors.Highlight
        Appearance21.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_vidObvrz.DisplayLayout.Override.ActiveRowAppearance = Appearance21
        Me.c_vidObvrz.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_vidObvrz.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Me.c_vidObvrz.DisplayLayout.Override.CardAreaAppearance = Appearance22
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Appearance23.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_vidObvrz.DisplayLayout.Override.CellAppearance = Appearance23
        Me.c_vidObvrz.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_vidObvrz.DisplayLayout.Override.CellPadding = 0
        Appearance24.BackColor = System.Drawing.SystemColors.Control
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.c_vidObvrz.DisplayLayout.Override.GroupByRowAppearance = Appearance24
        Appearance25.TextHAlignAsString = "Left"
        Me.c_vidObvrz.DisplayLayout.Override.HeaderAppearance = Appearance25
        Me.c_vidObvrz.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_vidObvrz.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.BorderColor = System.Drawing.Color.Silver
        Me.c_vidObvrz.DisplayLayout.Override.RowAppearance = Appearance26
        Me.c_vidObvrz.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_vidObvrz.DisplayLayout.Override.TemplateAddRowAppearance = Appearance27
        Me.c_vidObvrz.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_vidObvrz.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_vidObvrz.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_vidObvrz.Location = New System.Drawing.Point(524, 327)
        Me.c_vidObvrz.Margin = New System.Windows.Forms.Padding(4)
        Me.c_vidObvrz.Name = "c_vidObvrz"
        Me.c_vidObvrz.Size = New System.Drawing.Size(428, 25)
        Me.c_vidObvrz.TabIndex = 12
        '
        'c_opstina
        '
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_opstina.DisplayLayout.Appearance = Appearance28
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.c_opstina.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.c_opstina.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_opstina.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance29.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance29.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance29.BorderColor = System.Drawing.SystemColors.Window
        Me.c_opstina.DisplayLayout.GroupByBox.Appearance = Appearance29
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_opstina.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance30
        Me.c_opstina.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance31.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance31.BackColor2 = System.Drawing.SystemColors.Control
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance31.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_opstina.DisplayLayout.GroupByBox.PromptAppearance = Appearance31
        Me.c_opstina.DisplayLayout.MaxColScrollRegions = 1
        Me.c_opstina.DisplayLayout.MaxRowScrollRegions = 1
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Appearance32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_opstina.DisplayLayout.Override.ActiveCellAppearance = Appearance32
        Appearance33.BackColor = System.Drawing.SystemColors.Highlight
        Appearance33.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_opstina.DisplayLayout.Override.ActiveRowAppearance = Appearance33
        Me.c_opstina.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_opstina.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Me.c_opstina.DisplayLayout.Override.CardAreaAppearance = Appearance34
        Appearance35.BorderColor = System.Drawing.Color.Silver
        Appearance35.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_opstina.DisplayLayout.Override.CellAppearance = Appearance35
        Me.c_opstina.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_opstina.DisplayLayout.Override.CellPadding = 0
        Appearance36.BackColor = System.Drawing.SystemColors.Control
        Appearance36.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance36.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance36.BorderColor = System.Drawing.SystemColors.Window
        Me.c_opstina.DisplayLayout.Override.GroupByRowAppearance = Appearance36
        Appearance37.TextHAlignAsString = "Left"
        Me.c_opstina.DisplayLayout.Override.HeaderAppearance = Appearance37
        Me.c_opstina.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_opstina.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.BorderColor = System.Drawing.Color.Silver
        Me.c_opstina.DisplayLayout.Override.RowAppearance = Appearance38
        Me.c_opstina.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance39.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_opstina.DisplayLayout.Override.TemplateAddRowAppearance = Appearance39
        Me.c_opstina.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_opstina.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_opstina.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_opstina.Location = New System.Drawing.Point(524, 294)
        Me.c_opstina.Margin = New System.Windows.Forms.Padding(4)
        Me.c_opstina.Name = "c_opstina"
        Me.c_opstina.Size = New System.Drawing.Size(428, 25)
        Me.c_opstina.TabIndex = 11
        '
        'c_povbr
        '
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Appearance40.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_povbr.DisplayLayout.Appearance = Appearance40
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.c_povbr.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.c_povbr.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_povbr.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance41.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance41.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance41.BorderColor = System.Drawing.SystemColors.Window
        Me.c_povbr.DisplayLayout.GroupByBox.Appearance = Appearance41
        Appearance42.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_povbr.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance42
        Me.c_povbr.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance43.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance43.BackColor2 = System.Drawing.SystemColors.Control
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance43.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_povbr.DisplayLayout.GroupByBox.PromptAppearance = Appearance43
        Me.c_povbr.DisplayLayout.MaxColScrollRegions = 1
        Me.c_povbr.DisplayLayout.MaxRowScrollRegions = 1
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_povbr.DisplayLayout.Override.ActiveCellAppearance = Appearance44
        Appearance45.BackColor = System.Drawing.SystemColors.Highlight
        Appearance45.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_povbr.DisplayLayout.Override.ActiveRowAppearance = Appearance45
        Me.c_povbr.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_povbr.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance46.BackColor = System.Drawing.SystemColors.Window
        Me.c_povbr.DisplayLayout.Override.CardAreaAppearance = Appearance46
        Appearance47.BorderColor = System.Drawing.Color.Silver
        Appearance47.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_povbr.DisplayLayout.Override.CellAppearance = Appearance47
        Me.c_povbr.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_povbr.DisplayLayout.Override.CellPadding = 0
        Appearance48.BackColor = System.Drawing.SystemColors.Control
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        Me.c_povbr.DisplayLayout.Override.GroupByRowAppearance = Appearance48
        Appearance49.TextHAlignAsString = "Left"
        Me.c_povbr.DisplayLayout.Override.HeaderAppearance = Appearance49
        Me.c_povbr.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_povbr.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.BorderColor = System.Drawing.Color.Silver
        Me.c_povbr.DisplayLayout.Override.RowAppearance = Appearance50
        Me.c_povbr.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance51.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_povbr.DisplayLayout.Override.TemplateAddRowAppearance = Appearance51
        Me.c_povbr.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_povbr.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_povbr.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_povbr.Location = New System.Drawing.Point(790, 161)
        Me.c_povbr.Margin = New System.Windows.Forms.Padding(4)
        Me.c_povbr.Name = "c_povbr"
        Me.c_povbr.Size = New System.Drawing.Size(163, 25)
        Me.c_povbr.TabIndex = 8
        '
        'UltraLabel17
        '
        Appearance52.TextHAlignAsString = "Right"
        Appearance52.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance52
        Me.UltraLabel17.Location = New System.Drawing.Point(383, 485)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel17.TabIndex = 1
        Me.UltraLabel17.Text = "Телефон :"
        '
        't_TelKontakt
        '
        Me.t_TelKontakt.Location = New System.Drawing.Point(525, 485)
        Me.t_TelKontakt.Name = "t_TelKontakt"
        Me.t_TelKontakt.Size = New System.Drawing.Size(199, 24)
        Me.t_TelKontakt.TabIndex = 16
        '
        'UltraLabel18
        '
        Appearance53.TextHAlignAsString = "Right"
        Appearance53.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance53
        Me.UltraLabel18.Location = New System.Drawing.Point(383, 515)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel18.TabIndex = 1
        Me.UltraLabel18.Text = "Е-маил :"
        '
        't_email
        '
        Me.t_email.Location = New System.Drawing.Point(525, 515)
        Me.t_email.Name = "t_email"
        Me.t_email.Size = New System.Drawing.Size(199, 24)
        Me.t_email.TabIndex = 17
        '
        'c_OznakaZO
        '
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_OznakaZO.DisplayLayout.Appearance = Appearance54
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn12.Header.VisiblePosition = 2
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.c_OznakaZO.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.c_OznakaZO.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_OznakaZO.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance55.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        Me.c_OznakaZO.DisplayLayout.GroupByBox.Appearance = Appearance55
        Appearance56.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_OznakaZO.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance56
        Me.c_OznakaZO.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance57.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance57.BackColor2 = System.Drawing.SystemColors.Control
        Appearance57.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance57.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_OznakaZO.DisplayLayout.GroupByBox.PromptAppearance = Appearance57
        Me.c_OznakaZO.DisplayLayout.MaxColScrollRegions = 1
        Me.c_OznakaZO.DisplayLayout.MaxRowScrollRegions = 1
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        Appearance58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_OznakaZO.DisplayLayout.Override.ActiveCellAppearance = Appearance58
        Appearance59.BackColor = System.Drawing.SystemColors.Highlight
        Appearance59.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_OznakaZO.DisplayLayout.Override.ActiveRowAppearance = Appearance59
        Me.c_OznakaZO.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_OznakaZO.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance60.BackColor = System.Drawing.SystemColors.Window
        Me.c_OznakaZO.DisplayLayout.Override.CardAreaAppearance = Appearance60
        Appearance61.BorderColor = System.Drawing.Color.Silver
        Appearance61.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_OznakaZO.DisplayLayout.Override.CellAppearance = Appearance61
        Me.c_OznakaZO.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_OznakaZO.DisplayLayout.Override.CellPadding = 0
        Appearance62.BackColor = System.Drawing.SystemColors.Control
        Appearance62.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance62.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance62.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance62.BorderColor = System.Drawing.SystemColors.Window
        Me.c_OznakaZO.DisplayLayout.Override.GroupByRowAppearance = Appearance62
        Appearance63.TextHAlignAsString = "Left"
        Me.c_OznakaZO.DisplayLayout.Override.HeaderAppearance = Appearance63
        Me.c_OznakaZO.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_OznakaZO.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance64.BackColor = System.Drawing.SystemColors.Window
        Appearance64.BorderColor = System.Drawing.Color.Silver
        Me.c_OznakaZO.DisplayLayout.Override.RowAppearance = Appearance64
        Me.c_OznakaZO.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance65.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_OznakaZO.DisplayLayout.Override.TemplateAddRowAppearance = Appearance65
        Me.c_OznakaZO.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_OznakaZO.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_OznakaZO.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_OznakaZO.Location = New System.Drawing.Point(524, 357)
        Me.c_OznakaZO.Margin = New System.Windows.Forms.Padding(4)
        Me.c_OznakaZO.Name = "c_OznakaZO"
        Me.c_OznakaZO.Size = New System.Drawing.Size(428, 25)
        Me.c_OznakaZO.TabIndex = 13
        '
        't_sifra
        '
        Me.t_sifra.Location = New System.Drawing.Point(479, 12)
        Me.t_sifra.Name = "t_sifra"
        Me.t_sifra.ReadOnly = True
        Me.t_sifra.Size = New System.Drawing.Size(56, 24)
        Me.t_sifra.TabIndex = 0
        Me.t_sifra.TabStop = False
        '
        'UltraLabel20
        '
        Appearance66.TextHAlignAsString = "Right"
        Appearance66.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance66
        Me.UltraLabel20.Location = New System.Drawing.Point(730, 485)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel20.TabIndex = 1
        Me.UltraLabel20.Text = "*"
        '
        'UltraLabel22
        '
        Appearance67.TextHAlignAsString = "Right"
        Appearance67.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance67
        Me.UltraLabel22.Location = New System.Drawing.Point(730, 455)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel22.TabIndex = 1
        Me.UltraLabel22.Text = "*"
        '
        'UltraLabel24
        '
        Appearance68.TextHAlignAsString = "Right"
        Appearance68.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance68
        Me.UltraLabel24.Location = New System.Drawing.Point(730, 425)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel24.TabIndex = 1
        Me.UltraLabel24.Text = "*"
        '
        'UltraLabel25
        '
        Appearance69.TextHAlignAsString = "Right"
        Appearance69.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance69
        Me.UltraLabel25.Location = New System.Drawing.Point(956, 354)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel25.TabIndex = 1
        Me.UltraLabel25.Text = "*"
        '
        'UltraLabel26
        '
        Appearance70.TextHAlignAsString = "Right"
        Appearance70.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance70
        Me.UltraLabel26.Location = New System.Drawing.Point(956, 324)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel26.TabIndex = 1
        Me.UltraLabel26.Text = "*"
        '
        'UltraLabel27
        '
        Appearance71.TextHAlignAsString = "Right"
        Appearance71.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance71
        Me.UltraLabel27.Location = New System.Drawing.Point(959, 295)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel27.TabIndex = 1
        Me.UltraLabel27.Text = "*"
        '
        'UltraLabel29
        '
        Appearance72.TextHAlignAsString = "Right"
        Appearance72.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance72
        Me.UltraLabel29.Location = New System.Drawing.Point(684, 193)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel29.TabIndex = 1
        Me.UltraLabel29.Text = "*"
        '
        'UltraLabel28
        '
        Appearance73.TextHAlignAsString = "Right"
        Appearance73.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance73
        Me.UltraLabel28.Location = New System.Drawing.Point(654, 162)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel28.TabIndex = 1
        Me.UltraLabel28.Text = "*"
        '
        'UltraLabel30
        '
        Appearance74.TextHAlignAsString = "Right"
        Appearance74.TextVAlignAsString = "Middle"
        Me.UltraLabel30.Appearance = Appearance74
        Me.UltraLabel30.Location = New System.Drawing.Point(956, 162)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel30.TabIndex = 1
        Me.UltraLabel30.Text = "*"
        '
        'UltraLabel32
        '
        Appearance75.TextHAlignAsString = "Right"
        Appearance75.TextVAlignAsString = "Middle"
        Me.UltraLabel32.Appearance = Appearance75
        Me.UltraLabel32.Location = New System.Drawing.Point(605, 133)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel32.TabIndex = 1
        Me.UltraLabel32.Text = "*"
        '
        'UltraLabel33
        '
        Appearance76.TextHAlignAsString = "Right"
        Appearance76.TextVAlignAsString = "Middle"
        Me.UltraLabel33.Appearance = Appearance76
        Me.UltraLabel33.Location = New System.Drawing.Point(956, 72)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel33.TabIndex = 1
        Me.UltraLabel33.Text = "*"
        '
        'UltraLabel34
        '
        Appearance77.TextHAlignAsString = "Right"
        Appearance77.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance77
        Me.UltraLabel34.Location = New System.Drawing.Point(956, 43)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel34.TabIndex = 1
        Me.UltraLabel34.Text = "*"
        '
        'UltraLabel35
        '
        Appearance78.TextHAlignAsString = "Right"
        Appearance78.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance78
        Me.UltraLabel35.Location = New System.Drawing.Point(684, 43)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(12, 24)
        Me.UltraLabel35.TabIndex = 1
        Me.UltraLabel35.Text = "*"
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel19)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(748, 425)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(204, 84)
        Me.UltraGroupBox1.TabIndex = 27
        Me.UltraGroupBox1.Text = "Внимание !!"
        '
        'UltraLabel19
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance79
        Me.UltraLabel19.Location = New System.Drawing.Point(6, 22)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(192, 56)
        Me.UltraLabel19.TabIndex = 1
        Me.UltraLabel19.Text = "Полињата со ( * ) се Обврзани и се пренесуваат во МПИН"
        '
        'btn_Vcitaj
        '
        Me.btn_Vcitaj.Location = New System.Drawing.Point(811, 10)
        Me.btn_Vcitaj.Name = "btn_Vcitaj"
        Me.btn_Vcitaj.Size = New System.Drawing.Size(142, 25)
        Me.btn_Vcitaj.TabIndex = 22
        Me.btn_Vcitaj.Text = "Вчитај постоечки"
        '
        'btn_Snimi
        '
        Appearance80.Image = My.Resources.Resources.F9_incizo_24
        Me.btn_Snimi.Appearance = Appearance80
        Me.btn_Snimi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_Snimi.Location = New System.Drawing.Point(618, 549)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(106, 43)
        Me.btn_Snimi.TabIndex = 18
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_NovUpis
        '
        Me.btn_NovUpis.Location = New System.Drawing.Point(730, 549)
        Me.btn_NovUpis.Name = "btn_NovUpis"
        Me.btn_NovUpis.Size = New System.Drawing.Size(106, 43)
        Me.btn_NovUpis.TabIndex = 19
        Me.btn_NovUpis.Text = "Нов Упис"
        '
        'btn_Brisi
        '
        Me.btn_Brisi.Location = New System.Drawing.Point(847, 549)
        Me.btn_Brisi.Name = "btn_Brisi"
        Me.btn_Brisi.Size = New System.Drawing.Size(106, 43)
        Me.btn_Brisi.TabIndex = 20
        Me.btn_Brisi.Text = "Бриши"
        '
        'btn_izlez
        '
        Appearance81.Image = My.Resources.Resources.Close_24
        Me.btn_izlez.Appearance = Appearance81
        Me.btn_izlez.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_izlez.Location = New System.Drawing.Point(383, 549)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(106, 43)
        Me.btn_izlez.TabIndex = 21
        Me.btn_izlez.Text = "Излез"
        '
        't_baza
        '
        Me.t_baza.Location = New System.Drawing.Point(525, 389)
        Me.t_baza.Name = "t_baza"
        Me.t_baza.Size = New System.Drawing.Size(199, 24)
        Me.t_baza.TabIndex = 14
        '
        'UltraLabel5
        '
        Appearance82.TextHAlignAsString = "Right"
        Appearance82.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance82
        Me.UltraLabel5.Location = New System.Drawing.Point(381, 389)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(137, 24)
        Me.UltraLabel5.TabIndex = 1
        Me.UltraLabel5.Text = "Датабаза :"
        '
        'DG
        '
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column1, Me.Column2})
        Me.DG.Location = New System.Drawing.Point(12, 12)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(364, 580)
        Me.DG.TabIndex = 0
        '
        'Column3
        '
        Me.Column3.HeaderText = "ИД"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 40
        '
        'Column1
        '
        Me.Column1.HeaderText = "Име на Субјект"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 364
        '
        'Column2
        '
        Me.Column2.HeaderText = "База"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        't_z1
        '
        Me.t_z1.Location = New System.Drawing.Point(525, 229)
        Me.t_z1.MaxLength = 15
        Me.t_z1.Name = "t_z1"
        Me.t_z1.Size = New System.Drawing.Size(141, 24)
        Me.t_z1.TabIndex = 28
        '
        't_z2
        '
        Me.t_z2.Location = New System.Drawing.Point(525, 259)
        Me.t_z2.MaxLength = 15
        Me.t_z2.Name = "t_z2"
        Me.t_z2.Size = New System.Drawing.Size(141, 24)
        Me.t_z2.TabIndex = 28
        '
        'UltraLabel9
        '
        Appearance83.TextHAlignAsString = "Right"
        Appearance83.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance83
        Me.UltraLabel9.Location = New System.Drawing.Point(383, 230)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(137, 24)
        Me.UltraLabel9.TabIndex = 1
        Me.UltraLabel9.Text = "Жиро С-та 1 :"
        '
        'UltraLabel15
        '
        Appearance84.TextHAlignAsString = "Right"
        Appearance84.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance84
        Me.UltraLabel15.Location = New System.Drawing.Point(383, 260)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(137, 24)
        Me.UltraLabel15.TabIndex = 1
        Me.UltraLabel15.Text = "Жиро С-та 2 :"
        '
        't_z4
        '
        Me.t_z4.Location = New System.Drawing.Point(812, 258)
        Me.t_z4.MaxLength = 15
        Me.t_z4.Name = "t_z4"
        Me.t_z4.Size = New System.Drawing.Size(141, 24)
        Me.t_z4.TabIndex = 31
        '
        't_z3
        '
        Me.t_z3.Location = New System.Drawing.Point(812, 228)
        Me.t_z3.MaxLength = 15
        Me.t_z3.Name = "t_z3"
        Me.t_z3.Size = New System.Drawing.Size(141, 24)
        Me.t_z3.TabIndex = 32
        '
        'UltraLabel31
        '
        Appearance85.TextHAlignAsString = "Right"
        Appearance85.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance85
        Me.UltraLabel31.Location = New System.Drawing.Point(670, 259)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(137, 24)
        Me.UltraLabel31.TabIndex = 29
        Me.UltraLabel31.Text = "Жиро С-та 4 :"
        '
        'UltraLabel36
        '
        Appearance86.TextHAlignAsString = "Right"
        Appearance86.TextVAlignAsString = "Middle"
        Me.UltraLabel36.Appearance = Appearance86
        Me.UltraLabel36.Location = New System.Drawing.Point(670, 229)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(137, 24)
        Me.UltraLabel36.TabIndex = 30
        Me.UltraLabel36.Text = "Жиро С-та 3 :"
        '
        'cmb_Dod_Neto
        '
        ValueListItem1.DataValue = CType(0, Byte)
        ValueListItem1.DisplayText = "Според Ефективно Нето"
        ValueListItem2.DataValue = CType(1, Byte)
        ValueListItem2.DisplayText = "Според Нето Договор"
        Me.cmb_Dod_Neto.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.cmb_Dod_Neto.Location = New System.Drawing.Point(525, 424)
        Me.cmb_Dod_Neto.Name = "cmb_Dod_Neto"
        Me.cmb_Dod_Neto.Size = New System.Drawing.Size(199, 24)
        Me.cmb_Dod_Neto.TabIndex = 33
        '
        'UltraLabel37
        '
        Appearance87.TextHAlignAsString = "Right"
        Appearance87.TextVAlignAsString = "Middle"
        Me.UltraLabel37.Appearance = Appearance87
        Me.UltraLabel37.Location = New System.Drawing.Point(381, 424)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(137, 24)
        Me.UltraLabel37.TabIndex = 1
        Me.UltraLabel37.Text = "Додатоци на нето :"
        '
        'Plt_Firma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(980, 604)
        Me.Controls.Add(Me.cmb_Dod_Neto)
        Me.Controls.Add(Me.t_z4)
        Me.Controls.Add(Me.t_z3)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.UltraLabel36)
        Me.Controls.Add(Me.t_z2)
        Me.Controls.Add(Me.t_z1)
        Me.Controls.Add(Me.btn_Brisi)
        Me.Controls.Add(Me.btn_NovUpis)
        Me.Controls.Add(Me.btn_izlez)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Vcitaj)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.c_povbr)
        Me.Controls.Add(Me.c_opstina)
        Me.Controls.Add(Me.c_OznakaZO)
        Me.Controls.Add(Me.c_vidObvrz)
        Me.Controls.Add(Me.t_faks)
        Me.Controls.Add(Me.t_adresabr)
        Me.Controls.Add(Me.t_matbr)
        Me.Controls.Add(Me.t_email)
        Me.Controls.Add(Me.t_TelKontakt)
        Me.Controls.Add(Me.UltraLabel18)
        Me.Controls.Add(Me.T_kontakt)
        Me.Controls.Add(Me.UltraLabel17)
        Me.Controls.Add(Me.UltraLabel23)
        Me.Controls.Add(Me.t_tel)
        Me.Controls.Add(Me.UltraLabel37)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel21)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.t_grad)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.t_posta)
        Me.Controls.Add(Me.UltraLabel35)
        Me.Controls.Add(Me.UltraLabel34)
        Me.Controls.Add(Me.UltraLabel33)
        Me.Controls.Add(Me.UltraLabel32)
        Me.Controls.Add(Me.UltraLabel30)
        Me.Controls.Add(Me.UltraLabel28)
        Me.Controls.Add(Me.UltraLabel29)
        Me.Controls.Add(Me.UltraLabel27)
        Me.Controls.Add(Me.UltraLabel26)
        Me.Controls.Add(Me.UltraLabel25)
        Me.Controls.Add(Me.UltraLabel24)
        Me.Controls.Add(Me.UltraLabel22)
        Me.Controls.Add(Me.UltraLabel20)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.t_adresa)
        Me.Controls.Add(Me.UltraLabel12)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.t_naziv)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.t_sifra)
        Me.Controls.Add(Me.t_baza)
        Me.Controls.Add(Me.t_edb)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.DG)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Plt_Firma"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Податоци за Претпријатието"
        CType(Me.t_edb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_matbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_naziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_adresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_adresabr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_posta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_grad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_faks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_kontakt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_vidObvrz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_opstina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_povbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_TelKontakt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_email, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_OznakaZO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        CType(Me.t_baza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_z1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_z2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_z4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_z3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Dod_Neto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
