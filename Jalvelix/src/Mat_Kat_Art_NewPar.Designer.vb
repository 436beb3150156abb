<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Kat_Art_NewPar
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Kat_Art_NewPar))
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem45 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem34 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem35 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem36 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem37 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem40 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem41 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem42 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem43 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem44 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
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
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.cmb_Prodhimtar = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.chk_vaga = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.lbl_Art_rest_Pozita = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_deviza = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_dev_Gar = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Dev_Prod_663 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_dev_prod_660 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Dev_Nab = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Model = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_cena_Plan_Shit = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lbl_Planski_Ceni_Prodazna = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_cena_Plan_Furn = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lbl_PlanskiCeniNab = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_MatUsl = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.t_kon_Sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Pic_Box = New System.Windows.Forms.PictureBox()
        Me.txt_Bkode = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_normativ = New Infragistics.Win.Misc.UltraButton()
        Me.txt_naziv = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_Brish = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_Odberi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_tatim_vlera = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_EdMera = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.txt_NextSifra = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_ZaRestDane = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.txt_NextSifraText = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Sop_Proizvod = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lbl_PicSelect = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Kon_Golemina = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_kon_MZ = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lbl_cmimiextra0 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_MakProiz = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lnaziv = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.Txt_minZaliha = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_cena_Gar = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Cena_malo_SoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_ZaRest = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_cmimiexta1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_cena_malo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_CenGolemoSoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_Kon_Boja = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.txt_Tarifa = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.Txt_cenaGolemo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Grupa = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.txt_nabCenaSoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_nabCena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.txt_HSCode = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_kolicinaPaket = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_tezina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Pershkrimi = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.oe_naziv = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.oe_shifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.oe_DG = New System.Windows.Forms.DataGridView()
        Me.oe_id = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.oe_minus = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.oe_plus = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.oe_standardCena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.oe_cena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.chk_web = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.txt_Naziv_Pc = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_opis_DE = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_opis_EN = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_opis_SQ = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_opis_mk = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_ime_DE = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_ime_EN = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_ime_SQ = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_ime_MK = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.BTN_PRODOLZI = New Infragistics.Win.Misc.UltraButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.opt_Tipcena = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.cmb_Prodhimtar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_vaga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_dev_Gar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Dev_Prod_663, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_dev_prod_660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Dev_Nab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Model, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_cena_Plan_Shit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_cena_Plan_Furn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_MatUsl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_kon_Sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Bkode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_naziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_EdMera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_ZaRestDane, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Sop_Proizvod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Kon_Golemina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_kon_MZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_MakProiz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_minZaliha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_cena_Gar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Cena_malo_SoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_cena_malo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_CenGolemoSoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Kon_Boja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Tarifa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_cenaGolemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Grupa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nabCenaSoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nabCena, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.txt_HSCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kolicinaPaket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_tezina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.txt_Pershkrimi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.oe_naziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oe_shifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oe_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oe_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oe_standardCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oe_cena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.chk_web, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Naziv_Pc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_opis_DE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_opis_EN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_opis_SQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_opis_mk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ime_DE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ime_EN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ime_SQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ime_MK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.opt_Tipcena, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.UltraButton1)
        Me.UltraTabPageControl1.Controls.Add(Me.cmb_Prodhimtar)
        Me.UltraTabPageControl1.Controls.Add(Me.chk_vaga)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_Art_rest_Pozita)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_deviza)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_dev_Gar)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Dev_Prod_663)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_dev_prod_660)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Dev_Nab)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Model)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel20)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_cena_Plan_Shit)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_Planski_Ceni_Prodazna)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_cena_Plan_Furn)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_PlanskiCeniNab)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Sifra)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_MatUsl)
        Me.UltraTabPageControl1.Controls.Add(Me.t_kon_Sifra)
        Me.UltraTabPageControl1.Controls.Add(Me.Pic_Box)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Bkode)
        Me.UltraTabPageControl1.Controls.Add(Me.btn_normativ)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_naziv)
        Me.UltraTabPageControl1.Controls.Add(Me.btn_Brish)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl1.Controls.Add(Me.btn_Odberi)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_tatim_vlera)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_EdMera)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_NextSifra)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_ZaRestDane)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_NextSifraText)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Sop_Proizvod)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_PicSelect)
        Me.UltraTabPageControl1.Controls.Add(Me.t_Kon_Golemina)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl1.Controls.Add(Me.t_kon_MZ)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_cmimiextra0)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_MakProiz)
        Me.UltraTabPageControl1.Controls.Add(Me.lnaziv)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel14)
        Me.UltraTabPageControl1.Controls.Add(Me.Txt_minZaliha)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel17)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_cena_Gar)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Cena_malo_SoDDV)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_ZaRest)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_cmimiexta1)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_cena_malo)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel38)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel12)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel15)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_CenGolemoSoDDV)
        Me.UltraTabPageControl1.Controls.Add(Me.t_Kon_Boja)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Tarifa)
        Me.UltraTabPageControl1.Controls.Add(Me.Txt_cenaGolemo)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Grupa)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_nabCenaSoDDV)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_nabCena)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel9)
        resources.ApplyResources(Me.UltraTabPageControl1, "UltraTabPageControl1")
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        '
        'UltraButton1
        '
        Appearance1.Image = My.Resources.Resources._32_plus
        Me.UltraButton1.Appearance = Appearance1
        Me.UltraButton1.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.Name = "UltraButton1"
        '
        'cmb_Prodhimtar
        '
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Prodhimtar.DisplayLayout.Appearance = Appearance2
        Me.cmb_Prodhimtar.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Prodhimtar.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Prodhimtar.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Prodhimtar.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.cmb_Prodhimtar.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Prodhimtar.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.cmb_Prodhimtar.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Prodhimtar.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Prodhimtar.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Prodhimtar.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.cmb_Prodhimtar.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Prodhimtar.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Prodhimtar.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Prodhimtar.DisplayLayout.Override.CellAppearance = Appearance9
        Me.cmb_Prodhimtar.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Prodhimtar.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Prodhimtar.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.cmb_Prodhimtar.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.cmb_Prodhimtar.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Prodhimtar.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Prodhimtar.DisplayLayout.Override.RowAppearance = Appearance12
        Me.cmb_Prodhimtar.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Prodhimtar.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.cmb_Prodhimtar.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Prodhimtar.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Prodhimtar.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Prodhimtar, "cmb_Prodhimtar")
        Me.cmb_Prodhimtar.Name = "cmb_Prodhimtar"
        '
        'chk_vaga
        '
        Me.chk_vaga.BackColor = System.Drawing.Color.Transparent
        Me.chk_vaga.BackColorInternal = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.chk_vaga, "chk_vaga")
        Me.chk_vaga.Name = "chk_vaga"
        '
        'lbl_Art_rest_Pozita
        '
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Art_rest_Pozita.Appearance = Appearance14
        resources.ApplyResources(Me.lbl_Art_rest_Pozita, "lbl_Art_rest_Pozita")
        Me.lbl_Art_rest_Pozita.Name = "lbl_Art_rest_Pozita"
        '
        'lbl_deviza
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Me.lbl_deviza.Appearance = Appearance15
        resources.ApplyResources(Me.lbl_deviza, "lbl_deviza")
        Me.lbl_deviza.Name = "lbl_deviza"
        '
        'txt_dev_Gar
        '
        resources.ApplyResources(Me.txt_dev_Gar, "txt_dev_Gar")
        Me.txt_dev_Gar.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_dev_Gar.Name = "txt_dev_Gar"
        Me.txt_dev_Gar.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_dev_Gar.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Dev_Prod_663
        '
        resources.ApplyResources(Me.txt_Dev_Prod_663, "txt_Dev_Prod_663")
        Me.txt_Dev_Prod_663.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_Dev_Prod_663.Name = "txt_Dev_Prod_663"
        Me.txt_Dev_Prod_663.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_Dev_Prod_663.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_dev_prod_660
        '
        resources.ApplyResources(Me.txt_dev_prod_660, "txt_dev_prod_660")
        Me.txt_dev_prod_660.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_dev_prod_660.Name = "txt_dev_prod_660"
        Me.txt_dev_prod_660.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_dev_prod_660.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Dev_Nab
        '
        resources.ApplyResources(Me.txt_Dev_Nab, "txt_Dev_Nab")
        Me.txt_Dev_Nab.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_Dev_Nab.Name = "txt_Dev_Nab"
        Me.txt_Dev_Nab.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_Dev_Nab.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Model
        '
        Me.txt_Model.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_Model, "txt_Model")
        Me.txt_Model.MaxLength = 50
        Me.txt_Model.Name = "txt_Model"
        '
        'UltraLabel20
        '
        Appearance16.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.UltraLabel20.Appearance = Appearance16
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'txt_cena_Plan_Shit
        '
        resources.ApplyResources(Me.txt_cena_Plan_Shit, "txt_cena_Plan_Shit")
        Me.txt_cena_Plan_Shit.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_cena_Plan_Shit.Name = "txt_cena_Plan_Shit"
        Me.txt_cena_Plan_Shit.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_cena_Plan_Shit.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'lbl_Planski_Ceni_Prodazna
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.lbl_Planski_Ceni_Prodazna.Appearance = Appearance17
        resources.ApplyResources(Me.lbl_Planski_Ceni_Prodazna, "lbl_Planski_Ceni_Prodazna")
        Me.lbl_Planski_Ceni_Prodazna.Name = "lbl_Planski_Ceni_Prodazna"
        '
        'txt_cena_Plan_Furn
        '
        resources.ApplyResources(Me.txt_cena_Plan_Furn, "txt_cena_Plan_Furn")
        Me.txt_cena_Plan_Furn.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_cena_Plan_Furn.Name = "txt_cena_Plan_Furn"
        Me.txt_cena_Plan_Furn.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_cena_Plan_Furn.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'lbl_PlanskiCeniNab
        '
        Appearance18.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.lbl_PlanskiCeniNab.Appearance = Appearance18
        resources.ApplyResources(Me.lbl_PlanskiCeniNab, "lbl_PlanskiCeniNab")
        Me.lbl_PlanskiCeniNab.Name = "lbl_PlanskiCeniNab"
        '
        'txt_Sifra
        '
        resources.ApplyResources(Me.txt_Sifra, "txt_Sifra")
        Me.txt_Sifra.MaxLength = 6
        Me.txt_Sifra.Name = "txt_Sifra"
        '
        'txt_MatUsl
        '
        ValueListItem1.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem1.DataValue = "M"c
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        ValueListItem2.DataValue = "U"c
        resources.ApplyResources(ValueListItem2, "ValueListItem2")
        ValueListItem2.ForceApplyResources = ""
        ValueListItem3.DataValue = "K"
        resources.ApplyResources(ValueListItem3, "ValueListItem3")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem16.DataValue = "K2"
        resources.ApplyResources(ValueListItem16, "ValueListItem16")
        ValueListItem16.ForceApplyResources = ""
        ValueListItem5.DataValue = "K3"
        resources.ApplyResources(ValueListItem5, "ValueListItem5")
        ValueListItem5.ForceApplyResources = ""
        ValueListItem6.DataValue = "K4"
        resources.ApplyResources(ValueListItem6, "ValueListItem6")
        ValueListItem6.ForceApplyResources = ""
        Me.txt_MatUsl.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem16, ValueListItem5, ValueListItem6})
        resources.ApplyResources(Me.txt_MatUsl, "txt_MatUsl")
        Me.txt_MatUsl.Name = "txt_MatUsl"
        '
        't_kon_Sifra
        '
        resources.ApplyResources(Me.t_kon_Sifra, "t_kon_Sifra")
        Me.t_kon_Sifra.MaxLength = 5
        Me.t_kon_Sifra.Name = "t_kon_Sifra"
        '
        'Pic_Box
        '
        Me.Pic_Box.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Pic_Box, "Pic_Box")
        Me.Pic_Box.Name = "Pic_Box"
        Me.Pic_Box.TabStop = False
        '
        'txt_Bkode
        '
        resources.ApplyResources(Me.txt_Bkode, "txt_Bkode")
        Me.txt_Bkode.MaxLength = 13
        Me.txt_Bkode.Name = "txt_Bkode"
        '
        'btn_normativ
        '
        Me.btn_normativ.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaCalendarButton
        resources.ApplyResources(Me.btn_normativ, "btn_normativ")
        Me.btn_normativ.Name = "btn_normativ"
        Me.btn_normativ.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_naziv
        '
        Me.txt_naziv.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_naziv, "txt_naziv")
        Me.txt_naziv.MaxLength = 50
        Me.txt_naziv.Name = "txt_naziv"
        '
        'btn_Brish
        '
        Me.btn_Brish.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaCalendarButton
        resources.ApplyResources(Me.btn_Brish, "btn_Brish")
        Me.btn_Brish.Name = "btn_Brish"
        Me.btn_Brish.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel1
        '
        Appearance19.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.UltraLabel1.Appearance = Appearance19
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'btn_Odberi
        '
        Me.btn_Odberi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaCalendarButton
        resources.ApplyResources(Me.btn_Odberi, "btn_Odberi")
        Me.btn_Odberi.Name = "btn_Odberi"
        Me.btn_Odberi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel13
        '
        Appearance20.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.UltraLabel13.Appearance = Appearance20
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel3
        '
        Appearance21.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.UltraLabel3.Appearance = Appearance21
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'lbl_tatim_vlera
        '
        Appearance22.BackColor = System.Drawing.Color.Transparent
        Me.lbl_tatim_vlera.Appearance = Appearance22
        resources.ApplyResources(Me.lbl_tatim_vlera, "lbl_tatim_vlera")
        Me.lbl_tatim_vlera.Name = "lbl_tatim_vlera"
        '
        'txt_EdMera
        '
        ValueListItem11.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem11, "ValueListItem11")
        ValueListItem11.ForceApplyResources = ""
        ValueListItem12.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem12, "ValueListItem12")
        ValueListItem12.ForceApplyResources = ""
        ValueListItem21.DataValue = CType(2, Byte)
        resources.ApplyResources(ValueListItem21, "ValueListItem21")
        ValueListItem21.ForceApplyResources = ""
        ValueListItem22.DataValue = CType(3, Byte)
        resources.ApplyResources(ValueListItem22, "ValueListItem22")
        ValueListItem22.ForceApplyResources = ""
        ValueListItem24.DataValue = CType(4, Byte)
        resources.ApplyResources(ValueListItem24, "ValueListItem24")
        ValueListItem24.ForceApplyResources = ""
        ValueListItem25.DataValue = CType(5, Byte)
        resources.ApplyResources(ValueListItem25, "ValueListItem25")
        ValueListItem25.ForceApplyResources = ""
        Me.txt_EdMera.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem11, ValueListItem12, ValueListItem21, ValueListItem22, ValueListItem24, ValueListItem25})
        resources.ApplyResources(Me.txt_EdMera, "txt_EdMera")
        Me.txt_EdMera.Name = "txt_EdMera"
        '
        'txt_NextSifra
        '
        Appearance23.BackColor = System.Drawing.Color.Transparent
        Me.txt_NextSifra.Appearance = Appearance23
        resources.ApplyResources(Me.txt_NextSifra, "txt_NextSifra")
        Me.txt_NextSifra.Name = "txt_NextSifra"
        '
        'txt_ZaRestDane
        '
        ValueListItem13.DataValue = "1"c
        resources.ApplyResources(ValueListItem13, "ValueListItem13")
        ValueListItem13.ForceApplyResources = ""
        ValueListItem14.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem14.DataValue = "0"c
        resources.ApplyResources(ValueListItem14, "ValueListItem14")
        ValueListItem14.ForceApplyResources = ""
        Me.txt_ZaRestDane.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem13, ValueListItem14})
        resources.ApplyResources(Me.txt_ZaRestDane, "txt_ZaRestDane")
        Me.txt_ZaRestDane.Name = "txt_ZaRestDane"
        '
        'txt_NextSifraText
        '
        Appearance24.BackColor = System.Drawing.Color.Transparent
        Me.txt_NextSifraText.Appearance = Appearance24
        resources.ApplyResources(Me.txt_NextSifraText, "txt_NextSifraText")
        Me.txt_NextSifraText.Name = "txt_NextSifraText"
        '
        'txt_Sop_Proizvod
        '
        ValueListItem4.DataValue = "D"c
        resources.ApplyResources(ValueListItem4, "ValueListItem4")
        ValueListItem4.ForceApplyResources = ""
        ValueListItem15.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem15.DataValue = "N"c
        resources.ApplyResources(ValueListItem15, "ValueListItem15")
        ValueListItem15.ForceApplyResources = ""
        Me.txt_Sop_Proizvod.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem4, ValueListItem15})
        resources.ApplyResources(Me.txt_Sop_Proizvod, "txt_Sop_Proizvod")
        Me.txt_Sop_Proizvod.Name = "txt_Sop_Proizvod"
        '
        'lbl_PicSelect
        '
        Appearance25.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PicSelect.Appearance = Appearance25
        resources.ApplyResources(Me.lbl_PicSelect, "lbl_PicSelect")
        Me.lbl_PicSelect.Name = "lbl_PicSelect"
        '
        't_Kon_Golemina
        '
        ValueListItem45.DataValue = "33"
        ValueListItem30.DataValue = "34"
        ValueListItem31.DataValue = "35"
        ValueListItem32.DataValue = "36"
        ValueListItem33.DataValue = "37"
        ValueListItem34.DataValue = "38"
        ValueListItem35.DataValue = "39"
        ValueListItem36.DataValue = "40"
        ValueListItem37.DataValue = "41"
        ValueListItem40.DataValue = "42"
        ValueListItem41.DataValue = "43"
        ValueListItem42.DataValue = "44"
        ValueListItem43.DataValue = "45"
        ValueListItem44.DataValue = "46"
        Me.t_Kon_Golemina.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem45, ValueListItem30, ValueListItem31, ValueListItem32, ValueListItem33, ValueListItem34, ValueListItem35, ValueListItem36, ValueListItem37, ValueListItem40, ValueListItem41, ValueListItem42, ValueListItem43, ValueListItem44})
        resources.ApplyResources(Me.t_Kon_Golemina, "t_Kon_Golemina")
        Me.t_Kon_Golemina.Name = "t_Kon_Golemina"
        '
        'UltraLabel4
        '
        Appearance26.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.UltraLabel4.Appearance = Appearance26
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraLabel11
        '
        Appearance27.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.UltraLabel11.Appearance = Appearance27
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        't_kon_MZ
        '
        ValueListItem19.DataValue = "1"c
        resources.ApplyResources(ValueListItem19, "ValueListItem19")
        ValueListItem19.ForceApplyResources = ""
        ValueListItem20.DataValue = "2"c
        resources.ApplyResources(ValueListItem20, "ValueListItem20")
        ValueListItem20.ForceApplyResources = ""
        ValueListItem23.DataValue = "3"
        resources.ApplyResources(ValueListItem23, "ValueListItem23")
        ValueListItem23.ForceApplyResources = ""
        Me.t_kon_MZ.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem19, ValueListItem20, ValueListItem23})
        resources.ApplyResources(Me.t_kon_MZ, "t_kon_MZ")
        Me.t_kon_MZ.Name = "t_kon_MZ"
        '
        'lbl_cmimiextra0
        '
        Appearance28.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.lbl_cmimiextra0.Appearance = Appearance28
        resources.ApplyResources(Me.lbl_cmimiextra0, "lbl_cmimiextra0")
        Me.lbl_cmimiextra0.Name = "lbl_cmimiextra0"
        '
        'txt_MakProiz
        '
        ValueListItem17.DataValue = "D"c
        resources.ApplyResources(ValueListItem17, "ValueListItem17")
        ValueListItem17.ForceApplyResources = ""
        ValueListItem18.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem18.DataValue = "N"c
        resources.ApplyResources(ValueListItem18, "ValueListItem18")
        ValueListItem18.ForceApplyResources = ""
        Me.txt_MakProiz.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem17, ValueListItem18})
        resources.ApplyResources(Me.txt_MakProiz, "txt_MakProiz")
        Me.txt_MakProiz.Name = "txt_MakProiz"
        '
        'lnaziv
        '
        Appearance29.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.lnaziv.Appearance = Appearance29
        resources.ApplyResources(Me.lnaziv, "lnaziv")
        Me.lnaziv.Name = "lnaziv"
        '
        'UltraLabel14
        '
        Appearance30.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance30, "Appearance30")
        Me.UltraLabel14.Appearance = Appearance30
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'Txt_minZaliha
        '
        resources.ApplyResources(Me.Txt_minZaliha, "Txt_minZaliha")
        Me.Txt_minZaliha.MaskInput = "{LOC}n,nnn.nn"
        Me.Txt_minZaliha.Name = "Txt_minZaliha"
        Me.Txt_minZaliha.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.Txt_minZaliha.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel17
        '
        Appearance31.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel17.Appearance = Appearance31
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'txt_cena_Gar
        '
        resources.ApplyResources(Me.txt_cena_Gar, "txt_cena_Gar")
        Me.txt_cena_Gar.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_cena_Gar.Name = "txt_cena_Gar"
        Me.txt_cena_Gar.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_cena_Gar.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Cena_malo_SoDDV
        '
        resources.ApplyResources(Me.txt_Cena_malo_SoDDV, "txt_Cena_malo_SoDDV")
        Me.txt_Cena_malo_SoDDV.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_Cena_malo_SoDDV.Name = "txt_Cena_malo_SoDDV"
        Me.txt_Cena_malo_SoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_Cena_malo_SoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel18
        '
        Appearance32.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel18.Appearance = Appearance32
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'lbl_ZaRest
        '
        Appearance33.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance33, "Appearance33")
        Me.lbl_ZaRest.Appearance = Appearance33
        resources.ApplyResources(Me.lbl_ZaRest, "lbl_ZaRest")
        Me.lbl_ZaRest.Name = "lbl_ZaRest"
        '
        'lbl_cmimiexta1
        '
        Appearance34.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance34, "Appearance34")
        Me.lbl_cmimiexta1.Appearance = Appearance34
        resources.ApplyResources(Me.lbl_cmimiexta1, "lbl_cmimiexta1")
        Me.lbl_cmimiexta1.Name = "lbl_cmimiexta1"
        '
        'txt_cena_malo
        '
        resources.ApplyResources(Me.txt_cena_malo, "txt_cena_malo")
        Me.txt_cena_malo.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_cena_malo.Name = "txt_cena_malo"
        Me.txt_cena_malo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_cena_malo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_cena_malo.ReadOnly = True
        Me.txt_cena_malo.TabStop = False
        '
        'UltraLabel38
        '
        Appearance35.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance35, "Appearance35")
        Me.UltraLabel38.Appearance = Appearance35
        resources.ApplyResources(Me.UltraLabel38, "UltraLabel38")
        Me.UltraLabel38.Name = "UltraLabel38"
        '
        'UltraLabel7
        '
        Appearance36.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.UltraLabel7.Appearance = Appearance36
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel12
        '
        Appearance37.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance37, "Appearance37")
        Me.UltraLabel12.Appearance = Appearance37
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'UltraLabel15
        '
        Appearance38.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.UltraLabel15.Appearance = Appearance38
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'txt_CenGolemoSoDDV
        '
        resources.ApplyResources(Me.txt_CenGolemoSoDDV, "txt_CenGolemoSoDDV")
        Me.txt_CenGolemoSoDDV.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_CenGolemoSoDDV.Name = "txt_CenGolemoSoDDV"
        Me.txt_CenGolemoSoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_CenGolemoSoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        't_Kon_Boja
        '
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.t_Kon_Boja.DisplayLayout.Appearance = Appearance39
        Me.t_Kon_Boja.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.t_Kon_Boja.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance40.BorderColor = System.Drawing.SystemColors.Window
        Me.t_Kon_Boja.DisplayLayout.GroupByBox.Appearance = Appearance40
        Appearance41.ForeColor = System.Drawing.SystemColors.GrayText
        Me.t_Kon_Boja.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance41
        Me.t_Kon_Boja.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance42.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance42.BackColor2 = System.Drawing.SystemColors.Control
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance42.ForeColor = System.Drawing.SystemColors.GrayText
        Me.t_Kon_Boja.DisplayLayout.GroupByBox.PromptAppearance = Appearance42
        Me.t_Kon_Boja.DisplayLayout.MaxColScrollRegions = 1
        Me.t_Kon_Boja.DisplayLayout.MaxRowScrollRegions = 1
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t_Kon_Boja.DisplayLayout.Override.ActiveCellAppearance = Appearance43
        Appearance44.BackColor = System.Drawing.SystemColors.Highlight
        Appearance44.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.t_Kon_Boja.DisplayLayout.Override.ActiveRowAppearance = Appearance44
        Me.t_Kon_Boja.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.t_Kon_Boja.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Me.t_Kon_Boja.DisplayLayout.Override.CardAreaAppearance = Appearance45
        Appearance46.BorderColor = System.Drawing.Color.Silver
        Appearance46.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.t_Kon_Boja.DisplayLayout.Override.CellAppearance = Appearance46
        Me.t_Kon_Boja.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.t_Kon_Boja.DisplayLayout.Override.CellPadding = 0
        Appearance47.BackColor = System.Drawing.SystemColors.Control
        Appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance47.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance47.BorderColor = System.Drawing.SystemColors.Window
        Me.t_Kon_Boja.DisplayLayout.Override.GroupByRowAppearance = Appearance47
        resources.ApplyResources(Appearance48, "Appearance48")
        Me.t_Kon_Boja.DisplayLayout.Override.HeaderAppearance = Appearance48
        Me.t_Kon_Boja.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.t_Kon_Boja.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance49.BackColor = System.Drawing.SystemColors.Window
        Appearance49.BorderColor = System.Drawing.Color.Silver
        Me.t_Kon_Boja.DisplayLayout.Override.RowAppearance = Appearance49
        Me.t_Kon_Boja.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLight
        Me.t_Kon_Boja.DisplayLayout.Override.TemplateAddRowAppearance = Appearance50
        Me.t_Kon_Boja.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.t_Kon_Boja.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.t_Kon_Boja.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.t_Kon_Boja, "t_Kon_Boja")
        Me.t_Kon_Boja.Name = "t_Kon_Boja"
        '
        'txt_Tarifa
        '
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txt_Tarifa.DisplayLayout.Appearance = Appearance51
        Me.txt_Tarifa.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txt_Tarifa.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance52.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance52.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance52.BorderColor = System.Drawing.SystemColors.Window
        Me.txt_Tarifa.DisplayLayout.GroupByBox.Appearance = Appearance52
        Appearance53.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txt_Tarifa.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance53
        Me.txt_Tarifa.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance54.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance54.BackColor2 = System.Drawing.SystemColors.Control
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance54.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txt_Tarifa.DisplayLayout.GroupByBox.PromptAppearance = Appearance54
        Me.txt_Tarifa.DisplayLayout.MaxColScrollRegions = 1
        Me.txt_Tarifa.DisplayLayout.MaxRowScrollRegions = 1
        Appearance55.BackColor = System.Drawing.SystemColors.Window
        Appearance55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txt_Tarifa.DisplayLayout.Override.ActiveCellAppearance = Appearance55
        Appearance56.BackColor = System.Drawing.SystemColors.Highlight
        Appearance56.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txt_Tarifa.DisplayLayout.Override.ActiveRowAppearance = Appearance56
        Me.txt_Tarifa.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txt_Tarifa.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Tarifa.DisplayLayout.Override.CardAreaAppearance = Appearance57
        Appearance58.BorderColor = System.Drawing.Color.Silver
        Appearance58.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txt_Tarifa.DisplayLayout.Override.CellAppearance = Appearance58
        Me.txt_Tarifa.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txt_Tarifa.DisplayLayout.Override.CellPadding = 0
        Appearance59.BackColor = System.Drawing.SystemColors.Control
        Appearance59.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance59.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance59.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance59.BorderColor = System.Drawing.SystemColors.Window
        Me.txt_Tarifa.DisplayLayout.Override.GroupByRowAppearance = Appearance59
        resources.ApplyResources(Appearance60, "Appearance60")
        Me.txt_Tarifa.DisplayLayout.Override.HeaderAppearance = Appearance60
        Me.txt_Tarifa.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txt_Tarifa.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance61.BackColor = System.Drawing.SystemColors.Window
        Appearance61.BorderColor = System.Drawing.Color.Silver
        Me.txt_Tarifa.DisplayLayout.Override.RowAppearance = Appearance61
        Me.txt_Tarifa.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance62.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txt_Tarifa.DisplayLayout.Override.TemplateAddRowAppearance = Appearance62
        Me.txt_Tarifa.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txt_Tarifa.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txt_Tarifa.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.txt_Tarifa, "txt_Tarifa")
        Me.txt_Tarifa.Name = "txt_Tarifa"
        '
        'Txt_cenaGolemo
        '
        resources.ApplyResources(Me.Txt_cenaGolemo, "Txt_cenaGolemo")
        Me.Txt_cenaGolemo.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.Txt_cenaGolemo.Name = "Txt_cenaGolemo"
        Me.Txt_cenaGolemo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.Txt_cenaGolemo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Txt_cenaGolemo.ReadOnly = True
        Me.Txt_cenaGolemo.TabStop = False
        '
        'UltraLabel16
        '
        Appearance63.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance63, "Appearance63")
        Me.UltraLabel16.Appearance = Appearance63
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'UltraLabel10
        '
        Appearance64.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance64, "Appearance64")
        Me.UltraLabel10.Appearance = Appearance64
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'txt_Grupa
        '
        Appearance65.BackColor = System.Drawing.SystemColors.Window
        Appearance65.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txt_Grupa.DisplayLayout.Appearance = Appearance65
        Me.txt_Grupa.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txt_Grupa.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance66.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance66.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance66.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance66.BorderColor = System.Drawing.SystemColors.Window
        Me.txt_Grupa.DisplayLayout.GroupByBox.Appearance = Appearance66
        Appearance67.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txt_Grupa.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance67
        Me.txt_Grupa.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance68.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance68.BackColor2 = System.Drawing.SystemColors.Control
        Appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance68.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txt_Grupa.DisplayLayout.GroupByBox.PromptAppearance = Appearance68
        Me.txt_Grupa.DisplayLayout.MaxColScrollRegions = 1
        Me.txt_Grupa.DisplayLayout.MaxRowScrollRegions = 1
        Appearance69.BackColor = System.Drawing.SystemColors.Window
        Appearance69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txt_Grupa.DisplayLayout.Override.ActiveCellAppearance = Appearance69
        Appearance70.BackColor = System.Drawing.SystemColors.Highlight
        Appearance70.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txt_Grupa.DisplayLayout.Override.ActiveRowAppearance = Appearance70
        Me.txt_Grupa.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txt_Grupa.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance71.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Grupa.DisplayLayout.Override.CardAreaAppearance = Appearance71
        Appearance72.BorderColor = System.Drawing.Color.Silver
        Appearance72.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txt_Grupa.DisplayLayout.Override.CellAppearance = Appearance72
        Me.txt_Grupa.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txt_Grupa.DisplayLayout.Override.CellPadding = 0
        Appearance73.BackColor = System.Drawing.SystemColors.Control
        Appearance73.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance73.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance73.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance73.BorderColor = System.Drawing.SystemColors.Window
        Me.txt_Grupa.DisplayLayout.Override.GroupByRowAppearance = Appearance73
        resources.ApplyResources(Appearance74, "Appearance74")
        Me.txt_Grupa.DisplayLayout.Override.HeaderAppearance = Appearance74
        Me.txt_Grupa.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txt_Grupa.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance75.BackColor = System.Drawing.SystemColors.Window
        Appearance75.BorderColor = System.Drawing.Color.Silver
        Me.txt_Grupa.DisplayLayout.Override.RowAppearance = Appearance75
        Me.txt_Grupa.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance76.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txt_Grupa.DisplayLayout.Override.TemplateAddRowAppearance = Appearance76
        Me.txt_Grupa.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txt_Grupa.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txt_Grupa.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.txt_Grupa, "txt_Grupa")
        Me.txt_Grupa.Name = "txt_Grupa"
        '
        'txt_nabCenaSoDDV
        '
        resources.ApplyResources(Me.txt_nabCenaSoDDV, "txt_nabCenaSoDDV")
        Me.txt_nabCenaSoDDV.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_nabCenaSoDDV.Name = "txt_nabCenaSoDDV"
        Me.txt_nabCenaSoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_nabCenaSoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel8
        '
        Appearance77.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance77, "Appearance77")
        Me.UltraLabel8.Appearance = Appearance77
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'txt_nabCena
        '
        resources.ApplyResources(Me.txt_nabCena, "txt_nabCena")
        Me.txt_nabCena.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_nabCena.Name = "txt_nabCena"
        Me.txt_nabCena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_nabCena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_nabCena.ReadOnly = True
        Me.txt_nabCena.TabStop = False
        '
        'UltraLabel9
        '
        Appearance78.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance78, "Appearance78")
        Me.UltraLabel9.Appearance = Appearance78
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.opt_Tipcena)
        Me.UltraTabPageControl2.Controls.Add(Me.txt_HSCode)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel39)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel37)
        Me.UltraTabPageControl2.Controls.Add(Me.txt_kolicinaPaket)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel21)
        Me.UltraTabPageControl2.Controls.Add(Me.txt_tezina)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox2)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox1)
        resources.ApplyResources(Me.UltraTabPageControl2, "UltraTabPageControl2")
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        '
        'txt_HSCode
        '
        Me.txt_HSCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_HSCode, "txt_HSCode")
        Me.txt_HSCode.MaxLength = 50
        Me.txt_HSCode.Name = "txt_HSCode"
        '
        'UltraLabel39
        '
        Appearance79.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance79, "Appearance79")
        Me.UltraLabel39.Appearance = Appearance79
        resources.ApplyResources(Me.UltraLabel39, "UltraLabel39")
        Me.UltraLabel39.Name = "UltraLabel39"
        '
        'UltraLabel37
        '
        Appearance80.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance80, "Appearance80")
        Me.UltraLabel37.Appearance = Appearance80
        resources.ApplyResources(Me.UltraLabel37, "UltraLabel37")
        Me.UltraLabel37.Name = "UltraLabel37"
        '
        'txt_kolicinaPaket
        '
        resources.ApplyResources(Me.txt_kolicinaPaket, "txt_kolicinaPaket")
        Me.txt_kolicinaPaket.MaskInput = "nnn,nnn.nnnn"
        Me.txt_kolicinaPaket.Name = "txt_kolicinaPaket"
        Me.txt_kolicinaPaket.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_kolicinaPaket.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel21
        '
        Appearance81.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance81, "Appearance81")
        Me.UltraLabel21.Appearance = Appearance81
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'txt_tezina
        '
        resources.ApplyResources(Me.txt_tezina, "txt_tezina")
        Me.txt_tezina.MaskInput = "nnn,nnn.nnnn"
        Me.txt_tezina.Name = "txt_tezina"
        Me.txt_tezina.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.txt_tezina.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel19
        '
        Appearance82.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel19.Appearance = Appearance82
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'UltraLabel6
        '
        Appearance83.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance83, "Appearance83")
        Me.UltraLabel6.Appearance = Appearance83
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraGroupBox2
        '
        Appearance84.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox2.Appearance = Appearance84
        Me.UltraGroupBox2.Controls.Add(Me.PictureBox4)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox2.Controls.Add(Me.Button4)
        Me.UltraGroupBox2.Controls.Add(Me.PictureBox1)
        Me.UltraGroupBox2.Controls.Add(Me.Button1)
        Me.UltraGroupBox2.Controls.Add(Me.Button3)
        Me.UltraGroupBox2.Controls.Add(Me.PictureBox2)
        Me.UltraGroupBox2.Controls.Add(Me.Button2)
        Me.UltraGroupBox2.Controls.Add(Me.PictureBox3)
        resources.ApplyResources(Me.UltraGroupBox2, "UltraGroupBox2")
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'UltraLabel5
        '
        Appearance85.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance85, "Appearance85")
        Me.UltraLabel5.Appearance = Appearance85
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'UltraGroupBox1
        '
        Appearance86.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox1.Appearance = Appearance86
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.txt_Pershkrimi)
        resources.ApplyResources(Me.UltraGroupBox1, "UltraGroupBox1")
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        '
        'UltraLabel2
        '
        Appearance87.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance87, "Appearance87")
        Me.UltraLabel2.Appearance = Appearance87
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'txt_Pershkrimi
        '
        resources.ApplyResources(Me.txt_Pershkrimi, "txt_Pershkrimi")
        Me.txt_Pershkrimi.MaxLength = 149
        Me.txt_Pershkrimi.Name = "txt_Pershkrimi"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.oe_naziv)
        Me.UltraTabPageControl3.Controls.Add(Me.oe_shifra)
        Me.UltraTabPageControl3.Controls.Add(Me.oe_DG)
        Me.UltraTabPageControl3.Controls.Add(Me.oe_id)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel24)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel27)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel26)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel25)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel23)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel22)
        Me.UltraTabPageControl3.Controls.Add(Me.oe_minus)
        Me.UltraTabPageControl3.Controls.Add(Me.oe_plus)
        Me.UltraTabPageControl3.Controls.Add(Me.oe_standardCena)
        Me.UltraTabPageControl3.Controls.Add(Me.oe_cena)
        Me.UltraTabPageControl3.Controls.Add(Me.cmb_ProdMesto)
        resources.ApplyResources(Me.UltraTabPageControl3, "UltraTabPageControl3")
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        '
        'oe_naziv
        '
        resources.ApplyResources(Me.oe_naziv, "oe_naziv")
        Me.oe_naziv.MaxLength = 6
        Me.oe_naziv.Name = "oe_naziv"
        Me.oe_naziv.ReadOnly = True
        Me.oe_naziv.TabStop = False
        '
        'oe_shifra
        '
        resources.ApplyResources(Me.oe_shifra, "oe_shifra")
        Me.oe_shifra.MaxLength = 6
        Me.oe_shifra.Name = "oe_shifra"
        Me.oe_shifra.ReadOnly = True
        Me.oe_shifra.TabStop = False
        '
        'oe_DG
        '
        Me.oe_DG.AllowUserToAddRows = False
        Me.oe_DG.AllowUserToDeleteRows = False
        Me.oe_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.oe_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        resources.ApplyResources(Me.oe_DG, "oe_DG")
        Me.oe_DG.Name = "oe_DG"
        Me.oe_DG.ReadOnly = True
        '
        'oe_id
        '
        resources.ApplyResources(Me.oe_id, "oe_id")
        Me.oe_id.Name = "oe_id"
        Me.oe_id.ReadOnly = True
        '
        'UltraLabel24
        '
        Appearance88.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel24.Appearance = Appearance88
        resources.ApplyResources(Me.UltraLabel24, "UltraLabel24")
        Me.UltraLabel24.Name = "UltraLabel24"
        '
        'UltraLabel27
        '
        Appearance89.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel27.Appearance = Appearance89
        resources.ApplyResources(Me.UltraLabel27, "UltraLabel27")
        Me.UltraLabel27.Name = "UltraLabel27"
        '
        'UltraLabel26
        '
        Appearance90.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel26.Appearance = Appearance90
        resources.ApplyResources(Me.UltraLabel26, "UltraLabel26")
        Me.UltraLabel26.Name = "UltraLabel26"
        '
        'UltraLabel25
        '
        Appearance91.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel25.Appearance = Appearance91
        resources.ApplyResources(Me.UltraLabel25, "UltraLabel25")
        Me.UltraLabel25.Name = "UltraLabel25"
        '
        'UltraLabel23
        '
        Appearance92.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel23.Appearance = Appearance92
        resources.ApplyResources(Me.UltraLabel23, "UltraLabel23")
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'UltraLabel22
        '
        Appearance93.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel22.Appearance = Appearance93
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        Me.UltraLabel22.Name = "UltraLabel22"
        '
        'oe_minus
        '
        Me.oe_minus.BackColor = System.Drawing.Color.Transparent
        Me.oe_minus.BorderShadowColor = System.Drawing.Color.Empty
        Me.oe_minus.Image = CType(resources.GetObject("oe_minus.Image"), Object)
        Me.oe_minus.ImageTransparentColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.oe_minus, "oe_minus")
        Me.oe_minus.Name = "oe_minus"
        '
        'oe_plus
        '
        Me.oe_plus.BackColor = System.Drawing.Color.Transparent
        Me.oe_plus.BorderShadowColor = System.Drawing.Color.Empty
        Me.oe_plus.Image = CType(resources.GetObject("oe_plus.Image"), Object)
        Me.oe_plus.ImageTransparentColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.oe_plus, "oe_plus")
        Me.oe_plus.Name = "oe_plus"
        '
        'oe_standardCena
        '
        resources.ApplyResources(Me.oe_standardCena, "oe_standardCena")
        Me.oe_standardCena.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.oe_standardCena.Name = "oe_standardCena"
        Me.oe_standardCena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.oe_standardCena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.oe_standardCena.ReadOnly = True
        Me.oe_standardCena.TabStop = False
        '
        'oe_cena
        '
        resources.ApplyResources(Me.oe_cena, "oe_cena")
        Me.oe_cena.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.oe_cena.Name = "oe_cena"
        Me.oe_cena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Decimal]
        Me.oe_cena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'cmb_ProdMesto
        '
        Appearance94.BackColor = System.Drawing.SystemColors.Window
        Appearance94.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_ProdMesto.DisplayLayout.Appearance = Appearance94
        Me.cmb_ProdMesto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_ProdMesto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance95.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance95.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance95.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance95.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.Appearance = Appearance95
        Appearance96.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance96
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance97.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance97.BackColor2 = System.Drawing.SystemColors.Control
        Appearance97.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance97.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.PromptAppearance = Appearance97
        Me.cmb_ProdMesto.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_ProdMesto.DisplayLayout.MaxRowScrollRegions = 1
        Appearance98.BackColor = System.Drawing.SystemColors.Window
        Appearance98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveCellAppearance = Appearance98
        Appearance99.BackColor = System.Drawing.SystemColors.Highlight
        Appearance99.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveRowAppearance = Appearance99
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance100.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_ProdMesto.DisplayLayout.Override.CardAreaAppearance = Appearance100
        Appearance101.BorderColor = System.Drawing.Color.Silver
        Appearance101.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_ProdMesto.DisplayLayout.Override.CellAppearance = Appearance101
        Me.cmb_ProdMesto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_ProdMesto.DisplayLayout.Override.CellPadding = 0
        Appearance102.BackColor = System.Drawing.SystemColors.Control
        Appearance102.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance102.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance102.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance102.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_ProdMesto.DisplayLayout.Override.GroupByRowAppearance = Appearance102
        resources.ApplyResources(Appearance103, "Appearance103")
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderAppearance = Appearance103
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance104.BackColor = System.Drawing.SystemColors.Window
        Appearance104.BorderColor = System.Drawing.Color.Silver
        Me.cmb_ProdMesto.DisplayLayout.Override.RowAppearance = Appearance104
        Me.cmb_ProdMesto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance105.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_ProdMesto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance105
        Me.cmb_ProdMesto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_ProdMesto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_ProdMesto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_ProdMesto, "cmb_ProdMesto")
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.chk_web)
        Me.UltraTabPageControl4.Controls.Add(Me.txt_Naziv_Pc)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel36)
        Me.UltraTabPageControl4.Controls.Add(Me.t_opis_DE)
        Me.UltraTabPageControl4.Controls.Add(Me.t_opis_EN)
        Me.UltraTabPageControl4.Controls.Add(Me.t_opis_SQ)
        Me.UltraTabPageControl4.Controls.Add(Me.t_opis_mk)
        Me.UltraTabPageControl4.Controls.Add(Me.t_ime_DE)
        Me.UltraTabPageControl4.Controls.Add(Me.t_ime_EN)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel28)
        Me.UltraTabPageControl4.Controls.Add(Me.t_ime_SQ)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel29)
        Me.UltraTabPageControl4.Controls.Add(Me.t_ime_MK)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel30)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel31)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel32)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel33)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel34)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel35)
        resources.ApplyResources(Me.UltraTabPageControl4, "UltraTabPageControl4")
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        '
        'chk_web
        '
        Appearance106.BackColor = System.Drawing.Color.Transparent
        Appearance106.BackColor2 = System.Drawing.Color.Transparent
        Appearance106.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.chk_web.Appearance = Appearance106
        Me.chk_web.BackColor = System.Drawing.Color.Transparent
        Me.chk_web.BackColorInternal = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.chk_web, "chk_web")
        Me.chk_web.Name = "chk_web"
        '
        'txt_Naziv_Pc
        '
        Me.txt_Naziv_Pc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_Naziv_Pc, "txt_Naziv_Pc")
        Me.txt_Naziv_Pc.MaxLength = 50
        Me.txt_Naziv_Pc.Name = "txt_Naziv_Pc"
        Me.txt_Naziv_Pc.ReadOnly = True
        '
        'UltraLabel36
        '
        Appearance107.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel36.Appearance = Appearance107
        resources.ApplyResources(Me.UltraLabel36, "UltraLabel36")
        Me.UltraLabel36.Name = "UltraLabel36"
        '
        't_opis_DE
        '
        resources.ApplyResources(Me.t_opis_DE, "t_opis_DE")
        Me.t_opis_DE.MaxLength = 50
        Me.t_opis_DE.Name = "t_opis_DE"
        '
        't_opis_EN
        '
        resources.ApplyResources(Me.t_opis_EN, "t_opis_EN")
        Me.t_opis_EN.MaxLength = 50
        Me.t_opis_EN.Name = "t_opis_EN"
        '
        't_opis_SQ
        '
        resources.ApplyResources(Me.t_opis_SQ, "t_opis_SQ")
        Me.t_opis_SQ.MaxLength = 50
        Me.t_opis_SQ.Name = "t_opis_SQ"
        '
        't_opis_mk
        '
        resources.ApplyResources(Me.t_opis_mk, "t_opis_mk")
        Me.t_opis_mk.MaxLength = 50
        Me.t_opis_mk.Name = "t_opis_mk"
        '
        't_ime_DE
        '
        resources.ApplyResources(Me.t_ime_DE, "t_ime_DE")
        Me.t_ime_DE.MaxLength = 50
        Me.t_ime_DE.Name = "t_ime_DE"
        '
        't_ime_EN
        '
        resources.ApplyResources(Me.t_ime_EN, "t_ime_EN")
        Me.t_ime_EN.MaxLength = 50
        Me.t_ime_EN.Name = "t_ime_EN"
        '
        'UltraLabel28
        '
        Appearance108.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel28.Appearance = Appearance108
        resources.ApplyResources(Me.UltraLabel28, "UltraLabel28")
        Me.UltraLabel28.Name = "UltraLabel28"
        '
        't_ime_SQ
        '
        resources.ApplyResources(Me.t_ime_SQ, "t_ime_SQ")
        Me.t_ime_SQ.MaxLength = 50
        Me.t_ime_SQ.Name = "t_ime_SQ"
        '
        'UltraLabel29
        '
        Appearance109.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel29.Appearance = Appearance109
        resources.ApplyResources(Me.UltraLabel29, "UltraLabel29")
        Me.UltraLabel29.Name = "UltraLabel29"
        '
        't_ime_MK
        '
        resources.ApplyResources(Me.t_ime_MK, "t_ime_MK")
        Me.t_ime_MK.MaxLength = 50
        Me.t_ime_MK.Name = "t_ime_MK"
        '
        'UltraLabel30
        '
        Appearance110.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel30.Appearance = Appearance110
        resources.ApplyResources(Me.UltraLabel30, "UltraLabel30")
        Me.UltraLabel30.Name = "UltraLabel30"
        '
        'UltraLabel31
        '
        Appearance111.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel31.Appearance = Appearance111
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        Me.UltraLabel31.Name = "UltraLabel31"
        '
        'UltraLabel32
        '
        Appearance112.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel32.Appearance = Appearance112
        resources.ApplyResources(Me.UltraLabel32, "UltraLabel32")
        Me.UltraLabel32.Name = "UltraLabel32"
        '
        'UltraLabel33
        '
        Appearance113.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel33.Appearance = Appearance113
        resources.ApplyResources(Me.UltraLabel33, "UltraLabel33")
        Me.UltraLabel33.Name = "UltraLabel33"
        '
        'UltraLabel34
        '
        Appearance114.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel34.Appearance = Appearance114
        resources.ApplyResources(Me.UltraLabel34, "UltraLabel34")
        Me.UltraLabel34.Name = "UltraLabel34"
        '
        'UltraLabel35
        '
        Appearance115.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel35.Appearance = Appearance115
        resources.ApplyResources(Me.UltraLabel35, "UltraLabel35")
        Me.UltraLabel35.Name = "UltraLabel35"
        '
        'btn_Otkazi
        '
        Appearance116.Image = My.Resources.Resources.Close_24
        Me.btn_Otkazi.Appearance = Appearance116
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaCalendarButton
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(32, 32)
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'BTN_PRODOLZI
        '
        Appearance117.Image = My.Resources.Resources.F9_incizo_24
        Me.BTN_PRODOLZI.Appearance = Appearance117
        Me.BTN_PRODOLZI.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaCalendarButton
        Me.BTN_PRODOLZI.ImageSize = New System.Drawing.Size(32, 32)
        resources.ApplyResources(Me.BTN_PRODOLZI, "BTN_PRODOLZI")
        Me.BTN_PRODOLZI.Name = "BTN_PRODOLZI"
        Me.BTN_PRODOLZI.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl4)
        resources.ApplyResources(Me.UltraTabControl1, "UltraTabControl1")
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Office2010Calendar
        UltraTab1.TabPage = Me.UltraTabPageControl1
        resources.ApplyResources(UltraTab1, "UltraTab1")
        UltraTab1.ForceApplyResources = ""
        UltraTab2.TabPage = Me.UltraTabPageControl2
        resources.ApplyResources(UltraTab2, "UltraTab2")
        UltraTab2.ForceApplyResources = ""
        UltraTab3.TabPage = Me.UltraTabPageControl3
        resources.ApplyResources(UltraTab3, "UltraTab3")
        UltraTab3.ForceApplyResources = ""
        UltraTab4.TabPage = Me.UltraTabPageControl4
        resources.ApplyResources(UltraTab4, "UltraTab4")
        UltraTab4.ForceApplyResources = ""
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4})
        '
        'UltraTabSharedControlsPage1
        '
        resources.ApplyResources(Me.UltraTabSharedControlsPage1, "UltraTabSharedControlsPage1")
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        '
        'opt_Tipcena
        '
        Me.opt_Tipcena.BackColor = System.Drawing.Color.Transparent
        Me.opt_Tipcena.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Tipcena.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem7.DataValue = "PROS"
        resources.ApplyResources(ValueListItem7, "ValueListItem7")
        ValueListItem7.ForceApplyResources = ""
        ValueListItem8.DataValue = "LIFO"
        resources.ApplyResources(ValueListItem8, "ValueListItem8")
        ValueListItem8.ForceApplyResources = ""
        ValueListItem9.DataValue = "FIFO"
        resources.ApplyResources(ValueListItem9, "ValueListItem9")
        ValueListItem9.ForceApplyResources = ""
        ValueListItem10.DataValue = "PLAN"
        resources.ApplyResources(ValueListItem10, "ValueListItem10")
        ValueListItem10.ForceApplyResources = ""
        Me.opt_Tipcena.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10})
        resources.ApplyResources(Me.opt_Tipcena, "opt_Tipcena")
        Me.opt_Tipcena.Name = "opt_Tipcena"
        '
        'DataGridViewTextBoxColumn1
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Mat_Kat_Art_NewPar
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Controls.Add(Me.BTN_PRODOLZI)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Name = "Mat_Kat_Art_NewPar"
        Me.ShowIcon = False
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.cmb_Prodhimtar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_vaga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_dev_Gar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Dev_Prod_663, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_dev_prod_660, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Dev_Nab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Model, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_cena_Plan_Shit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_cena_Plan_Furn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_MatUsl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_kon_Sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Bkode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_naziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_EdMera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_ZaRestDane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Sop_Proizvod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Kon_Golemina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_kon_MZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_MakProiz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_minZaliha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_cena_Gar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Cena_malo_SoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_cena_malo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_CenGolemoSoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Kon_Boja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Tarifa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_cenaGolemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Grupa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nabCenaSoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nabCena, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.txt_HSCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_kolicinaPaket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_tezina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.txt_Pershkrimi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.oe_naziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oe_shifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oe_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oe_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oe_standardCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oe_cena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me.chk_web, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Naziv_Pc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_opis_DE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_opis_EN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_opis_SQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_opis_mk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ime_DE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ime_EN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ime_SQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ime_MK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        CType(Me.opt_Tipcena, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
