<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Plt_Buxhet_Presmetka_Detail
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
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Me.t_embg = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_Ime = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_prezime = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_denovi = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_casoviRabota = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_VidStaz = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.t_VidstazRabCasovi = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_VidStazVkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.T_NocnaProc = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.T_NocnaCasovi = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_PddVkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.T_PddCasovi = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.C_PddOznaka = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_SifraPromena = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_F1DatumPromana = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_VredBod = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel41 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel42 = New Infragistics.Win.Misc.UltraLabel()
        Me.T_koeficient = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.T_OsnBruto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_NocnaIznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_StazVrednost = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_UsloviRabVred = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_KlasenVrednost = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_KOmParVrednost = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_ProcPlac = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_BrutoPLata = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_PIO = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_ZO = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_DopZO = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_Vrb = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_PD = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_VkupPridPD = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_Oslob = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_NetoPlata = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_OdbSindVred = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_OdbOsig = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_OdbSponz = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_OdbSudZab = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_OdbDrugi = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_OdbVkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_NetoIsplata = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_NocnaCasa = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_StazProcent = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_UsloviRabotaKoef = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_KlasenKoef = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_KomParKoef = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_DPIO = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_DZO = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_DdopZO = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.tm_DopVrb = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.t_DenPocetok = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_DenPrestanok = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel43 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel44 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel45 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel46 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel47 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel48 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel49 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel50 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_godina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_mesec = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.c_BolDataDO = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.c_BolDataOD = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.UltraLabel52 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel53 = New Infragistics.Win.Misc.UltraLabel()
        Me.Btn_Drugi_Odbitoci = New Infragistics.Win.Misc.UltraButton()
        Me.t_Subjekt_ID = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel51 = New Infragistics.Win.Misc.UltraLabel()
        Me.T_Subjekt_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.T_Bol_Subjekt_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_Bol_Subjekt_Casa = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel55 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel56 = New Infragistics.Win.Misc.UltraLabel()
        Me.C_Bol_Subjekt = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.t_Bol_Subjekt_Posto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel60 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_pres_ID = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel54 = New Infragistics.Win.Misc.UltraLabel()
        Me.tm_prek_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel57 = New Infragistics.Win.Misc.UltraLabel()
        Me.tm_CasaPrekuvr = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel58 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Global_Casovi_Mesec = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.C_Vid_PromenaF1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        CType(Me.t_embg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Ime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_prezime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_denovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_casoviRabota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_VidStaz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_VidstazRabCasovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_VidStazVkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_NocnaProc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_NocnaCasovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_PddVkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_PddCasovi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_PddOznaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_SifraPromena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_VredBod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_koeficient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_OsnBruto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_NocnaIznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_StazVrednost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_UsloviRabVred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_KlasenVrednost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_KOmParVrednost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_ProcPlac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_BrutoPLata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_PIO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_ZO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_DopZO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_Vrb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_PD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_VkupPridPD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_Oslob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_NetoPlata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_OdbSindVred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_OdbOsig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_OdbSponz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_OdbSudZab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_OdbDrugi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_OdbVkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_NetoIsplata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_NocnaCasa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_StazProcent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_UsloviRabotaKoef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_KlasenKoef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_KomParKoef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_DPIO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_DZO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_DdopZO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_DopVrb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_DenPocetok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_DenPrestanok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_godina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_mesec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Subjekt_ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Subjekt_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Bol_Subjekt_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Bol_Subjekt_Casa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Bol_Subjekt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.t_Bol_Subjekt_Posto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_pres_ID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_prek_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tm_CasaPrekuvr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Global_Casovi_Mesec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Vid_PromenaF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        't_embg
        '
        Me.t_embg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_embg.Location = New System.Drawing.Point(12, 46)
        Me.t_embg.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_embg.Name = "t_embg"
        Me.t_embg.ReadOnly = True
        Me.t_embg.Size = New System.Drawing.Size(131, 21)
        Me.t_embg.TabIndex = 0
        Me.t_embg.TabStop = False
        '
        't_Ime
        '
        Me.t_Ime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_Ime.Location = New System.Drawing.Point(163, 46)
        Me.t_Ime.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_Ime.Name = "t_Ime"
        Me.t_Ime.ReadOnly = True
        Me.t_Ime.Size = New System.Drawing.Size(173, 21)
        Me.t_Ime.TabIndex = 0
        Me.t_Ime.TabStop = False
        '
        't_prezime
        '
        Me.t_prezime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_prezime.Location = New System.Drawing.Point(348, 46)
        Me.t_prezime.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_prezime.Name = "t_prezime"
        Me.t_prezime.ReadOnly = True
        Me.t_prezime.Size = New System.Drawing.Size(187, 21)
        Me.t_prezime.TabIndex = 0
        Me.t_prezime.TabStop = False
        '
        't_denovi
        '
        Me.t_denovi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_denovi.Location = New System.Drawing.Point(233, 82)
        Me.t_denovi.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_denovi.MaskInput = "nnn"
        Me.t_denovi.Name = "t_denovi"
        Me.t_denovi.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_denovi.ReadOnly = True
        Me.t_denovi.Size = New System.Drawing.Size(59, 21)
        Me.t_denovi.TabIndex = 1
        Me.t_denovi.TabStop = False
        '
        't_casoviRabota
        '
        Me.t_casoviRabota.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_casoviRabota.Location = New System.Drawing.Point(442, 84)
        Me.t_casoviRabota.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_casoviRabota.MaskInput = "nnn"
        Me.t_casoviRabota.Name = "t_casoviRabota"
        Me.t_casoviRabota.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_casoviRabota.ReadOnly = True
        Me.t_casoviRabota.Size = New System.Drawing.Size(76, 21)
        Me.t_casoviRabota.TabIndex = 1
        Me.t_casoviRabota.TabStop = False
        '
        'UltraLabel1
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(172, 82)
        Me.UltraLabel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(55, 21)
        Me.UltraLabel1.TabIndex = 2
        Me.UltraLabel1.Text = "Денови :"
        '
        'UltraLabel2
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance2
        Me.UltraLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(298, 82)
        Me.UltraLabel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(138, 22)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Раб. часови во месецот :"
        '
        'UltraLabel3
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance3
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 106)
        Me.UltraLabel3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(195, 25)
        Me.UltraLabel3.TabIndex = 2
        Me.UltraLabel3.Text = "На терет на правниот субјект "
        '
        'c_VidStaz
        '
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_VidStaz.DisplayLayout.Appearance = Appearance4
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.c_VidStaz.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.c_VidStaz.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_VidStaz.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.BorderColor = System.Drawing.SystemColors.Window
        Me.c_VidStaz.DisplayLayout.GroupByBox.Appearance = Appearance5
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_VidStaz.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance6
        Me.c_VidStaz.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance7.BackColor2 = System.Drawing.SystemColors.Control
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_VidStaz.DisplayLayout.GroupByBox.PromptAppearance = Appearance7
        Me.c_VidStaz.DisplayLayout.MaxColScrollRegions = 1
        Me.c_VidStaz.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_VidStaz.DisplayLayout.Override.ActiveCellAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.SystemColors.Highlight
        Appearance9.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_VidStaz.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Me.c_VidStaz.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_VidStaz.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Me.c_VidStaz.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Appearance11.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_VidStaz.DisplayLayout.Override.CellAppearance = Appearance11
        Me.c_VidStaz.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_VidStaz.DisplayLayout.Override.CellPadding = 0
        Appearance12.BackColor = System.Drawing.SystemColors.Control
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.c_VidStaz.DisplayLayout.Override.GroupByRowAppearance = Appearance12
        Appearance13.TextHAlignAsString = "Left"
        Me.c_VidStaz.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.c_VidStaz.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_VidStaz.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.Color.Silver
        Me.c_VidStaz.DisplayLayout.Override.RowAppearance = Appearance14
        Me.c_VidStaz.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_VidStaz.DisplayLayout.Override.TemplateAddRowAppearance = Appearance15
        Me.c_VidStaz.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_VidStaz.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_VidStaz.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_VidStaz.Location = New System.Drawing.Point(13, 130)
        Me.c_VidStaz.Margin = New System.Windows.Forms.Padding(4)
        Me.c_VidStaz.Name = "c_VidStaz"
        Me.c_VidStaz.ReadOnly = True
        Me.c_VidStaz.Size = New System.Drawing.Size(323, 25)
        Me.c_VidStaz.TabIndex = 0
        Me.c_VidStaz.TabStop = False
        '
        't_VidstazRabCasovi
        '
        Me.t_VidstazRabCasovi.Location = New System.Drawing.Point(343, 130)
        Me.t_VidstazRabCasovi.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_VidstazRabCasovi.MaskInput = "nnn"
        Me.t_VidstazRabCasovi.MaxValue = 999
        Me.t_VidstazRabCasovi.MinValue = 0
        Me.t_VidstazRabCasovi.Name = "t_VidstazRabCasovi"
        Me.t_VidstazRabCasovi.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_VidstazRabCasovi.ReadOnly = True
        Me.t_VidstazRabCasovi.Size = New System.Drawing.Size(45, 24)
        Me.t_VidstazRabCasovi.TabIndex = 1
        Me.t_VidstazRabCasovi.TabStop = False
        '
        't_VidStazVkupno
        '
        Me.t_VidStazVkupno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_VidStazVkupno.Location = New System.Drawing.Point(397, 130)
        Me.t_VidStazVkupno.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_VidStazVkupno.MaskInput = "nnn,nnn,nnn.nn"
        Me.t_VidStazVkupno.Name = "t_VidStazVkupno"
        Me.t_VidStazVkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_VidStazVkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_VidStazVkupno.ReadOnly = True
        Me.t_VidStazVkupno.Size = New System.Drawing.Size(131, 24)
        Me.t_VidStazVkupno.TabIndex = 2
        Me.t_VidStazVkupno.TabStop = False
        '
        'UltraLabel4
        '
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance16
        Me.UltraLabel4.Location = New System.Drawing.Point(435, 109)
        Me.UltraLabel4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(59, 17)
        Me.UltraLabel4.TabIndex = 2
        Me.UltraLabel4.Text = "Вкупно"
        '
        'UltraLabel5
        '
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance17
        Me.UltraLabel5.Location = New System.Drawing.Point(332, 106)
        Me.UltraLabel5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(59, 22)
        Me.UltraLabel5.TabIndex = 2
        Me.UltraLabel5.Text = "Часови"
        '
        'T_NocnaProc
        '
        Me.T_NocnaProc.Location = New System.Drawing.Point(453, 158)
        Me.T_NocnaProc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.T_NocnaProc.MaskInput = "nnn,nnn.nn"
        Me.T_NocnaProc.Name = "T_NocnaProc"
        Me.T_NocnaProc.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.T_NocnaProc.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.T_NocnaProc.Size = New System.Drawing.Size(74, 24)
        Me.T_NocnaProc.TabIndex = 1
        '
        'T_NocnaCasovi
        '
        Me.T_NocnaCasovi.Location = New System.Drawing.Point(343, 158)
        Me.T_NocnaCasovi.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.T_NocnaCasovi.MaskInput = "nnn"
        Me.T_NocnaCasovi.MaxValue = 999
        Me.T_NocnaCasovi.MinValue = 0
        Me.T_NocnaCasovi.Name = "T_NocnaCasovi"
        Me.T_NocnaCasovi.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.T_NocnaCasovi.Size = New System.Drawing.Size(45, 24)
        Me.T_NocnaCasovi.TabIndex = 0
        '
        'UltraLabel8
        '
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance18
        Me.UltraLabel8.Location = New System.Drawing.Point(141, 158)
        Me.UltraLabel8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(197, 25)
        Me.UltraLabel8.TabIndex = 2
        Me.UltraLabel8.Text = "Ноќна работа часови :"
        '
        't_PddVkupno
        '
        Me.t_PddVkupno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_PddVkupno.Location = New System.Drawing.Point(401, 84)
        Me.t_PddVkupno.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_PddVkupno.MaskInput = "nnn,nnn,nnn"
        Me.t_PddVkupno.Name = "t_PddVkupno"
        Me.t_PddVkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_PddVkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_PddVkupno.ReadOnly = True
        Me.t_PddVkupno.Size = New System.Drawing.Size(112, 24)
        Me.t_PddVkupno.TabIndex = 7
        Me.t_PddVkupno.TabStop = False
        '
        'T_PddCasovi
        '
        Me.T_PddCasovi.Location = New System.Drawing.Point(233, 84)
        Me.T_PddCasovi.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.T_PddCasovi.MaskInput = "nnn"
        Me.T_PddCasovi.Name = "T_PddCasovi"
        Me.T_PddCasovi.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.T_PddCasovi.Size = New System.Drawing.Size(45, 24)
        Me.T_PddCasovi.TabIndex = 1
        '
        'UltraLabel10
        '
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance19
        Me.UltraLabel10.Location = New System.Drawing.Point(336, 82)
        Me.UltraLabel10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(59, 25)
        Me.UltraLabel10.TabIndex = 2
        Me.UltraLabel10.Text = "Вкупно"
        '
        'UltraLabel11
        '
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance20
        Me.UltraLabel11.Location = New System.Drawing.Point(168, 83)
        Me.UltraLabel11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(59, 25)
        Me.UltraLabel11.TabIndex = 2
        Me.UltraLabel11.Text = "Часови"
        '
        'C_PddOznaka
        '
        EditorButton2.Text = "X"
        Me.C_PddOznaka.ButtonsRight.Add(EditorButton2)
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.C_PddOznaka.DisplayLayout.Appearance = Appearance21
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn12.Header.VisiblePosition = 2
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.C_PddOznaka.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.C_PddOznaka.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C_PddOznaka.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance22.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance22.BorderColor = System.Drawing.SystemColors.Window
        Me.C_PddOznaka.DisplayLayout.GroupByBox.Appearance = Appearance22
        Appearance23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_PddOznaka.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance23
        Me.C_PddOznaka.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance24.BackColor2 = System.Drawing.SystemColors.Control
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_PddOznaka.DisplayLayout.GroupByBox.PromptAppearance = Appearance24
        Me.C_PddOznaka.DisplayLayout.MaxColScrollRegions = 1
        Me.C_PddOznaka.DisplayLayout.MaxRowScrollRegions = 1
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_PddOznaka.DisplayLayout.Override.ActiveCellAppearance = Appearance25
        Appearance26.BackColor = System.Drawing.SystemColors.Highlight
        Appearance26.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.C_PddOznaka.DisplayLayout.Override.ActiveRowAppearance = Appearance26
        Me.C_PddOznaka.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.C_PddOznaka.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Me.C_PddOznaka.DisplayLayout.Override.CardAreaAppearance = Appearance27
        Appearance28.BorderColor = System.Drawing.Color.Silver
        Appearance28.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.C_PddOznaka.DisplayLayout.Override.CellAppearance = Appearance28
        Me.C_PddOznaka.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.C_PddOznaka.DisplayLayout.Override.CellPadding = 0
        Appearance29.BackColor = System.Drawing.SystemColors.Control
        Appearance29.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance29.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance29.BorderColor = System.Drawing.SystemColors.Window
        Me.C_PddOznaka.DisplayLayout.Override.GroupByRowAppearance = Appearance29
        Appearance30.TextHAlignAsString = "Left"
        Me.C_PddOznaka.DisplayLayout.Override.HeaderAppearance = Appearance30
        Me.C_PddOznaka.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.C_PddOznaka.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.BorderColor = System.Drawing.Color.Silver
        Me.C_PddOznaka.DisplayLayout.Override.RowAppearance = Appearance31
        Me.C_PddOznaka.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance32.BackColor = System.Drawing.SystemColors.ControlLight
        Me.C_PddOznaka.DisplayLayout.Override.TemplateAddRowAppearance = Appearance32
        Me.C_PddOznaka.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.C_PddOznaka.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.C_PddOznaka.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.C_PddOznaka.Location = New System.Drawing.Point(7, 53)
        Me.C_PddOznaka.Margin = New System.Windows.Forms.Padding(4)
        Me.C_PddOznaka.Name = "C_PddOznaka"
        Me.C_PddOznaka.Size = New System.Drawing.Size(506, 25)
        Me.C_PddOznaka.TabIndex = 0
        '
        'UltraLabel12
        '
        Appearance33.TextHAlignAsString = "Right"
        Appearance33.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance33
        Me.UltraLabel12.Location = New System.Drawing.Point(17, 436)
        Me.UltraLabel12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(124, 26)
        Me.UltraLabel12.TabIndex = 2
        Me.UltraLabel12.Text = "Ден на почеток во месецот :"
        '
        'UltraLabel13
        '
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance34
        Me.UltraLabel13.Location = New System.Drawing.Point(224, 436)
        Me.UltraLabel13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(138, 26)
        Me.UltraLabel13.TabIndex = 2
        Me.UltraLabel13.Text = "Ден на престанок во месецот :"
        '
        'c_SifraPromena
        '
        EditorButton1.Text = "X"
        Me.c_SifraPromena.ButtonsRight.Add(EditorButton1)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
