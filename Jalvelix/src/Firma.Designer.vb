Partial Class Firma
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ValueListItem77 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Firma))
        Dim ValueListItem78 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem79 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem80 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem81 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem82 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem52 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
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
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem87 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem88 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem89 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem63 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem64 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem72 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem73 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem74 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem75 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem76 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem39 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem40 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem65 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem66 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem67 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem68 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem69 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem57 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem58 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem53 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem54 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem47 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem48 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem41 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem42 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem83 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem84 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem70 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem71 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem37 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem38 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem34 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem85 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem86 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem55 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem56 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem90 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem91 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem50 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem51 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem49 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem59 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem60 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem35 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem36 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem45 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem46 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem43 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem44 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem61 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem62 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.cmb_pronsia = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.btn_AnalitikaBudzet = New Infragistics.Win.Misc.UltraButton()
        Me.lbl_promeni_Konten_plan = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_tip_pret_Promeni = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_FirmaTip = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.txt_emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_emrishkurt = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_arkaNum = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_numTatimor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_regjistri = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.txt_nrAmz = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_llog1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.txt_llog2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.opt_MK = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.txt_log3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txt_llog4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_dep1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_dep2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_dep3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_adresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_adresanum = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_qyteti = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_posta = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_tel = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_email = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_telfax = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_web = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_dep4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGroupBox30 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_AnalitikaBrKar = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox29 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_Knig_prg = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox27 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_IspratToFaktGrup = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.cmb_Rumbulaksim = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraGroupBox26 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_nam_zaliha_od_rab_nalog = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox25 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_Cena_OE = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox24 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.cmb_valuta = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.email_info = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox22 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_Fakt_Br = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox21 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Opt_Kol_Rok = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox20 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Opt_Kol_Serija = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox19 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Opt_Fin_Stavki_DolziPob = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox18 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_Vid_Ceni_Isptanica = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.opt_ArtBarkod_shk = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_ArtBarkod_shk1 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox14 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_Prom_Dok = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox12 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_ClubCardVkupno = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox13 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_isp_Slika = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox11 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_Kusur = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox8 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Opt_Art_Paket = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox6 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_maloprodazba = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox7 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Opt_Art_Opis = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox5 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_Barcode = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox4 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_fin = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.pic_Box_Odluka = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.opt_NabCena = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.btn_Snimi_odluka = New System.Windows.Forms.Button()
        Me.btn_Prikaci_Odluka = New System.Windows.Forms.Button()
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_Vid_zadolzuvanje = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.Vid_Konto = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Opt_Analitika = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Opt_Mesecen_DDV = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGroupBox28 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_grup_art_fakt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox23 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_Print_Footer = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraGroupBox17 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
        Me.pic_Pecat = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.UltraGroupBox16 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.Opt_Print_Pozita = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.t_text_Ispratnica_2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraGroupBox15 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Fakt_H = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.opt_Memo_Fakt_Isp = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.t_Ispt_H = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_text_Faktura_2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_memorandum_Brishi = New System.Windows.Forms.Button()
        Me.btn_Memorandum_load = New System.Windows.Forms.Button()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.picMemo = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.UltraGroupBox10 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.opt_Zaostanat_Dolg_Faktura = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_text_Ispratnica = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_text_Faktura = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraGroupBox9 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.c_PrintJazik = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.cmb_pronsia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_FirmaTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_emrishkurt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_arkaNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_numTatimor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_regjistri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nrAmz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_llog1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_llog2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_MK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_log3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_llog4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_dep1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_dep2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_dep3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_adresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_adresanum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_qyteti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_posta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_email, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_telfax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_web, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_dep4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.UltraGroupBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox30.SuspendLayout()
        CType(Me.opt_AnalitikaBrKar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox29.SuspendLayout()
        CType(Me.opt_Knig_prg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox27.SuspendLayout()
        CType(Me.opt_IspratToFaktGrup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Rumbulaksim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox26.SuspendLayout()
        CType(Me.opt_nam_zaliha_od_rab_nalog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox25.SuspendLayout()
        CType(Me.opt_Cena_OE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox24.SuspendLayout()
        CType(Me.cmb_valuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.email_info, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox22.SuspendLayout()
        CType(Me.opt_Fakt_Br, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox21.SuspendLayout()
        CType(Me.Opt_Kol_Rok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox20.SuspendLayout()
        CType(Me.Opt_Kol_Serija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox19.SuspendLayout()
        CType(Me.Opt_Fin_Stavki_DolziPob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox18.SuspendLayout()
        CType(Me.opt_Vid_Ceni_Isptanica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_ArtBarkod_shk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.opt_ArtBarkod_shk.SuspendLayout()
        CType(Me.opt_ArtBarkod_shk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox14.SuspendLayout()
        CType(Me.opt_Prom_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox12.SuspendLayout()
        CType(Me.opt_ClubCardVkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox13.SuspendLayout()
        CType(Me.opt_isp_Slika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox11.SuspendLayout()
        CType(Me.opt_Kusur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox8.SuspendLayout()
        CType(Me.Opt_Art_Paket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox6.SuspendLayout()
        CType(Me.opt_maloprodazba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox7.SuspendLayout()
        CType(Me.Opt_Art_Opis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox5.SuspendLayout()
        CType(Me.opt_Barcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox4.SuspendLayout()
        CType(Me.opt_fin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.opt_NabCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        CType(Me.opt_Vid_zadolzuvanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vid_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Vid_Konto.SuspendLayout()
        CType(Me.Opt_Analitika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.Opt_Mesecen_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.UltraGroupBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox28.SuspendLayout()
        CType(Me.opt_grup_art_fakt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox23.SuspendLayout()
        CType(Me.opt_Print_Footer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox17.SuspendLayout()
        CType(Me.UltraGroupBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox16.SuspendLayout()
        CType(Me.Opt_Print_Pozita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_text_Ispratnica_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox15.SuspendLayout()
        CType(Me.t_Fakt_H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_Memo_Fakt_Isp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Ispt_H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_text_Faktura_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox10.SuspendLayout()
        CType(Me.opt_Zaostanat_Dolg_Faktura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_text_Ispratnica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_text_Faktura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox9.SuspendLayout()
        CType(Me.c_PrintJazik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.cmb_pronsia)
        Me.UltraTabPageControl1.Controls.Add(Me.btn_AnalitikaBudzet)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_promeni_Konten_plan)
        Me.UltraTabPageControl1.Controls.Add(Me.btn_tip_pret_Promeni)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl1.Controls.Add(Me.cmb_FirmaTip)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_emri)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_emrishkurt)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_arkaNum)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_numTatimor)
        Me.UltraTabPageControl1.Controls.Add(Me.cmb_regjistri)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_nrAmz)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_llog1)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraButton1)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_llog2)
        Me.UltraTabPageControl1.Controls.Add(Me.opt_MK)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_log3)
        Me.UltraTabPageControl1.Controls.Add(Me.PictureBox1)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_llog4)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_dep1)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel14)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel12)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_dep2)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_dep3)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_adresa)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_adresanum)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_qyteti)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_posta)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_tel)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel22)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_email)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel20)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_telfax)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel21)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_web)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_dep4)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel23)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel15)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel24)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel17)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel26)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel25)
        resources.ApplyResources(Me.UltraTabPageControl1, "UltraTabPageControl1")
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        '
        'cmb_pronsia
        '
        ValueListItem77.DataValue = "1"
        resources.ApplyResources(ValueListItem77, "ValueListItem77")
        ValueListItem77.ForceApplyResources = ""
        ValueListItem78.DataValue = "2"
        resources.ApplyResources(ValueListItem78, "ValueListItem78")
        ValueListItem78.ForceApplyResources = ""
        ValueListItem79.DataValue = "3"
        resources.ApplyResources(ValueListItem79, "ValueListItem79")
        ValueListItem79.ForceApplyResources = ""
        ValueListItem80.DataValue = "4"
        resources.ApplyResources(ValueListItem80, "ValueListItem80")
        ValueListItem80.ForceApplyResources = ""
        ValueListItem81.DataValue = "5"
        resources.ApplyResources(ValueListItem81, "ValueListItem81")
        ValueListItem81.ForceApplyResources = ""
        ValueListItem82.DataValue = "6"
        resources.ApplyResources(ValueListItem82, "ValueListItem82")
        ValueListItem82.ForceApplyResources = ""
        Me.cmb_pronsia.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem77, ValueListItem78, ValueListItem79, ValueListItem80, ValueListItem81, ValueListItem82})
        resources.ApplyResources(Me.cmb_pronsia, "cmb_pronsia")
        Me.cmb_pronsia.Name = "cmb_pronsia"
        '
        'btn_AnalitikaBudzet
        '
        resources.ApplyResources(Me.btn_AnalitikaBudzet, "btn_AnalitikaBudzet")
        Me.btn_AnalitikaBudzet.Name = "btn_AnalitikaBudzet"
        '
        'lbl_promeni_Konten_plan
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_promeni_Konten_plan.Appearance = Appearance1
        resources.ApplyResources(Me.lbl_promeni_Konten_plan, "lbl_promeni_Konten_plan")
        Me.lbl_promeni_Konten_plan.Name = "lbl_promeni_Konten_plan"
        '
        'btn_tip_pret_Promeni
        '
        resources.ApplyResources(Me.btn_tip_pret_Promeni, "btn_tip_pret_Promeni")
        Me.btn_tip_pret_Promeni.Name = "btn_tip_pret_Promeni"
        '
        'UltraLabel2
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel2.Appearance = Appearance2
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'cmb_FirmaTip
        '
        ValueListItem3.DataValue = "F"
        resources.ApplyResources(ValueListItem3, "ValueListItem3")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem4.DataValue = "S"
        resources.ApplyResources(ValueListItem4, "ValueListItem4")
        ValueListItem4.ForceApplyResources = ""
        ValueListItem5.DataValue = "O"
        resources.ApplyResources(ValueListItem5, "ValueListItem5")
        ValueListItem5.ForceApplyResources = ""
        ValueListItem52.DataValue = "B"
        resources.ApplyResources(ValueListItem52, "ValueListItem52")
        ValueListItem52.ForceApplyResources = ""
        Me.cmb_FirmaTip.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem52})
        resources.ApplyResources(Me.cmb_FirmaTip, "cmb_FirmaTip")
        Me.cmb_FirmaTip.Name = "cmb_FirmaTip"
        '
        'txt_emri
        '
        resources.ApplyResources(Me.txt_emri, "txt_emri")
        Me.txt_emri.Name = "txt_emri"
        '
        'txt_emrishkurt
        '
        resources.ApplyResources(Me.txt_emrishkurt, "txt_emrishkurt")
        Me.txt_emrishkurt.Name = "txt_emrishkurt"
        '
        'txt_arkaNum
        '
        resources.ApplyResources(Me.txt_arkaNum, "txt_arkaNum")
        Me.txt_arkaNum.Name = "txt_arkaNum"
        '
        'txt_numTatimor
        '
        resources.ApplyResources(Me.txt_numTatimor, "txt_numTatimor")
        Me.txt_numTatimor.Name = "txt_numTatimor"
        '
        'cmb_regjistri
        '
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_regjistri.DisplayLayout.Appearance = Appearance3
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.cmb_regjistri.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cmb_regjistri.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_regjistri.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_regjistri.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_regjistri.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance5
        Me.cmb_regjistri.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance6.BackColor2 = System.Drawing.SystemColors.Control
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_regjistri.DisplayLayout.GroupByBox.PromptAppearance = Appearance6
        Me.cmb_regjistri.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_regjistri.DisplayLayout.MaxRowScrollRegions = 1
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_regjistri.DisplayLayout.Override.ActiveCellAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.SystemColors.Highlight
        Appearance8.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_regjistri.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Me.cmb_regjistri.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_regjistri.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_regjistri.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_regjistri.DisplayLayout.Override.CellAppearance = Appearance10
        Me.cmb_regjistri.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_regjistri.DisplayLayout.Override.CellPadding = 0
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_regjistri.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.cmb_regjistri.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.cmb_regjistri.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_regjistri.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.Color.Silver
        Me.cmb_regjistri.DisplayLayout.Override.RowAppearance = Appearance13
        Me.cmb_regjistri.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_regjistri.DisplayLayout.Override.TemplateAddRowAppearance = Appearance14
        Me.cmb_regjistri.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_regjistri.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_regjistri.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_regjistri, "cmb_regjistri")
        Me.cmb_regjistri.Name = "cmb_regjistri"
        '
        'txt_nrAmz
        '
        resources.ApplyResources(Me.txt_nrAmz, "txt_nrAmz")
        Me.txt_nrAmz.Name = "txt_nrAmz"
        '
        'txt_llog1
        '
        resources.ApplyResources(Me.txt_llog1, "txt_llog1")
        Me.txt_llog1.Name = "txt_llog1"
        '
        'UltraButton1
        '
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.Name = "UltraButton1"
        '
        'txt_llog2
        '
        resources.ApplyResources(Me.txt_llog2, "txt_llog2")
        Me.txt_llog2.Name = "txt_llog2"
        '
        'opt_MK
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Appearance15.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_MK.Appearance = Appearance15
        Me.opt_MK.BackColor = System.Drawing.Color.Transparent
        Me.opt_MK.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_MK.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.opt_MK.CheckedIndex = 1
        ValueListItem7.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem7, "ValueListItem7")
        ValueListItem7.ForceApplyResources = ""
        ValueListItem8.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem8, "ValueListItem8")
        ValueListItem8.ForceApplyResources = ""
        Me.opt_MK.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem8})
        resources.ApplyResources(Me.opt_MK, "opt_MK")
        Me.opt_MK.Name = "opt_MK"
        '
        'txt_log3
        '
        resources.ApplyResources(Me.txt_log3, "txt_log3")
        Me.txt_log3.Name = "txt_log3"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'txt_llog4
        '
        resources.ApplyResources(Me.txt_llog4, "txt_llog4")
        Me.txt_llog4.Name = "txt_llog4"
        '
        'txt_dep1
        '
        Me.txt_dep1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_dep1, "txt_dep1")
        Me.txt_dep1.Name = "txt_dep1"
        '
        'UltraLabel14
        '
        Appearance16.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel14.Appearance = Appearance16
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'UltraLabel12
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel12.Appearance = Appearance17
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'txt_dep2
        '
        Me.txt_dep2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_dep2, "txt_dep2")
        Me.txt_dep2.Name = "txt_dep2"
        '
        'UltraLabel10
        '
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel10.Appearance = Appearance18
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'txt_dep3
        '
        Me.txt_dep3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_dep3, "txt_dep3")
        Me.txt_dep3.Name = "txt_dep3"
        '
        'UltraLabel8
        '
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel8.Appearance = Appearance19
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'txt_adresa
        '
        resources.ApplyResources(Me.txt_adresa, "txt_adresa")
        Me.txt_adresa.Name = "txt_adresa"
        '
        'txt_adresanum
        '
        Me.txt_adresanum.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_adresanum, "txt_adresanum")
        Me.txt_adresanum.Name = "txt_adresanum"
        '
        'UltraLabel13
        '
        Appearance20.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel13.Appearance = Appearance20
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel11
        '
        Appearance21.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel11.Appearance = Appearance21
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'txt_qyteti
        '
        resources.ApplyResources(Me.txt_qyteti, "txt_qyteti")
        Me.txt_qyteti.Name = "txt_qyteti"
        '
        'UltraLabel9
        '
        Appearance22.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel9.Appearance = Appearance22
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'txt_posta
        '
        Me.txt_posta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_posta, "txt_posta")
        Me.txt_posta.Name = "txt_posta"
        '
        'UltraLabel7
        '
        Appearance23.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel7.Appearance = Appearance23
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'txt_tel
        '
        Me.txt_tel.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_tel, "txt_tel")
        Me.txt_tel.Name = "txt_tel"
        '
        'UltraLabel22
        '
        Appearance24.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel22.Appearance = Appearance24
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        Me.UltraLabel22.Name = "UltraLabel22"
        '
        'txt_email
        '
        resources.ApplyResources(Me.txt_email, "txt_email")
        Me.txt_email.Name = "txt_email"
        '
        'UltraLabel20
        '
        Appearance25.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel20.Appearance = Appearance25
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'txt_telfax
        '
        Me.txt_telfax.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_telfax, "txt_telfax")
        Me.txt_telfax.Name = "txt_telfax"
        '
        'UltraLabel21
        '
        Appearance26.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel21.Appearance = Appearance26
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'txt_web
        '
        resources.ApplyResources(Me.txt_web, "txt_web")
        Me.txt_web.Name = "txt_web"
        '
        'UltraLabel19
        '
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel19.Appearance = Appearance27
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'txt_dep4
        '
        Me.txt_dep4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_dep4, "txt_dep4")
        Me.txt_dep4.Name = "txt_dep4"
        '
        'UltraLabel23
        '
        Appearance28.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel23.Appearance = Appearance28
        resources.ApplyResources(Me.UltraLabel23, "UltraLabel23")
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'UltraLabel15
        '
        Appearance29.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel15.Appearance = Appearance29
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'UltraLabel18
        '
        Appearance30.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel18.Appearance = Appearance30
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'UltraLabel1
        '
        Appearance31.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel1.Appearance = Appearance31
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel24
        '
        Appearance32.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel24.Appearance = Appearance32
        resources.ApplyResources(Me.UltraLabel24, "UltraLabel24")
        Me.UltraLabel24.Name = "UltraLabel24"
        '
        'UltraLabel17
        '
        Appearance33.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel17.Appearance = Appearance33
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'UltraLabel3
        '
        Appearance34.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel3.Appearance = Appearance34
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraLabel6
        '
        Appearance35.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel6.Appearance = Appearance35
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel5
        '
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel5.Appearance = Appearance36
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel26
        '
        Appearance37.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel26.Appearance = Appearance37
        resources.ApplyResources(Me.UltraLabel26, "UltraLabel26")
        Me.UltraLabel26.Name = "UltraLabel26"
        '
        'UltraLabel4
        '
        Appearance38.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel4.Appearance = Appearance38
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraLabel25
        '
        Appearance39.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel25.Appearance = Appearance39
        resources.ApplyResources(Me.UltraLabel25, "UltraLabel25")
        Me.UltraLabel25.Name = "UltraLabel25"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox30)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox29)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox27)
        Me.UltraTabPageControl2.Controls.Add(Me.cmb_Rumbulaksim)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox26)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox25)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox24)
        Me.UltraTabPageControl2.Controls.Add(Me.email_info)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel34)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox22)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox21)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox20)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox19)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox18)
        Me.UltraTabPageControl2.Controls.Add(Me.opt_ArtBarkod_shk)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox14)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox12)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox13)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox11)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox8)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox6)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox7)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox5)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox4)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox2)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox3)
        Me.UltraTabPageControl2.Controls.Add(Me.Vid_Konto)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox1)
        resources.ApplyResources(Me.UltraTabPageControl2, "UltraTabPageControl2")
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        '
        'UltraGroupBox30
        '
        Appearance40.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox30.Appearance = Appearance40
        Me.UltraGroupBox30.Controls.Add(Me.opt_AnalitikaBrKar)
        resources.ApplyResources(Me.UltraGroupBox30, "UltraGroupBox30")
        Me.UltraGroupBox30.Name = "UltraGroupBox30"
        '
        'opt_AnalitikaBrKar
        '
        Appearance41.BackColor = System.Drawing.Color.Transparent
        Appearance41.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_AnalitikaBrKar.Appearance = Appearance41
        Me.opt_AnalitikaBrKar.BackColor = System.Drawing.Color.Transparent
        Me.opt_AnalitikaBrKar.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_AnalitikaBrKar.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem87.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem87.DataValue = "6"
        resources.ApplyResources(ValueListItem87, "ValueListItem87")
        ValueListItem87.ForceApplyResources = ""
        ValueListItem88.DataValue = "7"
        resources.ApplyResources(ValueListItem88, "ValueListItem88")
        ValueListItem88.ForceApplyResources = ""
        ValueListItem89.DataValue = "8"
        resources.ApplyResources(ValueListItem89, "ValueListItem89")
        ValueListItem89.ForceApplyResources = ""
        Me.opt_AnalitikaBrKar.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem87, ValueListItem88, ValueListItem89})
        Me.opt_AnalitikaBrKar.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_AnalitikaBrKar, "opt_AnalitikaBrKar")
        Me.opt_AnalitikaBrKar.Name = "opt_AnalitikaBrKar"
        '
        'UltraGroupBox29
        '
        Appearance42.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox29.Appearance = Appearance42
        Me.UltraGroupBox29.Controls.Add(Me.opt_Knig_prg)
        resources.ApplyResources(Me.UltraGroupBox29, "UltraGroupBox29")
        Me.UltraGroupBox29.Name = "UltraGroupBox29"
        '
        'opt_Knig_prg
        '
        Appearance43.BackColor = System.Drawing.Color.Transparent
        Appearance43.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_Knig_prg.Appearance = Appearance43
        Me.opt_Knig_prg.BackColor = System.Drawing.Color.Transparent
        Me.opt_Knig_prg.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Knig_prg.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem22.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem22.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem22, "ValueListItem22")
        ValueListItem22.ForceApplyResources = ""
        ValueListItem23.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem23, "ValueListItem23")
        ValueListItem23.ForceApplyResources = ""
        Me.opt_Knig_prg.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem22, ValueListItem23})
        Me.opt_Knig_prg.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_Knig_prg, "opt_Knig_prg")
        Me.opt_Knig_prg.Name = "opt_Knig_prg"
        '
        'UltraGroupBox27
        '
        Appearance44.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox27.Appearance = Appearance44
        Me.UltraGroupBox27.Controls.Add(Me.opt_IspratToFaktGrup)
        resources.ApplyResources(Me.UltraGroupBox27, "UltraGroupBox27")
        Me.UltraGroupBox27.Name = "UltraGroupBox27"
        '
        'opt_IspratToFaktGrup
        '
        Appearance45.BackColor = System.Drawing.Color.Transparent
        Appearance45.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_IspratToFaktGrup.Appearance = Appearance45
        Me.opt_IspratToFaktGrup.BackColor = System.Drawing.Color.Transparent
        Me.opt_IspratToFaktGrup.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_IspratToFaktGrup.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem63.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem63.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem63, "ValueListItem63")
        ValueListItem63.ForceApplyResources = ""
        ValueListItem64.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem64, "ValueListItem64")
        ValueListItem64.ForceApplyResources = ""
        Me.opt_IspratToFaktGrup.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem63, ValueListItem64})
        Me.opt_IspratToFaktGrup.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_IspratToFaktGrup, "opt_IspratToFaktGrup")
        Me.opt_IspratToFaktGrup.Name = "opt_IspratToFaktGrup"
        '
        'cmb_Rumbulaksim
        '
        ValueListItem72.DataValue = CType(0, Short)
        resources.ApplyResources(ValueListItem72, "ValueListItem72")
        ValueListItem72.ForceApplyResources = ""
        ValueListItem73.DataValue = "1"
        resources.ApplyResources(ValueListItem73, "ValueListItem73")
        ValueListItem73.ForceApplyResources = ""
        ValueListItem74.DataValue = CType(2, Short)
        resources.ApplyResources(ValueListItem74, "ValueListItem74")
        ValueListItem74.ForceApplyResources = ""
        ValueListItem75.DataValue = CType(3, Short)
        resources.ApplyResources(ValueListItem75, "ValueListItem75")
        ValueListItem75.ForceApplyResources = ""
        ValueListItem76.DataValue = CType(4, Short)
        resources.ApplyResources(ValueListItem76, "ValueListItem76")
        ValueListItem76.ForceApplyResources = ""
        Me.cmb_Rumbulaksim.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem72, ValueListItem73, ValueListItem74, ValueListItem75, ValueListItem76})
        resources.ApplyResources(Me.cmb_Rumbulaksim, "cmb_Rumbulaksim")
        Me.cmb_Rumbulaksim.Name = "cmb_Rumbulaksim"
        '
        'UltraGroupBox26
        '
        Appearance46.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox26.Appearance = Appearance46
        Me.UltraGroupBox26.Controls.Add(Me.opt_nam_zaliha_od_rab_nalog)
        resources.ApplyResources(Me.UltraGroupBox26, "UltraGroupBox26")
        Me.UltraGroupBox26.Name = "UltraGroupBox26"
        '
        'opt_nam_zaliha_od_rab_nalog
        '
        Appearance47.BackColor = System.Drawing.Color.Transparent
        Appearance47.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_nam_zaliha_od_rab_nalog.Appearance = Appearance47
        Me.opt_nam_zaliha_od_rab_nalog.BackColor = System.Drawing.Color.Transparent
        Me.opt_nam_zaliha_od_rab_nalog.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_nam_zaliha_od_rab_nalog.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem24.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem24.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem24, "ValueListItem24")
        ValueListItem24.ForceApplyResources = ""
        ValueListItem25.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem25, "ValueListItem25")
        ValueListItem25.ForceApplyResources = ""
        Me.opt_nam_zaliha_od_rab_nalog.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem24, ValueListItem25})
        Me.opt_nam_zaliha_od_rab_nalog.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_nam_zaliha_od_rab_nalog, "opt_nam_zaliha_od_rab_nalog")
        Me.opt_nam_zaliha_od_rab_nalog.Name = "opt_nam_zaliha_od_rab_nalog"
        '
        'UltraGroupBox25
        '
        Appearance48.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox25.Appearance = Appearance48
        Me.UltraGroupBox25.Controls.Add(Me.opt_Cena_OE)
        resources.ApplyResources(Me.UltraGroupBox25, "UltraGroupBox25")
        Me.UltraGroupBox25.Name = "UltraGroupBox25"
        '
        'opt_Cena_OE
        '
        Appearance49.BackColor = System.Drawing.Color.Transparent
        Appearance49.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_Cena_OE.Appearance = Appearance49
        Me.opt_Cena_OE.BackColor = System.Drawing.Color.Transparent
        Me.opt_Cena_OE.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Cena_OE.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem39.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem39.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem39, "ValueListItem39")
        ValueListItem39.ForceApplyResources = ""
        ValueListItem40.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem40, "ValueListItem40")
        ValueListItem40.ForceApplyResources = ""
        Me.opt_Cena_OE.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem39, ValueListItem40})
        Me.opt_Cena_OE.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_Cena_OE, "opt_Cena_OE")
        Me.opt_Cena_OE.Name = "opt_Cena_OE"
        '
        'UltraLabel16
        '
        Appearance50.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel16.Appearance = Appearance50
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'UltraGroupBox24
        '
        Appearance51.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox24.Appearance = Appearance51
        Me.UltraGroupBox24.Controls.Add(Me.cmb_valuta)
        resources.ApplyResources(Me.UltraGroupBox24, "UltraGroupBox24")
        Me.UltraGroupBox24.Name = "UltraGroupBox24"
        '
        'cmb_valuta
        '
        ValueListItem65.DataValue = "DEN"
        resources.ApplyResources(ValueListItem65, "ValueListItem65")
        ValueListItem65.ForceApplyResources = ""
        ValueListItem66.DataValue = "EUR"
        resources.ApplyResources(ValueListItem66, "ValueListItem66")
        ValueListItem66.ForceApplyResources = ""
        ValueListItem67.DataValue = "USD"
        resources.ApplyResources(ValueListItem67, "ValueListItem67")
        ValueListItem67.ForceApplyResources = ""
        ValueListItem68.DataValue = "CHF"
        resources.ApplyResources(ValueListItem68, "ValueListItem68")
        ValueListItem68.ForceApplyResources = ""
        ValueListItem69.DataValue = "YTL"
        resources.ApplyResources(ValueListItem69, "ValueListItem69")
        ValueListItem69.ForceApplyResources = ""
        Me.cmb_valuta.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem65, ValueListItem66, ValueListItem67, ValueListItem68, ValueListItem69})
        resources.ApplyResources(Me.cmb_valuta, "cmb_valuta")
        Me.cmb_valuta.Name = "cmb_valuta"
        '
        'email_info
        '
        resources.ApplyResources(Me.email_info, "email_info")
        Me.email_info.Name = "email_info"
        '
        'UltraLabel34
        '
        Appearance52.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel34.Appearance = Appearance52
        resources.ApplyResources(Me.UltraLabel34, "UltraLabel34")
        Me.UltraLabel34.Name = "UltraLabel34"
        '
        'UltraGroupBox22
        '
        Appearance53.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox22.Appearance = Appearance53
        Me.UltraGroupBox22.Controls.Add(Me.opt_Fakt_Br)
        resources.ApplyResources(Me.UltraGroupBox22, "UltraGroupBox22")
        Me.UltraGroupBox22.Name = "UltraGroupBox22"
        '
        'opt_Fakt_Br
        '
        Appearance54.BackColor = System.Drawing.Color.Transparent
        Appearance54.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_Fakt_Br.Appearance = Appearance54
        Me.opt_Fakt_Br.BackColor = System.Drawing.Color.Transparent
        Me.opt_Fakt_Br.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Fakt_Br.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem11.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem11.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem11, "ValueListItem11")
        ValueListItem11.ForceApplyResources = ""
        ValueListItem13.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem13, "ValueListItem13")
        ValueListItem13.ForceApplyResources = ""
        Me.opt_Fakt_Br.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem11, ValueListItem13})
        Me.opt_Fakt_Br.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_Fakt_Br, "opt_Fakt_Br")
        Me.opt_Fakt_Br.Name = "opt_Fakt_Br"
        '
        'UltraGroupBox21
        '
        Appearance55.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox21.Appearance = Appearance55
        Me.UltraGroupBox21.Controls.Add(Me.Opt_Kol_Rok)
        resources.ApplyResources(Me.UltraGroupBox21, "UltraGroupBox21")
        Me.UltraGroupBox21.Name = "UltraGroupBox21"
        '
        'Opt_Kol_Rok
        '
        Appearance56.BackColor = System.Drawing.Color.Transparent
        Appearance56.BackColor2 = System.Drawing.Color.Transparent
        Me.Opt_Kol_Rok.Appearance = Appearance56
        Me.Opt_Kol_Rok.BackColor = System.Drawing.Color.Transparent
        Me.Opt_Kol_Rok.BackColorInternal = System.Drawing.Color.Transparent
        Me.Opt_Kol_Rok.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem57.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem57.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem57, "ValueListItem57")
        ValueListItem57.ForceApplyResources = ""
        ValueListItem58.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem58, "ValueListItem58")
        ValueListItem58.ForceApplyResources = ""
        Me.Opt_Kol_Rok.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem57, ValueListItem58})
        Me.Opt_Kol_Rok.ItemSpacingVertical = 10
        resources.ApplyResources(Me.Opt_Kol_Rok, "Opt_Kol_Rok")
        Me.Opt_Kol_Rok.Name = "Opt_Kol_Rok"
        '
        'UltraGroupBox20
        '
        Appearance57.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox20.Appearance = Appearance57
        Me.UltraGroupBox20.Controls.Add(Me.Opt_Kol_Serija)
        resources.ApplyResources(Me.UltraGroupBox20, "UltraGroupBox20")
        Me.UltraGroupBox20.Name = "UltraGroupBox20"
        '
        'Opt_Kol_Serija
        '
        Appearance58.BackColor = System.Drawing.Color.Transparent
        Appearance58.BackColor2 = System.Drawing.Color.Transparent
        Me.Opt_Kol_Serija.Appearance = Appearance58
        Me.Opt_Kol_Serija.BackColor = System.Drawing.Color.Transparent
        Me.Opt_Kol_Serija.BackColorInternal = System.Drawing.Color.Transparent
        Me.Opt_Kol_Serija.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem53.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem53.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem53, "ValueListItem53")
        ValueListItem53.ForceApplyResources = ""
        ValueListItem54.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem54, "ValueListItem54")
        ValueListItem54.ForceApplyResources = ""
        Me.Opt_Kol_Serija.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem53, ValueListItem54})
        Me.Opt_Kol_Serija.ItemSpacingVertical = 10
        resources.ApplyResources(Me.Opt_Kol_Serija, "Opt_Kol_Serija")
        Me.Opt_Kol_Serija.Name = "Opt_Kol_Serija"
        '
        'UltraGroupBox19
        '
        Appearance59.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox19.Appearance = Appearance59
        Me.UltraGroupBox19.Controls.Add(Me.Opt_Fin_Stavki_DolziPob)
        resources.ApplyResources(Me.UltraGroupBox19, "UltraGroupBox19")
        Me.UltraGroupBox19.Name = "UltraGroupBox19"
        '
        'Opt_Fin_Stavki_DolziPob
        '
        Appearance60.BackColor = System.Drawing.Color.Transparent
        Appearance60.BackColor2 = System.Drawing.Color.Transparent
        Me.Opt_Fin_Stavki_DolziPob.Appearance = Appearance60
        Me.Opt_Fin_Stavki_DolziPob.BackColor = System.Drawing.Color.Transparent
        Me.Opt_Fin_Stavki_DolziPob.BackColorInternal = System.Drawing.Color.Transparent
        Me.Opt_Fin_Stavki_DolziPob.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem18.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem18.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem18, "ValueListItem18")
        ValueListItem18.ForceApplyResources = ""
        ValueListItem19.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem19, "ValueListItem19")
        ValueListItem19.ForceApplyResources = ""
        Me.Opt_Fin_Stavki_DolziPob.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem18, ValueListItem19})
        Me.Opt_Fin_Stavki_DolziPob.ItemSpacingVertical = 10
        resources.ApplyResources(Me.Opt_Fin_Stavki_DolziPob, "Opt_Fin_Stavki_DolziPob")
        Me.Opt_Fin_Stavki_DolziPob.Name = "Opt_Fin_Stavki_DolziPob"
        '
        'UltraGroupBox18
        '
        Appearance61.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox18.Appearance = Appearance61
        Me.UltraGroupBox18.Controls.Add(Me.opt_Vid_Ceni_Isptanica)
        resources.ApplyResources(Me.UltraGroupBox18, "UltraGroupBox18")
        Me.UltraGroupBox18.Name = "UltraGroupBox18"
        '
        'opt_Vid_Ceni_Isptanica
        '
        Appearance62.BackColor = System.Drawing.Color.Transparent
        Appearance62.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_Vid_Ceni_Isptanica.Appearance = Appearance62
        Me.opt_Vid_Ceni_Isptanica.BackColor = System.Drawing.Color.Transparent
        Me.opt_Vid_Ceni_Isptanica.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Vid_Ceni_Isptanica.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem47.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem47, "ValueListItem47")
        ValueListItem47.ForceApplyResources = ""
        ValueListItem48.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem48, "ValueListItem48")
        ValueListItem48.ForceApplyResources = ""
        Me.opt_Vid_Ceni_Isptanica.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem47, ValueListItem48})
        Me.opt_Vid_Ceni_Isptanica.ItemSpacingVertical = 6
        resources.ApplyResources(Me.opt_Vid_Ceni_Isptanica, "opt_Vid_Ceni_Isptanica")
        Me.opt_Vid_Ceni_Isptanica.Name = "opt_Vid_Ceni_Isptanica"
        '
        'opt_ArtBarkod_shk
        '
        Appearance63.BackColor = System.Drawing.Color.Transparent
        Me.opt_ArtBarkod_shk.Appearance = Appearance63
        Me.opt_ArtBarkod_shk.Controls.Add(Me.opt_ArtBarkod_shk1)
        resources.ApplyResources(Me.opt_ArtBarkod_shk, "opt_ArtBarkod_shk")
        Me.opt_ArtBarkod_shk.Name = "opt_ArtBarkod_shk"
        '
        'opt_ArtBarkod_shk1
        '
        Appearance64.BackColor = System.Drawing.Color.Transparent
        Appearance64.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_ArtBarkod_shk1.Appearance = Appearance64
        Me.opt_ArtBarkod_shk1.BackColor = System.Drawing.Color.Transparent
        Me.opt_ArtBarkod_shk1.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_ArtBarkod_shk1.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem20.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem20, "ValueListItem20")
        ValueListItem20.ForceApplyResources = ""
        ValueListItem21.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem21.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem21, "ValueListItem21")
        ValueListItem21.ForceApplyResources = ""
        Me.opt_ArtBarkod_shk1.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem20, ValueListItem21})
        Me.opt_ArtBarkod_shk1.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_ArtBarkod_shk1, "opt_ArtBarkod_shk1")
        Me.opt_ArtBarkod_shk1.Name = "opt_ArtBarkod_shk1"
        '
        'UltraGroupBox14
        '
        Appearance65.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox14.Appearance = Appearance65
        Me.UltraGroupBox14.Controls.Add(Me.opt_Prom_Dok)
        resources.ApplyResources(Me.UltraGroupBox14, "UltraGroupBox14")
        Me.UltraGroupBox14.Name = "UltraGroupBox14"
        '
        'opt_Prom_Dok
        '
        Appearance66.BackColor = System.Drawing.Color.Transparent
        Appearance66.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_Prom_Dok.Appearance = Appearance66
        Me.opt_Prom_Dok.BackColor = System.Drawing.Color.Transparent
        Me.opt_Prom_Dok.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Prom_Dok.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem41.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem41, "ValueListItem41")
        ValueListItem41.ForceApplyResources = ""
        ValueListItem42.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem42.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem42, "ValueListItem42")
        ValueListItem42.ForceApplyResources = ""
        Me.opt_Prom_Dok.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem41, ValueListItem42})
        Me.opt_Prom_Dok.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_Prom_Dok, "opt_Prom_Dok")
        Me.opt_Prom_Dok.Name = "opt_Prom_Dok"
        '
        'UltraGroupBox12
        '
        Appearance67.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox12.Appearance = Appearance67
        Me.UltraGroupBox12.Controls.Add(Me.opt_ClubCardVkupno)
        resources.ApplyResources(Me.UltraGroupBox12, "UltraGroupBox12")
        Me.UltraGroupBox12.Name = "UltraGroupBox12"
        '
        'opt_ClubCardVkupno
        '
        Appearance68.BackColor = System.Drawing.Color.Transparent
        Appearance68.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_ClubCardVkupno.Appearance = Appearance68
        Me.opt_ClubCardVkupno.BackColor = System.Drawing.Color.Transparent
        Me.opt_ClubCardVkupno.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_ClubCardVkupno.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem83.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem83.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem83, "ValueListItem83")
        ValueListItem83.ForceApplyResources = ""
        ValueListItem84.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem84, "ValueListItem84")
        ValueListItem84.ForceApplyResources = ""
        Me.opt_ClubCardVkupno.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem83, ValueListItem84})
        Me.opt_ClubCardVkupno.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_ClubCardVkupno, "opt_ClubCardVkupno")
        Me.opt_ClubCardVkupno.Name = "opt_ClubCardVkupno"
        '
        'UltraGroupBox13
        '
        Appearance69.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox13.Appearance = Appearance69
        Me.UltraGroupBox13.Controls.Add(Me.opt_isp_Slika)
        resources.ApplyResources(Me.UltraGroupBox13, "UltraGroupBox13")
        Me.UltraGroupBox13.Name = "UltraGroupBox13"
        '
        'opt_isp_Slika
        '
        Appearance70.BackColor = System.Drawing.Color.Transparent
        Appearance70.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_isp_Slika.Appearance = Appearance70
        Me.opt_isp_Slika.BackColor = System.Drawing.Color.Transparent
        Me.opt_isp_Slika.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_isp_Slika.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem70.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem70, "ValueListItem70")
        ValueListItem70.ForceApplyResources = ""
        ValueListItem71.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem71.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem71, "ValueListItem71")
        ValueListItem71.ForceApplyResources = ""
        Me.opt_isp_Slika.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem70, ValueListItem71})
        Me.opt_isp_Slika.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_isp_Slika, "opt_isp_Slika")
        Me.opt_isp_Slika.Name = "opt_isp_Slika"
        '
        'UltraGroupBox11
        '
        Appearance71.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox11.Appearance = Appearance71
        Me.UltraGroupBox11.Controls.Add(Me.opt_Kusur)
        resources.ApplyResources(Me.UltraGroupBox11, "UltraGroupBox11")
        Me.UltraGroupBox11.Name = "UltraGroupBox11"
        '
        'opt_Kusur
        '
        Appearance72.BackColor = System.Drawing.Color.Transparent
        Appearance72.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_Kusur.Appearance = Appearance72
        Me.opt_Kusur.BackColor = System.Drawing.Color.Transparent
        Me.opt_Kusur.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Kusur.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem37.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem37, "ValueListItem37")
        ValueListItem37.ForceApplyResources = ""
        ValueListItem38.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem38.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem38, "ValueListItem38")
        ValueListItem38.ForceApplyResources = ""
        Me.opt_Kusur.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem37, ValueListItem38})
        Me.opt_Kusur.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_Kusur, "opt_Kusur")
        Me.opt_Kusur.Name = "opt_Kusur"
        '
        'UltraGroupBox8
        '
        Appearance73.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox8.Appearance = Appearance73
        Me.UltraGroupBox8.Controls.Add(Me.Opt_Art_Paket)
        resources.ApplyResources(Me.UltraGroupBox8, "UltraGroupBox8")
        Me.UltraGroupBox8.Name = "UltraGroupBox8"
        '
        'Opt_Art_Paket
        '
        Appearance74.BackColor = System.Drawing.Color.Transparent
        Appearance74.BackColor2 = System.Drawing.Color.Transparent
        Me.Opt_Art_Paket.Appearance = Appearance74
        Me.Opt_Art_Paket.BackColor = System.Drawing.Color.Transparent
        Me.Opt_Art_Paket.BackColorInternal = System.Drawing.Color.Transparent
        Me.Opt_Art_Paket.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem33.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem33, "ValueListItem33")
        ValueListItem33.ForceApplyResources = ""
        ValueListItem34.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem34.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem34, "ValueListItem34")
        ValueListItem34.ForceApplyResources = ""
        Me.Opt_Art_Paket.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem33, ValueListItem34})
        Me.Opt_Art_Paket.ItemSpacingVertical = 10
        resources.ApplyResources(Me.Opt_Art_Paket, "Opt_Art_Paket")
        Me.Opt_Art_Paket.Name = "Opt_Art_Paket"
        '
        'UltraGroupBox6
        '
        Appearance75.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox6.Appearance = Appearance75
        Me.UltraGroupBox6.Controls.Add(Me.opt_maloprodazba)
        resources.ApplyResources(Me.UltraGroupBox6, "UltraGroupBox6")
        Me.UltraGroupBox6.Name = "UltraGroupBox6"
        '
        'opt_maloprodazba
        '
        Appearance76.BackColor = System.Drawing.Color.Transparent
        Appearance76.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_maloprodazba.Appearance = Appearance76
        Me.opt_maloprodazba.BackColor = System.Drawing.Color.Transparent
        Me.opt_maloprodazba.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_maloprodazba.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem85.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem85.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem85, "ValueListItem85")
        ValueListItem85.ForceApplyResources = ""
        ValueListItem86.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem86, "ValueListItem86")
        ValueListItem86.ForceApplyResources = ""
        Me.opt_maloprodazba.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem85, ValueListItem86})
        Me.opt_maloprodazba.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_maloprodazba, "opt_maloprodazba")
        Me.opt_maloprodazba.Name = "opt_maloprodazba"
        '
        'UltraGroupBox7
        '
        Appearance77.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox7.Appearance = Appearance77
        Me.UltraGroupBox7.Controls.Add(Me.Opt_Art_Opis)
        resources.ApplyResources(Me.UltraGroupBox7, "UltraGroupBox7")
        Me.UltraGroupBox7.Name = "UltraGroupBox7"
        '
        'Opt_Art_Opis
        '
        Appearance78.BackColor = System.Drawing.Color.Transparent
        Appearance78.BackColor2 = System.Drawing.Color.Transparent
        Me.Opt_Art_Opis.Appearance = Appearance78
        Me.Opt_Art_Opis.BackColor = System.Drawing.Color.Transparent
        Me.Opt_Art_Opis.BackColorInternal = System.Drawing.Color.Transparent
        Me.Opt_Art_Opis.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Opt_Art_Opis.CheckedIndex = 1
        ValueListItem55.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem55.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem55, "ValueListItem55")
        ValueListItem55.ForceApplyResources = ""
        ValueListItem56.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem56, "ValueListItem56")
        ValueListItem56.ForceApplyResources = ""
        Me.Opt_Art_Opis.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem55, ValueListItem56})
        Me.Opt_Art_Opis.ItemSpacingVertical = 10
        resources.ApplyResources(Me.Opt_Art_Opis, "Opt_Art_Opis")
        Me.Opt_Art_Opis.Name = "Opt_Art_Opis"
        '
        'UltraGroupBox5
        '
        Appearance79.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox5.Appearance = Appearance79
        Me.UltraGroupBox5.Controls.Add(Me.opt_Barcode)
        resources.ApplyResources(Me.UltraGroupBox5, "UltraGroupBox5")
        Me.UltraGroupBox5.Name = "UltraGroupBox5"
        '
        'opt_Barcode
        '
        Appearance80.BackColor = System.Drawing.Color.Transparent
        Appearance80.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_Barcode.Appearance = Appearance80
        Me.opt_Barcode.BackColor = System.Drawing.Color.Transparent
        Me.opt_Barcode.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Barcode.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem90.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem90.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem90, "ValueListItem90")
        ValueListItem90.ForceApplyResources = ""
        ValueListItem91.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem91, "ValueListItem91")
        ValueListItem91.ForceApplyResources = ""
        Me.opt_Barcode.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem90, ValueListItem91})
        Me.opt_Barcode.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_Barcode, "opt_Barcode")
        Me.opt_Barcode.Name = "opt_Barcode"
        '
        'UltraGroupBox4
        '
        Appearance81.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox4.Appearance = Appearance81
        Me.UltraGroupBox4.Controls.Add(Me.opt_fin)
        resources.ApplyResources(Me.UltraGroupBox4, "UltraGroupBox4")
        Me.UltraGroupBox4.Name = "UltraGroupBox4"
        '
        'opt_fin
        '
        Appearance82.BackColor = System.Drawing.Color.Transparent
        Appearance82.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_fin.Appearance = Appearance82
        Me.opt_fin.BackColor = System.Drawing.Color.Transparent
        Me.opt_fin.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_fin.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem50.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem50.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem50, "ValueListItem50")
        ValueListItem50.ForceApplyResources = ""
        ValueListItem51.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem51, "ValueListItem51")
        ValueListItem51.ForceApplyResources = ""
        Me.opt_fin.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem50, ValueListItem51})
        Me.opt_fin.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_fin, "opt_fin")
        Me.opt_fin.Name = "opt_fin"
        '
        'UltraGroupBox2
        '
        Appearance83.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox2.Appearance = Appearance83
        Me.UltraGroupBox2.Controls.Add(Me.pic_Box_Odluka)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel28)
        Me.UltraGroupBox2.Controls.Add(Me.opt_NabCena)
        Me.UltraGroupBox2.Controls.Add(Me.btn_Snimi_odluka)
        Me.UltraGroupBox2.Controls.Add(Me.btn_Prikaci_Odluka)
        resources.ApplyResources(Me.UltraGroupBox2, "UltraGroupBox2")
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        '
        'pic_Box_Odluka
        '
        Appearance84.BackColor = System.Drawing.Color.White
        Me.pic_Box_Odluka.Appearance = Appearance84
        Me.pic_Box_Odluka.BorderShadowColor = System.Drawing.Color.Empty
        resources.ApplyResources(Me.pic_Box_Odluka, "pic_Box_Odluka")
        Me.pic_Box_Odluka.Name = "pic_Box_Odluka"
        '
        'UltraLabel28
        '
        resources.ApplyResources(Me.UltraLabel28, "UltraLabel28")
        Me.UltraLabel28.Name = "UltraLabel28"
        '
        'opt_NabCena
        '
        Appearance85.BackColor = System.Drawing.Color.Transparent
        Appearance85.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_NabCena.Appearance = Appearance85
        Me.opt_NabCena.BackColor = System.Drawing.Color.Transparent
        Me.opt_NabCena.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_NabCena.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem1.DataValue = CType(2, Byte)
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        ValueListItem2.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem2, "ValueListItem2")
        ValueListItem2.ForceApplyResources = ""
        ValueListItem6.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem6, "ValueListItem6")
        ValueListItem6.ForceApplyResources = ""
        ValueListItem49.DataValue = CType(3, Byte)
        resources.ApplyResources(ValueListItem49, "ValueListItem49")
        ValueListItem49.ForceApplyResources = ""
        Me.opt_NabCena.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem6, ValueListItem49})
        Me.opt_NabCena.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_NabCena, "opt_NabCena")
        Me.opt_NabCena.Name = "opt_NabCena"
        '
        'btn_Snimi_odluka
        '
        resources.ApplyResources(Me.btn_Snimi_odluka, "btn_Snimi_odluka")
        Me.btn_Snimi_odluka.Name = "btn_Snimi_odluka"
        Me.btn_Snimi_odluka.UseVisualStyleBackColor = True
        '
        'btn_Prikaci_Odluka
        '
        resources.ApplyResources(Me.btn_Prikaci_Odluka, "btn_Prikaci_Odluka")
        Me.btn_Prikaci_Odluka.Name = "btn_Prikaci_Odluka"
        Me.btn_Prikaci_Odluka.UseVisualStyleBackColor = True
        '
        'UltraGroupBox3
        '
        Appearance86.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox3.Appearance = Appearance86
        Me.UltraGroupBox3.Controls.Add(Me.opt_Vid_zadolzuvanje)
        resources.ApplyResources(Me.UltraGroupBox3, "UltraGroupBox3")
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        '
        'opt_Vid_zadolzuvanje
        '
        Appearance87.BackColor = System.Drawing.Color.Transparent
        Appearance87.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_Vid_zadolzuvanje.Appearance = Appearance87
        Me.opt_Vid_zadolzuvanje.BackColor = System.Drawing.Color.Transparent
        Me.opt_Vid_zadolzuvanje.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Vid_zadolzuvanje.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem9.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem9, "ValueListItem9")
        ValueListItem9.ForceApplyResources = ""
        ValueListItem10.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem10, "ValueListItem10")
        ValueListItem10.ForceApplyResources = ""
        ValueListItem59.DataValue = CType(2, Byte)
        resources.ApplyResources(ValueListItem59, "ValueListItem59")
        ValueListItem59.ForceApplyResources = ""
        Me.opt_Vid_zadolzuvanje.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem10, ValueListItem59})
        Me.opt_Vid_zadolzuvanje.ItemSpacingVertical = 6
        resources.ApplyResources(Me.opt_Vid_zadolzuvanje, "opt_Vid_zadolzuvanje")
        Me.opt_Vid_zadolzuvanje.Name = "opt_Vid_zadolzuvanje"
        '
        'Vid_Konto
        '
        Appearance88.BackColor = System.Drawing.Color.Transparent
        Me.Vid_Konto.Appearance = Appearance88
        Me.Vid_Konto.Controls.Add(Me.Opt_Analitika)
        resources.ApplyResources(Me.Vid_Konto, "Vid_Konto")
        Me.Vid_Konto.Name = "Vid_Konto"
        '
        'Opt_Analitika
        '
        Appearance89.BackColor = System.Drawing.Color.Transparent
        Appearance89.BackColor2 = System.Drawing.Color.Transparent
        Me.Opt_Analitika.Appearance = Appearance89
        Me.Opt_Analitika.BackColor = System.Drawing.Color.Transparent
        Me.Opt_Analitika.BackColorInternal = System.Drawing.Color.Transparent
        Me.Opt_Analitika.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem12.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem12.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem12, "ValueListItem12")
        ValueListItem12.ForceApplyResources = ""
        ValueListItem17.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem17, "ValueListItem17")
        ValueListItem17.ForceApplyResources = ""
        ValueListItem60.DataValue = "2"
        resources.ApplyResources(ValueListItem60, "ValueListItem60")
        ValueListItem60.ForceApplyResources = ""
        Me.Opt_Analitika.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem12, ValueListItem17, ValueListItem60})
        Me.Opt_Analitika.ItemSpacingVertical = 10
        resources.ApplyResources(Me.Opt_Analitika, "Opt_Analitika")
        Me.Opt_Analitika.Name = "Opt_Analitika"
        '
        'UltraGroupBox1
        '
        Appearance90.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox1.Appearance = Appearance90
        Me.UltraGroupBox1.Controls.Add(Me.Opt_Mesecen_DDV)
        resources.ApplyResources(Me.UltraGroupBox1, "UltraGroupBox1")
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        '
        'Opt_Mesecen_DDV
        '
        Appearance91.BackColor = System.Drawing.Color.Transparent
        Appearance91.BackColor2 = System.Drawing.Color.Transparent
        Me.Opt_Mesecen_DDV.Appearance = Appearance91
        Me.Opt_Mesecen_DDV.BackColor = System.Drawing.Color.Transparent
        Me.Opt_Mesecen_DDV.BackColorInternal = System.Drawing.Color.Transparent
        Me.Opt_Mesecen_DDV.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem14.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem14.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem14, "ValueListItem14")
        ValueListItem14.ForceApplyResources = ""
        ValueListItem15.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem15, "ValueListItem15")
        ValueListItem15.ForceApplyResources = ""
        ValueListItem16.DataValue = CType(2, Byte)
        resources.ApplyResources(ValueListItem16, "ValueListItem16")
        ValueListItem16.ForceApplyResources = ""
        Me.Opt_Mesecen_DDV.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem14, ValueListItem15, ValueListItem16})
        Me.Opt_Mesecen_DDV.ItemSpacingVertical = 10
        resources.ApplyResources(Me.Opt_Mesecen_DDV, "Opt_Mesecen_DDV")
        Me.Opt_Mesecen_DDV.Name = "Opt_Mesecen_DDV"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox28)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox23)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox17)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox16)
        Me.UltraTabPageControl3.Controls.Add(Me.t_text_Ispratnica_2)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox15)
        Me.UltraTabPageControl3.Controls.Add(Me.t_text_Faktura_2)
        Me.UltraTabPageControl3.Controls.Add(Me.btn_memorandum_Brishi)
        Me.UltraTabPageControl3.Controls.Add(Me.btn_Memorandum_load)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel32)
        Me.UltraTabPageControl3.Controls.Add(Me.picMemo)
        Me.UltraTabPageControl3.Controls.Add(Me.Button4)
        Me.UltraTabPageControl3.Controls.Add(Me.Button3)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox10)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel30)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel29)
        Me.UltraTabPageControl3.Controls.Add(Me.t_text_Ispratnica)
        Me.UltraTabPageControl3.Controls.Add(Me.t_text_Faktura)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox9)
        resources.ApplyResources(Me.UltraTabPageControl3, "UltraTabPageControl3")
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        '
        'UltraGroupBox28
        '
        Appearance92.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox28.Appearance = Appearance92
        Me.UltraGroupBox28.Controls.Add(Me.opt_grup_art_fakt)
        resources.ApplyResources(Me.UltraGroupBox28, "UltraGroupBox28")
        Me.UltraGroupBox28.Name = "UltraGroupBox28"
        '
        'opt_grup_art_fakt
        '
        Appearance93.BackColor = System.Drawing.Color.Transparent
        Appearance93.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_grup_art_fakt.Appearance = Appearance93
        Me.opt_grup_art_fakt.BackColor = System.Drawing.Color.Transparent
        Me.opt_grup_art_fakt.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_grup_art_fakt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem35.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem35.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem35, "ValueListItem35")
        ValueListItem35.ForceApplyResources = ""
        ValueListItem36.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem36, "ValueListItem36")
        ValueListItem36.ForceApplyResources = ""
        Me.opt_grup_art_fakt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem35, ValueListItem36})
        Me.opt_grup_art_fakt.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_grup_art_fakt, "opt_grup_art_fakt")
        Me.opt_grup_art_fakt.Name = "opt_grup_art_fakt"
        '
        'UltraGroupBox23
        '
        Appearance94.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox23.Appearance = Appearance94
        Me.UltraGroupBox23.Controls.Add(Me.opt_Print_Footer)
        resources.ApplyResources(Me.UltraGroupBox23, "UltraGroupBox23")
        Me.UltraGroupBox23.Name = "UltraGroupBox23"
        '
        'opt_Print_Footer
        '
        Appearance95.BackColor = System.Drawing.Color.Transparent
        Appearance95.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_Print_Footer.Appearance = Appearance95
        Me.opt_Print_Footer.BackColor = System.Drawing.Color.Transparent
        Me.opt_Print_Footer.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Print_Footer.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem45.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem45, "ValueListItem45")
        ValueListItem45.ForceApplyResources = ""
        ValueListItem46.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem46.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem46, "ValueListItem46")
        ValueListItem46.ForceApplyResources = ""
        Me.opt_Print_Footer.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem45, ValueListItem46})
        Me.opt_Print_Footer.ItemSpacingVertical = 5
        resources.ApplyResources(Me.opt_Print_Footer, "opt_Print_Footer")
        Me.opt_Print_Footer.Name = "opt_Print_Footer"
        '
        'UltraGroupBox17
        '
        Appearance96.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox17.Appearance = Appearance96
        Me.UltraGroupBox17.Controls.Add(Me.Button6)
        Me.UltraGroupBox17.Controls.Add(Me.UltraLabel33)
        Me.UltraGroupBox17.Controls.Add(Me.pic_Pecat)
        Me.UltraGroupBox17.Controls.Add(Me.Button5)
        resources.ApplyResources(Me.UltraGroupBox17, "UltraGroupBox17")
        Me.UltraGroupBox17.Name = "UltraGroupBox17"
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'UltraLabel33
        '
        resources.ApplyResources(Me.UltraLabel33, "UltraLabel33")
        Me.UltraLabel33.Name = "UltraLabel33"
        '
        'pic_Pecat
        '
        Me.pic_Pecat.BackColor = System.Drawing.Color.White
        Me.pic_Pecat.BorderShadowColor = System.Drawing.Color.Empty
        Me.pic_Pecat.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.pic_Pecat.ImageTransparentColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.pic_Pecat, "pic_Pecat")
        Me.pic_Pecat.MaintainAspectRatio = False
        Me.pic_Pecat.Name = "pic_Pecat"
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'UltraGroupBox16
        '
        Appearance97.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox16.Appearance = Appearance97
        Me.UltraGroupBox16.Controls.Add(Me.Opt_Print_Pozita)
        resources.ApplyResources(Me.UltraGroupBox16, "UltraGroupBox16")
        Me.UltraGroupBox16.Name = "UltraGroupBox16"
        '
        'Opt_Print_Pozita
        '
        Appearance98.BackColor = System.Drawing.Color.Transparent
        Appearance98.BackColor2 = System.Drawing.Color.Transparent
        Me.Opt_Print_Pozita.Appearance = Appearance98
        Me.Opt_Print_Pozita.BackColor = System.Drawing.Color.Transparent
        Me.Opt_Print_Pozita.BackColorInternal = System.Drawing.Color.Transparent
        Me.Opt_Print_Pozita.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem43.DataValue = "L"c
        resources.ApplyResources(ValueListItem43, "ValueListItem43")
        ValueListItem43.ForceApplyResources = ""
        ValueListItem44.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem44.DataValue = "D"c
        resources.ApplyResources(ValueListItem44, "ValueListItem44")
        ValueListItem44.ForceApplyResources = ""
        Me.Opt_Print_Pozita.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem43, ValueListItem44})
        Me.Opt_Print_Pozita.ItemSpacingVertical = 5
        resources.ApplyResources(Me.Opt_Print_Pozita, "Opt_Print_Pozita")
        Me.Opt_Print_Pozita.Name = "Opt_Print_Pozita"
        '
        't_text_Ispratnica_2
        '
        resources.ApplyResources(Me.t_text_Ispratnica_2, "t_text_Ispratnica_2")
        Me.t_text_Ispratnica_2.Name = "t_text_Ispratnica_2"
        '
        'UltraGroupBox15
        '
        Appearance99.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox15.Appearance = Appearance99
        Me.UltraGroupBox15.Controls.Add(Me.UltraLabel35)
        Me.UltraGroupBox15.Controls.Add(Me.UltraLabel36)
        Me.UltraGroupBox15.Controls.Add(Me.t_Fakt_H)
        Me.UltraGroupBox15.Controls.Add(Me.opt_Memo_Fakt_Isp)
        Me.UltraGroupBox15.Controls.Add(Me.t_Ispt_H)
        resources.ApplyResources(Me.UltraGroupBox15, "UltraGroupBox15")
        Me.UltraGroupBox15.Name = "UltraGroupBox15"
        '
        'UltraLabel35
        '
        Appearance100.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel35.Appearance = Appearance100
        resources.ApplyResources(Me.UltraLabel35, "UltraLabel35")
        Me.UltraLabel35.Name = "UltraLabel35"
        '
        'UltraLabel36
        '
        Appearance101.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel36.Appearance = Appearance101
        resources.ApplyResources(Me.UltraLabel36, "UltraLabel36")
        Me.UltraLabel36.Name = "UltraLabel36"
        '
        't_Fakt_H
        '
        resources.ApplyResources(Me.t_Fakt_H, "t_Fakt_H")
        Me.t_Fakt_H.MaskInput = "nn.nn"
        Me.t_Fakt_H.Name = "t_Fakt_H"
        Me.t_Fakt_H.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Fakt_H.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Fakt_H.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        '
        'opt_Memo_Fakt_Isp
        '
        Appearance102.BackColor = System.Drawing.Color.Transparent
        Appearance102.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_Memo_Fakt_Isp.Appearance = Appearance102
        Me.opt_Memo_Fakt_Isp.BackColor = System.Drawing.Color.Transparent
        Me.opt_Memo_Fakt_Isp.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Memo_Fakt_Isp.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem31.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem31, "ValueListItem31")
        ValueListItem31.ForceApplyResources = ""
        ValueListItem32.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem32.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem32, "ValueListItem32")
        ValueListItem32.ForceApplyResources = ""
        Me.opt_Memo_Fakt_Isp.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem31, ValueListItem32})
        Me.opt_Memo_Fakt_Isp.ItemSpacingVertical = 5
        resources.ApplyResources(Me.opt_Memo_Fakt_Isp, "opt_Memo_Fakt_Isp")
        Me.opt_Memo_Fakt_Isp.Name = "opt_Memo_Fakt_Isp"
        '
        't_Ispt_H
        '
        resources.ApplyResources(Me.t_Ispt_H, "t_Ispt_H")
        Me.t_Ispt_H.MaskInput = "nn.nn"
        Me.t_Ispt_H.Name = "t_Ispt_H"
        Me.t_Ispt_H.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Ispt_H.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Ispt_H.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        '
        't_text_Faktura_2
        '
        resources.ApplyResources(Me.t_text_Faktura_2, "t_text_Faktura_2")
        Me.t_text_Faktura_2.Name = "t_text_Faktura_2"
        '
        'btn_memorandum_Brishi
        '
        resources.ApplyResources(Me.btn_memorandum_Brishi, "btn_memorandum_Brishi")
        Me.btn_memorandum_Brishi.Name = "btn_memorandum_Brishi"
        Me.btn_memorandum_Brishi.UseVisualStyleBackColor = True
        '
        'btn_Memorandum_load
        '
        resources.ApplyResources(Me.btn_Memorandum_load, "btn_Memorandum_load")
        Me.btn_Memorandum_load.Name = "btn_Memorandum_load"
        Me.btn_Memorandum_load.UseVisualStyleBackColor = True
        '
        'UltraLabel32
        '
        Appearance103.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel32.Appearance = Appearance103
        resources.ApplyResources(Me.UltraLabel32, "UltraLabel32")
        Me.UltraLabel32.Name = "UltraLabel32"
        '
        'picMemo
        '
        Me.picMemo.BackColor = System.Drawing.Color.White
        Me.picMemo.BorderShadowColor = System.Drawing.Color.Empty
        Me.picMemo.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.picMemo.ImageTransparentColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.picMemo, "picMemo")
        Me.picMemo.MaintainAspectRatio = False
        Me.picMemo.Name = "picMemo"
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'UltraGroupBox10
        '
        Appearance104.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox10.Appearance = Appearance104
        Me.UltraGroupBox10.Controls.Add(Me.opt_Zaostanat_Dolg_Faktura)
        resources.ApplyResources(Me.UltraGroupBox10, "UltraGroupBox10")
        Me.UltraGroupBox10.Name = "UltraGroupBox10"
        '
        'opt_Zaostanat_Dolg_Faktura
        '
        Appearance105.BackColor = System.Drawing.Color.Transparent
        Appearance105.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_Zaostanat_Dolg_Faktura.Appearance = Appearance105
        Me.opt_Zaostanat_Dolg_Faktura.BackColor = System.Drawing.Color.Transparent
        Me.opt_Zaostanat_Dolg_Faktura.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Zaostanat_Dolg_Faktura.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem61.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem61, "ValueListItem61")
        ValueListItem61.ForceApplyResources = ""
        ValueListItem62.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem62.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem62, "ValueListItem62")
        ValueListItem62.ForceApplyResources = ""
        Me.opt_Zaostanat_Dolg_Faktura.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem61, ValueListItem62})
        Me.opt_Zaostanat_Dolg_Faktura.ItemSpacingVertical = 5
        resources.ApplyResources(Me.opt_Zaostanat_Dolg_Faktura, "opt_Zaostanat_Dolg_Faktura")
        Me.opt_Zaostanat_Dolg_Faktura.Name = "opt_Zaostanat_Dolg_Faktura"
        '
        'UltraLabel30
        '
        Appearance106.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel30.Appearance = Appearance106
        resources.ApplyResources(Me.UltraLabel30, "UltraLabel30")
        Me.UltraLabel30.Name = "UltraLabel30"
        '
        'UltraLabel29
        '
        Appearance107.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel29.Appearance = Appearance107
        resources.ApplyResources(Me.UltraLabel29, "UltraLabel29")
        Me.UltraLabel29.Name = "UltraLabel29"
        '
        't_text_Ispratnica
        '
        resources.ApplyResources(Me.t_text_Ispratnica, "t_text_Ispratnica")
        Me.t_text_Ispratnica.Name = "t_text_Ispratnica"
        '
        't_text_Faktura
        '
        resources.ApplyResources(Me.t_text_Faktura, "t_text_Faktura")
        Me.t_text_Faktura.Name = "t_text_Faktura"
        '
        'UltraGroupBox9
        '
        Appearance108.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox9.Appearance = Appearance108
        Me.UltraGroupBox9.Controls.Add(Me.c_PrintJazik)
        Me.UltraGroupBox9.Controls.Add(Me.UltraLabel31)
        resources.ApplyResources(Me.UltraGroupBox9, "UltraGroupBox9")
        Me.UltraGroupBox9.Name = "UltraGroupBox9"
        '
        'c_PrintJazik
        '
        ValueListItem26.DataValue = "MK"
        resources.ApplyResources(ValueListItem26, "ValueListItem26")
        ValueListItem26.ForceApplyResources = ""
        ValueListItem27.DataValue = "MKSQ"
        resources.ApplyResources(ValueListItem27, "ValueListItem27")
        ValueListItem27.ForceApplyResources = ""
        ValueListItem28.DataValue = "SQ"
        resources.ApplyResources(ValueListItem28, "ValueListItem28")
        ValueListItem28.ForceApplyResources = ""
        ValueListItem29.DataValue = "MKTR"
        resources.ApplyResources(ValueListItem29, "ValueListItem29")
        ValueListItem29.ForceApplyResources = ""
        ValueListItem30.DataValue = "TR"
        resources.ApplyResources(ValueListItem30, "ValueListItem30")
        ValueListItem30.ForceApplyResources = ""
        Me.c_PrintJazik.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem26, ValueListItem27, ValueListItem28, ValueListItem29, ValueListItem30})
        resources.ApplyResources(Me.c_PrintJazik, "c_PrintJazik")
        Me.c_PrintJazik.Name = "c_PrintJazik"
        '
        'UltraLabel31
        '
        Appearance109.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel31.Appearance = Appearance109
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        Me.UltraLabel31.Name = "UltraLabel31"
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.F9_lanvitec_24
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        resources.ApplyResources(Me.UltraTabControl1, "UltraTabControl1")
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        UltraTab1.TabPage = Me.UltraTabPageControl1
        resources.ApplyResources(UltraTab1, "UltraTab1")
        UltraTab1.ForceApplyResources = ""
        UltraTab2.TabPage = Me.UltraTabPageControl2
        resources.ApplyResources(UltraTab2, "UltraTab2")
        UltraTab2.ForceApplyResources = ""
        UltraTab3.TabPage = Me.UltraTabPageControl3
        resources.ApplyResources(UltraTab3, "UltraTab3")
        UltraTab3.ForceApplyResources = ""
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        '
        'UltraTabSharedControlsPage1
        '
        resources.ApplyResources(Me.UltraTabSharedControlsPage1, "UltraTabSharedControlsPage1")
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        '
        'Firma
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Name = "Firma"
        Me.ShowIcon = False
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.cmb_pronsia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_FirmaTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_emrishkurt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_arkaNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_numTatimor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_regjistri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nrAmz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_llog1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_llog2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_MK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_log3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_llog4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_dep1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_dep2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_dep3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_adresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_adresanum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_qyteti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_posta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_email, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_telfax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_web, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_dep4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.UltraGroupBox30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox30.ResumeLayout(False)
        CType(Me.opt_AnalitikaBrKar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox29.ResumeLayout(False)
        CType(Me.opt_Knig_prg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox27.ResumeLayout(False)
        CType(Me.opt_IspratToFaktGrup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Rumbulaksim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox26.ResumeLayout(False)
        CType(Me.opt_nam_zaliha_od_rab_nalog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox25.ResumeLayout(False)
        CType(Me.opt_Cena_OE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox24.ResumeLayout(False)
        Me.UltraGroupBox24.PerformLayout()
        CType(Me.cmb_valuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.email_info, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox22.ResumeLayout(False)
        CType(Me.opt_Fakt_Br, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox21.ResumeLayout(False)
        CType(Me.Opt_Kol_Rok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox20.ResumeLayout(False)
        CType(Me.Opt_Kol_Serija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox19.ResumeLayout(False)
        CType(Me.Opt_Fin_Stavki_DolziPob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox18.ResumeLayout(False)
        CType(Me.opt_Vid_Ceni_Isptanica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_ArtBarkod_shk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.opt_ArtBarkod_shk.ResumeLayout(False)
        CType(Me.opt_ArtBarkod_shk1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox14.ResumeLayout(False)
        CType(Me.opt_Prom_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox12.ResumeLayout(False)
        CType(Me.opt_ClubCardVkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox13.ResumeLayout(False)
        CType(Me.opt_isp_Slika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox11.ResumeLayout(False)
        CType(Me.opt_Kusur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox8.ResumeLayout(False)
        CType(Me.Opt_Art_Paket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox6.ResumeLayout(False)
        CType(Me.opt_maloprodazba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox7.ResumeLayout(False)
        CType(Me.Opt_Art_Opis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox5.ResumeLayout(False)
        CType(Me.opt_Barcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox4.ResumeLayout(False)
        CType(Me.opt_fin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        CType(Me.opt_NabCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        CType(Me.opt_Vid_zadolzuvanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vid_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Vid_Konto.ResumeLayout(False)
        CType(Me.Opt_Analitika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        CType(Me.Opt_Mesecen_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.UltraGroupBox28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox28.ResumeLayout(False)
        CType(Me.opt_grup_art_fakt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox23.ResumeLayout(False)
        CType(Me.opt_Print_Footer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox17.ResumeLayout(False)
        CType(Me.UltraGroupBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox16.ResumeLayout(False)
        CType(Me.Opt_Print_Pozita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_text_Ispratnica_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox15.ResumeLayout(False)
        Me.UltraGroupBox15.PerformLayout()
        CType(Me.t_Fakt_H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_Memo_Fakt_Isp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Ispt_H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_text_Faktura_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox10.ResumeLayout(False)
        CType(Me.opt_Zaostanat_Dolg_Faktura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_text_Ispratnica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_text_Faktura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox9.ResumeLayout(False)
        Me.UltraGroupBox9.PerformLayout()
        CType(Me.c_PrintJazik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
