<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plt_Vraboteni_Pres_det
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand12 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand14 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.T_sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.t_deled = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.t_Ime = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.t_prezime = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.t_embg = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel
        Me.t_Smetka = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.t_deponent = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.C_opstina = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.c_DataVrabot = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.c_dataPrest = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.c_VidStaz = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.c_VidRabOdnosDO = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.lbl_proc = New Infragistics.Win.Misc.UltraLabel
        Me.c_VrstaDejnost = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel
        Me.t_Neto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.t_Bruto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.t_Hranarina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.t_Odbitoci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel
        Me.t_Drugo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel
        Me.c_pddDatumDo = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.c_pddOrgan = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel
        Me.c_BolDataOD = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.c_BolDataDO = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel
        Me.C_BolOrgan = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton
        Me.C_vidRabOdnos = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel
        Me.t_stazGod = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.t_StazMeseci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.t_procent = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.c_oznakaZO = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel
        Me.chk_Pres_OD_Bruto = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        CType(Me.T_sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_deled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Ime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_prezime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_embg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Smetka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_deponent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_opstina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_VidStaz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_VrstaDejnost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Neto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Bruto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Hranarina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Odbitoci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Drugo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_pddOrgan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_BolOrgan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_vidRabOdnos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_stazGod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_StazMeseci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_procent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_oznakaZO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Pres_OD_Bruto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel3
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance1
        Me.UltraLabel3.Location = New System.Drawing.Point(13, 21)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel3.TabIndex = 1
        Me.UltraLabel3.Text = "Шифра :"
        '
        'T_sifra
        '
        Me.T_sifra.Location = New System.Drawing.Point(146, 21)
        Me.T_sifra.Name = "T_sifra"
        Me.T_sifra.ReadOnly = True
        Me.T_sifra.Size = New System.Drawing.Size(80, 24)
        Me.T_sifra.TabIndex = 3
        Me.T_sifra.TabStop = False
        '
        'UltraLabel2
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance2
        Me.UltraLabel2.Location = New System.Drawing.Point(242, 21)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel2.TabIndex = 1
        Me.UltraLabel2.Text = "Дел. Единица :"
        '
        't_deled
        '
        Me.t_deled.Location = New System.Drawing.Point(375, 21)
        Me.t_deled.MaxLength = 3
        Me.t_deled.Name = "t_deled"
        Me.t_deled.Size = New System.Drawing.Size(49, 24)
        Me.t_deled.TabIndex = 0
        Me.t_deled.Text = "00"
        '
        'UltraLabel4
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance3
        Me.UltraLabel4.Location = New System.Drawing.Point(13, 51)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel4.TabIndex = 1
        Me.UltraLabel4.Text = "Име :"
        '
        't_Ime
        '
        Me.t_Ime.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_Ime.Location = New System.Drawing.Point(146, 51)
        Me.t_Ime.MaxLength = 30
        Me.t_Ime.Name = "t_Ime"
        Me.t_Ime.Size = New System.Drawing.Size(155, 24)
        Me.t_Ime.TabIndex = 1
        '
        'UltraLabel5
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance4
        Me.UltraLabel5.Location = New System.Drawing.Point(339, 51)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel5.TabIndex = 1
        Me.UltraLabel5.Text = "Презиме :"
        '
        't_prezime
        '
        Me.t_prezime.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_prezime.Location = New System.Drawing.Point(472, 51)
        Me.t_prezime.MaxLength = 30
        Me.t_prezime.Name = "t_prezime"
        Me.t_prezime.Size = New System.Drawing.Size(155, 24)
        Me.t_prezime.TabIndex = 2
        '
        'UltraLabel6
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance5
        Me.UltraLabel6.Location = New System.Drawing.Point(13, 81)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel6.TabIndex = 1
        Me.UltraLabel6.Text = "ЕМБГ :"
        '
        't_embg
        '
        Me.t_embg.Location = New System.Drawing.Point(146, 81)
        Me.t_embg.MaxLength = 13
        Me.t_embg.Name = "t_embg"
        Me.t_embg.Size = New System.Drawing.Size(155, 24)
        Me.t_embg.TabIndex = 3
        '
        'UltraLabel11
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance6
        Me.UltraLabel11.Location = New System.Drawing.Point(338, 81)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel11.TabIndex = 1
        Me.UltraLabel11.Text = "Општина :"
        '
        'UltraLabel16
        '
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance7
        Me.UltraLabel16.Location = New System.Drawing.Point(14, 110)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel16.TabIndex = 1
        Me.UltraLabel16.Text = "Датум на Вработ. :"
        '
        'UltraLabel17
        '
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance8
        Me.UltraLabel17.Location = New System.Drawing.Point(377, 110)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(149, 24)
        Me.UltraLabel17.TabIndex = 1
        Me.UltraLabel17.Text = "Датум на престанок :"
        '
        'UltraLabel18
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance9
        Me.UltraLabel18.Location = New System.Drawing.Point(13, 142)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel18.TabIndex = 1
        Me.UltraLabel18.Text = "Вид на стаж :"
        '
        'UltraLabel20
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance10
        Me.UltraLabel20.Location = New System.Drawing.Point(13, 174)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel20.TabIndex = 1
        Me.UltraLabel20.Text = "Стаж Години :"
        '
        'UltraLabel21
        '
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance11
        Me.UltraLabel21.Location = New System.Drawing.Point(206, 174)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(99, 24)
        Me.UltraLabel21.TabIndex = 1
        Me.UltraLabel21.Text = "Стаж Месеци :"
        '
        'UltraLabel24
        '
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance12
        Me.UltraLabel24.Location = New System.Drawing.Point(13, 205)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel24.TabIndex = 1
        Me.UltraLabel24.Text = "Транс. сметка :"
        '
        'UltraLabel25
        '
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance13
        Me.UltraLabel25.Location = New System.Drawing.Point(376, 205)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(90, 24)
        Me.UltraLabel25.TabIndex = 1
        Me.UltraLabel25.Text = "Депонент :"
        '
        't_Smetka
        '
        Me.t_Smetka.Location = New System.Drawing.Point(146, 205)
        Me.t_Smetka.MaxLength = 15
        Me.t_Smetka.Name = "t_Smetka"
        Me.t_Smetka.Size = New System.Drawing.Size(224, 24)
        Me.t_Smetka.TabIndex = 12
        '
        't_deponent
        '
        Me.t_deponent.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_deponent.Location = New System.Drawing.Point(472, 205)
        Me.t_deponent.Name = "t_deponent"
        Me.t_deponent.Size = New System.Drawing.Size(155, 24)
        Me.t_deponent.TabIndex = 13
        '
        'C_opstina
        '
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.C_opstina.DisplayLayout.Appearance = Appearance14
        UltraGridColumn43.Header.VisiblePosition = 0
        UltraGridColumn44.Header.VisiblePosition = 1
        UltraGridColumn45.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn43, UltraGridColumn44, UltraGridColumn45})
        Me.C_opstina.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.C_opstina.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C_opstina.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        Me.C_opstina.DisplayLayout.GroupByBox.Appearance = Appearance15
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_opstina.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance16
        Me.C_opstina.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance17.BackColor2 = System.Drawing.SystemColors.Control
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_opstina.DisplayLayout.GroupByBox.PromptAppearance = Appearance17
        Me.C_opstina.DisplayLayout.MaxColScrollRegions = 1
        Me.C_opstina.DisplayLayout.MaxRowScrollRegions = 1
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_opstina.DisplayLayout.Override.ActiveCellAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.SystemColors.Highlight
        Appearance19.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.C_opstina.DisplayLayout.Override.ActiveRowAppearance = Appearance19
        Me.C_opstina.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.C_opstina.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Me.C_opstina.DisplayLayout.Override.CardAreaAppearance = Appearance20
        Appearance21.BorderColor = System.Drawing.Color.Silver
        Appearance21.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.C_opstina.DisplayLayout.Override.CellAppearance = Appearance21
        Me.C_opstina.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.C_opstina.DisplayLayout.Override.CellPadding = 0
        Appearance22.BackColor = System.Drawing.SystemColors.Control
        Appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance22.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.BorderColor = System.Drawing.SystemColors.Window
        Me.C_opstina.DisplayLayout.Override.GroupByRowAppearance = Appearance22
        Appearance23.TextHAlignAsString = "Left"
        Me.C_opstina.DisplayLayout.Override.HeaderAppearance = Appearance23
        Me.C_opstina.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.C_opstina.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.Color.Silver
        Me.C_opstina.DisplayLayout.Override.RowAppearance = Appearance24
        Me.C_opstina.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.C_opstina.DisplayLayout.Override.TemplateAddRowAppearance = Appearance25
        Me.C_opstina.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.C_opstina.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.C_opstina.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.C_opstina.Location = New System.Drawing.Point(472, 80)
        Me.C_opstina.Margin = New System.Windows.Forms.Padding(4)
        Me.C_opstina.Name = "C_opstina"
        Me.C_opstina.Size = New System.Drawing.Size(154, 25)
        Me.C_opstina.TabIndex = 4
        '
        'c_DataVrabot
        '
        Me.c_DataVrabot.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.c_DataVrabot.InputMask = "{date}"
        Me.c_DataVrabot.Location = New System.Drawing.Point(146, 110)
        Me.c_DataVrabot.Name = "c_DataVrabot"
        Me.c_DataVrabot.Size = New System.Drawing.Size(95, 22)
        Me.c_DataVrabot.TabIndex = 5
        Me.c_DataVrabot.Text = ".."
        '
        'c_dataPrest
        '
        Me.c_dataPrest.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.c_dataPrest.InputMask = "{date}"
        Me.c_dataPrest.Location = New System.Drawing.Point(533, 112)
        Me.c_dataPrest.Name = "c_dataPrest"
        Me.c_dataPrest.Size = New System.Drawing.Size(95, 22)
        Me.c_dataPrest.TabIndex = 6
        Me.c_dataPrest.Text = ".."
        '
        'c_VidStaz
        '
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_VidStaz.DisplayLayout.Appearance = Appearance26
        UltraGridColumn83.Header.VisiblePosition = 0
        UltraGridColumn84.Header.VisiblePosition = 1
        UltraGridColumn85.Header.VisiblePosition = 2
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn83, UltraGridColumn84, UltraGridColumn85})
        Me.c_VidStaz.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Me.c_VidStaz.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_VidStaz.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance27.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance27.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance27.BorderColor = System.Drawing.SystemColors.Window
        Me.c_VidStaz.DisplayLayout.GroupByBox.Appearance = Appearance27
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_VidStaz.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance28
        Me.c_VidStaz.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance29.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance29.BackColor2 = System.Drawing.SystemColors.Control
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_VidStaz.DisplayLayout.GroupByBox.PromptAppearance = Appearance29
        Me.c_VidStaz.DisplayLayout.MaxColScrollRegions = 1
        Me.c_VidStaz.DisplayLayout.MaxRowScrollRegions = 1
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_VidStaz.DisplayLayout.Override.ActiveCellAppearance = Appearance30
        Appearance31.BackColor = System.Drawing.SystemColors.Highlight
        Appearance31.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_VidStaz.DisplayLayout.Override.ActiveRowAppearance = Appearance31
        Me.c_VidStaz.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_VidStaz.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance32.BackColor = System.Drawing.SystemColors.Window
        Me.c_VidStaz.DisplayLayout.Override.CardAreaAppearance = Appearance32
        Appearance33.BorderColor = System.Drawing.Color.Silver
        Appearance33.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_VidStaz.DisplayLayout.Override.CellAppearance = Appearance33
        Me.c_VidStaz.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.c_VidStaz.DisplayLayout.Override.CellPadding = 0
        Appearance34.BackColor = System.Drawing.SystemColors.Control
        Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance34.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance34.BorderColor = System.Drawing.SystemColors.Window
        Me.c_VidStaz.DisplayLayout.Override.GroupByRowAppearance = Appearance34
        Appearance35.TextHAlignAsString = "Left"
        Me.c_VidStaz.DisplayLayout.Override.HeaderAppearance = Appearance35
        Me.c_VidStaz.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_VidStaz.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance36.BackColor = System.Drawing.SystemColors.Window
        Appearance36.BorderColor = System.Drawing.Color.Silver
        Me.c_VidStaz.DisplayLayout.Override.RowAppearance = Appearance36
        Me.c_VidStaz.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance37.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_VidStaz.DisplayLayout.Override.TemplateAddRowAppearance = Appearance37
        Me.c_VidStaz.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_VidStaz.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_VidStaz.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_VidStaz.Location = New System.Drawing.Point(146, 141)
        Me.c_VidStaz.Margin = New System.Windows.Forms.Padding(4)
        Me.c_VidStaz.Name = "c_VidStaz"
        Me.c_VidStaz.Size = New System.Drawing.Size(374, 25)
        Me.c_VidStaz.TabIndex = 7
        '
        'UltraLabel15
        '
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance38
        Me.UltraLabel15.Location = New System.Drawing.Point(13, 235)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel15.TabIndex = 1
        Me.UltraLabel15.Text = "Вид на раб. однос :"
        '
        'UltraLabel19
        '
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance39
        Me.UltraLabel19.Location = New System.Drawing.Point(455, 235)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(71, 24)
        Me.UltraLabel19.TabIndex = 1
        Me.UltraLabel19.Text = "Датум до :"
        '
        'UltraLabel26
        '
        Appearance40.TextHAlignAsString = "Right"
        Appearance40.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance40
        Me.UltraLabel26.Location = New System.Drawing.Point(13, 265)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel26.TabIndex = 1
        Me.UltraLabel26.Text = "Врста на дејност :"
        '
        'UltraLabel28
        '
        Appearance41.TextHAlignAsString = "Right"
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance41
        Me.UltraLabel28.Location = New System.Drawing.Point(13, 295)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel28.TabIndex = 1
        Me.UltraLabel28.Text = "Нето плата :"
        '
        'UltraLabel29
        '
        Appearance42.TextHAlignAsString = "Right"
        Appearance42.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance42
        Me.UltraLabel29.Location = New System.Drawing.Point(429, 296)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel29.TabIndex = 1
        Me.UltraLabel29.Text = "Бруто плата :"
        '
        'c_VidRabOdnosDO
        '
        Me.c_VidRabOdnosDO.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.c_VidRabOdnosDO.InputMask = "{date}"
        Me.c_VidRabOdnosDO.Location = New System.Drawing.Point(533, 237)
        Me.c_VidRabOdnosDO.Name = "c_VidRabOdnosDO"
        Me.c_VidRabOdnosDO.Size = New System.Drawing.Size(95, 22)
        Me.c_VidRabOdnosDO.TabIndex = 15
        Me.c_VidRabOdnosDO.Text = ".."
        '
        'lbl_proc
        '
        Appearance43.TextHAlignAsString = "Right"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lbl_proc.Appearance = Appearance43
        Me.lbl_proc.Location = New System.Drawing.Point(585, 142)
        Me.lbl_proc.Name = "lbl_proc"
        Me.lbl_proc.Size = New System.Drawing.Size(43, 24)
        Me.lbl_proc.TabIndex = 1
        Me.lbl_proc.Text = "%"
        '
        'c_VrstaDejnost
        '
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        EditorButton1.Text = "X"
        Me.c_VrstaDejnost.ButtonsRight.Add(EditorButton1)
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_VrstaDejnost.DisplayLayout.Appearance = Appearance44
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn15.Header.VisiblePosition = 2
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        Me.c_VrstaDejnost.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.c_VrstaDejnost.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_VrstaDejnost.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance45.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance45.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance45.BorderColor = System.Drawing.SystemColors.Window
        Me.c_VrstaDejnost.DisplayLayout.GroupByBox.Appearance = Appearance45
        Appearance46.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_VrstaDejnost.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance46
        Me.c_VrstaDejnost.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance47.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance47.BackColor2 = System.Drawing.SystemColors.Control
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance47.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_VrstaDejnost.DisplayLayout.GroupByBox.PromptAppearance = Appearance47
        Me.c_VrstaDejnost.DisplayLayout.MaxColScrollRegions = 1
        Me.c_VrstaDejnost.DisplayLayout.MaxRowScrollRegions = 1
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_VrstaDejnost.DisplayLayout.Override.ActiveCellAppearance = Appearance48
        Appearance49.BackColor = System.Drawing.SystemColors.Highlight
        Appearance49.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_VrstaDejnost.DisplayLayout.Override.ActiveRowAppearance = Appearance49
        Me.c_VrstaDejnost.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_VrstaDejnost.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Me.c_VrstaDejnost.DisplayLayout.Override.CardAreaAppearance = Appearance50
        Appearance51.BorderColor = System.Drawing.Color.Silver
        Appearance51.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_VrstaDejnost.DisplayLayout.Override.CellAppearance = Appearance51
        Me.c_VrstaDejnost.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.c_VrstaDejnost.DisplayLayout.Override.CellPadding = 0
        Appearance52.BackColor = System.Drawing.SystemColors.Control
        Appearance52.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance52.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance52.BorderColor = System.Drawing.SystemColors.Window
        Me.c_VrstaDejnost.DisplayLayout.Override.GroupByRowAppearance = Appearance52
        Appearance53.TextHAlignAsString = "Left"
        Me.c_VrstaDejnost.DisplayLayout.Override.HeaderAppearance = Appearance53
        Me.c_VrstaDejnost.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_VrstaDejnost.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Me.c_VrstaDejnost.DisplayLayout.Override.RowAppearance = Appearance54
        Me.c_VrstaDejnost.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance55.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_VrstaDejnost.DisplayLayout.Override.TemplateAddRowAppearance = Appearance55
        Me.c_VrstaDejnost.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_VrstaDejnost.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_VrstaDejnost.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_VrstaDejnost.Location = New System.Drawing.Point(146, 264)
        Me.c_VrstaDejnost.Margin = New System.Windows.Forms.Padding(4)
        Me.c_VrstaDejnost.Name = "c_VrstaDejnost"
        Me.c_VrstaDejnost.Size = New System.Drawing.Size(481, 25)
        Me.c_VrstaDejnost.TabIndex = 16
        '
        'UltraLabel27
        '
        Appearance56.TextHAlignAsString = "Right"
        Appearance56.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance56
        Me.UltraLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel27.Location = New System.Drawing.Point(257, 326)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel27.TabIndex = 1
        Me.UltraLabel27.Text = "Бонус :"
        '
        'UltraLabel31
        '
        Appearance57.TextHAlignAsString = "Right"
        Appearance57.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance57
        Me.UltraLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel31.Location = New System.Drawing.Point(75, 328)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(65, 24)
        Me.UltraLabel31.TabIndex = 1
        Me.UltraLabel31.Text = "Одбитоци :"
        '
        't_Neto
        '
        Me.t_Neto.Location = New System.Drawing.Point(147, 296)
        Me.t_Neto.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_Neto.Name = "t_Neto"
        Me.t_Neto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_Neto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Neto.Size = New System.Drawing.Size(102, 24)
        Me.t_Neto.TabIndex = 17
        '
        't_Bruto
        '
        Me.t_Bruto.Location = New System.Drawing.Point(526, 296)
        Me.t_Bruto.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_Bruto.Name = "t_Bruto"
        Me.t_Bruto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_Bruto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Bruto.Size = New System.Drawing.Size(102, 24)
        Me.t_Bruto.TabIndex = 18
        '
        't_Hranarina
        '
        Me.t_Hranarina.Location = New System.Drawing.Point(355, 326)
        Me.t_Hranarina.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_Hranarina.Name = "t_Hranarina"
        Me.t_Hranarina.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_Hranarina.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Hranarina.Size = New System.Drawing.Size(102, 24)
        Me.t_Hranarina.TabIndex = 20
        '
        't_Odbitoci
        '
        Me.t_Odbitoci.Location = New System.Drawing.Point(146, 327)
        Me.t_Odbitoci.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_Odbitoci.Name = "t_Odbitoci"
        Me.t_Odbitoci.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_Odbitoci.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Odbitoci.Size = New System.Drawing.Size(102, 24)
        Me.t_Odbitoci.TabIndex = 19
        '
        'UltraLabel34
        '
        Appearance58.TextHAlignAsString = "Right"
        Appearance58.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance58
        Me.UltraLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(469, 327)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(51, 24)
        Me.UltraLabel34.TabIndex = 1
        Me.UltraLabel34.Text = "Друго :"
        '
        't_Drugo
        '
        Me.t_Drugo.Location = New System.Drawing.Point(526, 326)
        Me.t_Drugo.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_Drugo.Name = "t_Drugo"
        Me.t_Drugo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_Drugo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Drugo.Size = New System.Drawing.Size(102, 24)
        Me.t_Drugo.TabIndex = 22
        '
        'UltraLabel36
        '
        Appearance59.TextHAlignAsString = "Right"
        Appearance59.TextVAlignAsString = "Middle"
        Me.UltraLabel36.Appearance = Appearance59
        Me.UltraLabel36.Location = New System.Drawing.Point(13, 355)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel36.TabIndex = 1
        Me.UltraLabel36.Text = "Осл. од ПДД до :"
        '
        'c_pddDatumDo
        '
        Me.c_pddDatumDo.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.c_pddDatumDo.InputMask = "{date}"
        Me.c_pddDatumDo.Location = New System.Drawing.Point(147, 355)
        Me.c_pddDatumDo.Name = "c_pddDatumDo"
        Me.c_pddDatumDo.Size = New System.Drawing.Size(79, 22)
        Me.c_pddDatumDo.TabIndex = 23
        Me.c_pddDatumDo.Text = ".."
        '
        'c_pddOrgan
        '
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        EditorButton2.Text = "X"
        Me.c_pddOrgan.ButtonsRight.Add(EditorButton2)
        Appearance60.BackColor = System.Drawing.SystemColors.Window
        Appearance60.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_pddOrgan.DisplayLayout.Appearance = Appearance60
        UltraGridColumn89.Header.VisiblePosition = 0
        UltraGridColumn90.Header.VisiblePosition = 1
        UltraGridColumn91.Header.VisiblePosition = 2
        UltraGridBand12.Columns.AddRange(New Object() {UltraGridColumn89, UltraGridColumn90, UltraGridColumn91})
        Me.c_pddOrgan.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
        Me.c_pddOrgan.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_pddOrgan.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance61.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance61.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance61.BorderColor = System.Drawing.SystemColors.Window
        Me.c_pddOrgan.DisplayLayout.GroupByBox.Appearance = Appearance61
        Appearance62.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_pddOrgan.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance62
        Me.c_pddOrgan.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance63.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance63.BackColor2 = System.Drawing.SystemColors.Control
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance63.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_pddOrgan.DisplayLayout.GroupByBox.PromptAppearance = Appearance63
        Me.c_pddOrgan.DisplayLayout.MaxColScrollRegions = 1
        Me.c_pddOrgan.DisplayLayout.MaxRowScrollRegions = 1
        Appearance64.BackColor = System.Drawing.SystemColors.Window
        Appearance64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_pddOrgan.DisplayLayout.Override.ActiveCellAppearance = Appearance64
        Appearance65.BackColor = System.Drawing.SystemColors.Highlight
        Appearance65.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_pddOrgan.DisplayLayout.Override.ActiveRowAppearance = Appearance65
        Me.c_pddOrgan.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_pddOrgan.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance66.BackColor = System.Drawing.SystemColors.Window
        Me.c_pddOrgan.DisplayLayout.Override.CardAreaAppearance = Appearance66
        Appearance67.BorderColor = System.Drawing.Color.Silver
        Appearance67.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_pddOrgan.DisplayLayout.Override.CellAppearance = Appearance67
        Me.c_pddOrgan.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.c_pddOrgan.DisplayLayout.Override.CellPadding = 0
        Appearance68.BackColor = System.Drawing.SystemColors.Control
        Appearance68.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance68.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance68.BorderColor = System.Drawing.SystemColors.Window
        Me.c_pddOrgan.DisplayLayout.Override.GroupByRowAppearance = Appearance68
        Appearance69.TextHAlignAsString = "Left"
        Me.c_pddOrgan.DisplayLayout.Override.HeaderAppearance = Appearance69
        Me.c_pddOrgan.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_pddOrgan.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance70.BackColor = System.Drawing.SystemColors.Window
        Appearance70.BorderColor = System.Drawing.Color.Silver
        Me.c_pddOrgan.DisplayLayout.Override.RowAppearance = Appearance70
        Me.c_pddOrgan.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance71.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_pddOrgan.DisplayLayout.Override.TemplateAddRowAppearance = Appearance71
        Me.c_pddOrgan.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_pddOrgan.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_pddOrgan.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_pddOrgan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_pddOrgan.Location = New System.Drawing.Point(354, 355)
        Me.c_pddOrgan.Margin = New System.Windows.Forms.Padding(4)
        Me.c_pddOrgan.Name = "c_pddOrgan"
        Me.c_pddOrgan.Size = New System.Drawing.Size(274, 24)
        Me.c_pddOrgan.TabIndex = 24
        '
        'UltraLabel37
        '
        Appearance72.TextHAlignAsString = "Right"
        Appearance72.TextVAlignAsString = "Middle"
        Me.UltraLabel37.Appearance = Appearance72
        Me.UltraLabel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel37.Location = New System.Drawing.Point(242, 355)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(106, 24)
        Me.UltraLabel37.TabIndex = 1
        Me.UltraLabel37.Text = "Надлежен орган :"
        '
        'UltraLabel38
        '
        Appearance73.TextHAlignAsString = "Right"
        Appearance73.TextVAlignAsString = "Middle"
        Me.UltraLabel38.Appearance = Appearance73
        Me.UltraLabel38.Location = New System.Drawing.Point(13, 385)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel38.TabIndex = 1
        Me.UltraLabel38.Text = "Боледување до :"
        '
        'c_BolDataOD
        '
        Me.c_BolDataOD.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date
        Me.c_BolDataOD.InputMask = "{date}"
        Me.c_BolDataOD.Location = New System.Drawing.Point(147, 385)
        Me.c_BolDataOD.Name = "c_BolDataOD"
        Me.c_BolDataOD.Size = New System.Drawing.Size(79, 22)
        Me.c_BolDataOD.TabIndex = 25
        Me.c_BolDataOD.Text = ".."
        '
        'c_BolDataDO
        '
        Me.c_BolDataDO.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.c_BolDataDO.InputMask = "{date}"
        Me.c_BolDataDO.Location = New System.Drawing.Point(271, 386)
        Me.c_BolDataDO.Name = "c_BolDataDO"
        Me.c_BolDataDO.Size = New System.Drawing.Size(77, 22)
        Me.c_BolDataDO.TabIndex = 26
        Me.c_BolDataDO.Text = ".."
        '
        'UltraLabel39
        '
        Appearance74.TextHAlignAsString = "Right"
        Appearance74.TextVAlignAsString = "Middle"
        Me.UltraLabel39.Appearance = Appearance74
        Me.UltraLabel39.Location = New System.Drawing.Point(232, 385)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(33, 24)
        Me.UltraLabel39.TabIndex = 1
        Me.UltraLabel39.Text = "до :"
        '
        'C_BolOrgan
        '
        EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        EditorButton3.Text = "X"
        Me.C_BolOrgan.ButtonsRight.Add(EditorButton3)
        Appearance75.BackColor = System.Drawing.SystemColors.Window
        Appearance75.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.C_BolOrgan.DisplayLayout.Appearance = Appearance75
        UltraGridColumn93.Header.VisiblePosition = 0
        UltraGridColumn94.Header.VisiblePosition = 1
        UltraGridColumn95.Header.VisiblePosition = 2
        UltraGridBand13.Columns.AddRange(New Object() {UltraGridColumn93, UltraGridColumn94, UltraGridColumn95})
        Me.C_BolOrgan.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Me.C_BolOrgan.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C_BolOrgan.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance76.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance76.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance76.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance76.BorderColor = System.Drawing.SystemColors.Window
        Me.C_BolOrgan.DisplayLayout.GroupByBox.Appearance = Appearance76
        Appearance77.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_BolOrgan.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance77
        Me.C_BolOrgan.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance78.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance78.BackColor2 = System.Drawing.SystemColors.Control
        Appearance78.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance78.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_BolOrgan.DisplayLayout.GroupByBox.PromptAppearance = Appearance78
        Me.C_BolOrgan.DisplayLayout.MaxColScrollRegions = 1
        Me.C_BolOrgan.DisplayLayout.MaxRowScrollRegions = 1
        Appearance79.BackColor = System.Drawing.SystemColors.Window
        Appearance79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_BolOrgan.DisplayLayout.Override.ActiveCellAppearance = Appearance79
        Appearance80.BackColor = System.Drawing.SystemColors.Highlight
        Appearance80.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.C_BolOrgan.DisplayLayout.Override.ActiveRowAppearance = Appearance80
        Me.C_BolOrgan.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.C_BolOrgan.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance81.BackColor = System.Drawing.SystemColors.Window
        Me.C_BolOrgan.DisplayLayout.Override.CardAreaAppearance = Appearance81
        Appearance82.BorderColor = System.Drawing.Color.Silver
        Appearance82.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.C_BolOrgan.DisplayLayout.Override.CellAppearance = Appearance82
        Me.C_BolOrgan.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.C_BolOrgan.DisplayLayout.Override.CellPadding = 0
        Appearance83.BackColor = System.Drawing.SystemColors.Control
        Appearance83.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance83.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance83.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance83.BorderColor = System.Drawing.SystemColors.Window
        Me.C_BolOrgan.DisplayLayout.Override.GroupByRowAppearance = Appearance83
        Appearance84.TextHAlignAsString = "Left"
        Me.C_BolOrgan.DisplayLayout.Override.HeaderAppearance = Appearance84
        Me.C_BolOrgan.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.C_BolOrgan.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance85.BackColor = System.Drawing.SystemColors.Window
        Appearance85.BorderColor = System.Drawing.Color.Silver
        Me.C_BolOrgan.DisplayLayout.Override.RowAppearance = Appearance85
        Me.C_BolOrgan.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance86.BackColor = System.Drawing.SystemColors.ControlLight
        Me.C_BolOrgan.DisplayLayout.Override.TemplateAddRowAppearance = Appearance86
        Me.C_BolOrgan.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.C_BolOrgan.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.C_BolOrgan.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.C_BolOrgan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_BolOrgan.Location = New System.Drawing.Point(355, 383)
        Me.C_BolOrgan.Margin = New System.Windows.Forms.Padding(4)
        Me.C_BolOrgan.Name = "C_BolOrgan"
        Me.C_BolOrgan.Size = New System.Drawing.Size(273, 24)
        Me.C_BolOrgan.TabIndex = 27
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(197, 442)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(106, 43)
        Me.btn_izlez.TabIndex = 28
        Me.btn_izlez.Text = "Излез"
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(451, 442)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(106, 43)
        Me.btn_Snimi.TabIndex = 29
        Me.btn_Snimi.Text = "Сними"
        '
        'C_vidRabOdnos
        '
        ValueListItem2.DataValue = CType(1, Byte)
        ValueListItem2.DisplayText = "1 Определено работно време"
        ValueListItem3.DataValue = CType(2, Byte)
        ValueListItem3.DisplayText = "2 Неопределено работно време"
        ValueListItem4.DataValue = CType(3, Byte)
        ValueListItem4.DisplayText = "3 Апанажа"
        ValueListItem1.DataValue = "4"
        ValueListItem1.DisplayText = "4 Враб. по договор на дело"
        Me.C_vidRabOdnos.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem1})
        Me.C_vidRabOdnos.Location = New System.Drawing.Point(146, 234)
        Me.C_vidRabOdnos.Name = "C_vidRabOdnos"
        Me.C_vidRabOdnos.Size = New System.Drawing.Size(303, 24)
        Me.C_vidRabOdnos.TabIndex = 14
        '
        'UltraLabel33
        '
        Appearance87.TextHAlignAsString = "Left"
        Appearance87.TextVAlignAsString = "Middle"
        Me.UltraLabel33.Appearance = Appearance87
        Me.UltraLabel33.Location = New System.Drawing.Point(430, 22)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel33.TabIndex = 1
        Me.UltraLabel33.Text = "Според ЦРМ"
        '
        't_stazGod
        '
        Me.t_stazGod.Location = New System.Drawing.Point(146, 175)
        Me.t_stazGod.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_stazGod.Name = "t_stazGod"
        Me.t_stazGod.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_stazGod.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_stazGod.Size = New System.Drawing.Size(54, 24)
        Me.t_stazGod.TabIndex = 9
        '
        't_StazMeseci
        '
        Me.t_StazMeseci.Location = New System.Drawing.Point(307, 175)
        Me.t_StazMeseci.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_StazMeseci.Name = "t_StazMeseci"
        Me.t_StazMeseci.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_StazMeseci.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_StazMeseci.Size = New System.Drawing.Size(54, 24)
        Me.t_StazMeseci.TabIndex = 10
        '
        't_procent
        '
        Me.t_procent.Location = New System.Drawing.Point(527, 142)
        Me.t_procent.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_procent.Name = "t_procent"
        Me.t_procent.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_procent.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_procent.Size = New System.Drawing.Size(64, 24)
        Me.t_procent.TabIndex = 8
        Me.t_procent.Value = 100.0R
        '
        'c_oznakaZO
        '
        Appearance88.BackColor = System.Drawing.SystemColors.Window
        Appearance88.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_oznakaZO.DisplayLayout.Appearance = Appearance88
        UltraGridColumn97.Header.VisiblePosition = 0
        UltraGridColumn98.Header.VisiblePosition = 1
        UltraGridColumn99.Header.VisiblePosition = 2
        UltraGridBand14.Columns.AddRange(New Object() {UltraGridColumn97, UltraGridColumn98, UltraGridColumn99})
        Me.c_oznakaZO.DisplayLayout.BandsSerializer.Add(UltraGridBand14)
        Me.c_oznakaZO.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_oznakaZO.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance89.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance89.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance89.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance89.BorderColor = System.Drawing.SystemColors.Window
        Me.c_oznakaZO.DisplayLayout.GroupByBox.Appearance = Appearance89
        Appearance90.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_oznakaZO.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance90
        Me.c_oznakaZO.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance91.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance91.BackColor2 = System.Drawing.SystemColors.Control
        Appearance91.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance91.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_oznakaZO.DisplayLayout.GroupByBox.PromptAppearance = Appearance91
        Me.c_oznakaZO.DisplayLayout.MaxColScrollRegions = 1
        Me.c_oznakaZO.DisplayLayout.MaxRowScrollRegions = 1
        Appearance92.BackColor = System.Drawing.SystemColors.Window
        Appearance92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_oznakaZO.DisplayLayout.Override.ActiveCellAppearance = Appearance92
        Appearance93.BackColor = System.Drawing.SystemColors.Highlight
        Appearance93.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_oznakaZO.DisplayLayout.Override.ActiveRowAppearance = Appearance93
        Me.c_oznakaZO.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_oznakaZO.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance94.BackColor = System.Drawing.SystemColors.Window
        Me.c_oznakaZO.DisplayLayout.Override.CardAreaAppearance = Appearance94
        Appearance95.BorderColor = System.Drawing.Color.Silver
        Appearance95.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_oznakaZO.DisplayLayout.Override.CellAppearance = Appearance95
        Me.c_oznakaZO.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.c_oznakaZO.DisplayLayout.Override.CellPadding = 0
        Appearance96.BackColor = System.Drawing.SystemColors.Control
        Appearance96.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance96.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance96.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance96.BorderColor = System.Drawing.SystemColors.Window
        Me.c_oznakaZO.DisplayLayout.Override.GroupByRowAppearance = Appearance96
        Appearance97.TextHAlignAsString = "Left"
        Me.c_oznakaZO.DisplayLayout.Override.HeaderAppearance = Appearance97
        Me.c_oznakaZO.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_oznakaZO.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance98.BackColor = System.Drawing.SystemColors.Window
        Appearance98.BorderColor = System.Drawing.Color.Silver
        Me.c_oznakaZO.DisplayLayout.Override.RowAppearance = Appearance98
        Me.c_oznakaZO.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance99.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_oznakaZO.DisplayLayout.Override.TemplateAddRowAppearance = Appearance99
        Me.c_oznakaZO.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_oznakaZO.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_oznakaZO.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_oznakaZO.Location = New System.Drawing.Point(455, 174)
        Me.c_oznakaZO.Margin = New System.Windows.Forms.Padding(4)
        Me.c_oznakaZO.Name = "c_oznakaZO"
        Me.c_oznakaZO.Size = New System.Drawing.Size(173, 25)
        Me.c_oznakaZO.TabIndex = 11
        '
        'UltraLabel35
        '
        Appearance100.TextHAlignAsString = "Right"
        Appearance100.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance100
        Me.UltraLabel35.Location = New System.Drawing.Point(367, 174)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(82, 24)
        Me.UltraLabel35.TabIndex = 1
        Me.UltraLabel35.Text = "Ознака :"
        '
        'chk_Pres_OD_Bruto
        '
        Me.chk_Pres_OD_Bruto.Location = New System.Drawing.Point(257, 299)
        Me.chk_Pres_OD_Bruto.Name = "chk_Pres_OD_Bruto"
        Me.chk_Pres_OD_Bruto.Size = New System.Drawing.Size(167, 20)
        Me.chk_Pres_OD_Bruto.TabIndex = 46
        Me.chk_Pres_OD_Bruto.Text = "Прес. Плата од Бруто"
        '
        'plt_Vraboteni_Pres_det
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 507)
        Me.ControlBox = False
        Me.Controls.Add(Me.chk_Pres_OD_Bruto)
        Me.Controls.Add(Me.C_vidRabOdnos)
        Me.Controls.Add(Me.btn_izlez)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.t_Odbitoci)
        Me.Controls.Add(Me.t_Bruto)
        Me.Controls.Add(Me.t_Drugo)
        Me.Controls.Add(Me.t_Hranarina)
        Me.Controls.Add(Me.t_procent)
        Me.Controls.Add(Me.t_StazMeseci)
        Me.Controls.Add(Me.t_stazGod)
        Me.Controls.Add(Me.t_Neto)
        Me.Controls.Add(Me.c_dataPrest)
        Me.Controls.Add(Me.c_VidRabOdnosDO)
        Me.Controls.Add(Me.c_BolDataDO)
        Me.Controls.Add(Me.c_BolDataOD)
        Me.Controls.Add(Me.c_pddDatumDo)
        Me.Controls.Add(Me.c_DataVrabot)
        Me.Controls.Add(Me.C_BolOrgan)
        Me.Controls.Add(Me.c_pddOrgan)
        Me.Controls.Add(Me.c_VrstaDejnost)
        Me.Controls.Add(Me.c_VidStaz)
        Me.Controls.Add(Me.c_oznakaZO)
        Me.Controls.Add(Me.C_opstina)
        Me.Controls.Add(Me.t_deled)
        Me.Controls.Add(Me.t_deponent)
        Me.Controls.Add(Me.t_prezime)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.UltraLabel29)
        Me.Controls.Add(Me.t_Smetka)
        Me.Controls.Add(Me.UltraLabel19)
        Me.Controls.Add(Me.UltraLabel25)
        Me.Controls.Add(Me.UltraLabel34)
        Me.Controls.Add(Me.UltraLabel37)
        Me.Controls.Add(Me.UltraLabel27)
        Me.Controls.Add(Me.UltraLabel35)
        Me.Controls.Add(Me.UltraLabel21)
        Me.Controls.Add(Me.UltraLabel39)
        Me.Controls.Add(Me.UltraLabel38)
        Me.Controls.Add(Me.UltraLabel36)
        Me.Controls.Add(Me.UltraLabel28)
        Me.Controls.Add(Me.UltraLabel26)
        Me.Controls.Add(Me.UltraLabel17)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.UltraLabel24)
        Me.Controls.Add(Me.UltraLabel20)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.lbl_proc)
        Me.Controls.Add(Me.UltraLabel18)
        Me.Controls.Add(Me.t_embg)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.t_Ime)
        Me.Controls.Add(Me.T_sifra)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel33)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "plt_Vraboteni_Pres_det"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Вработени"
        CType(Me.T_sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_deled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Ime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_prezime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_embg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Smetka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_deponent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_opstina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_VidStaz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_VrstaDejnost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Neto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Bruto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Hranarina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Odbitoci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Drugo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_pddOrgan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_BolOrgan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_vidRabOdnos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_stazGod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_StazMeseci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_procent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_oznakaZO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Pres_OD_Bruto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
