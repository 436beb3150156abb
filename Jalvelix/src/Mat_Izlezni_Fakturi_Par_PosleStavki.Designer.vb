<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Izlezni_Fakturi_Par_PosleStavki))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton6 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton7 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton8 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.chkbox_clen32 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_edb = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_uslugaIznos5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_Usluga5 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton()
        Me.txt_ProdVredBezDDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.grp_Usluga = New Infragistics.Win.Misc.UltraGroupBox()
        Me.txt_UslugaDDV10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_UslugaDDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_UslugaDDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_uslugaIznos10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_uslugaIznos18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_uslugaIznos0 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Usluga10 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_Usluga18 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_Usluga0 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_DDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_DDV_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_rokplacanje = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_IznosFaktura = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Kupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_ProdMesto = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_ProdVredBezDDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_DataDo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_BrFakt = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_7_5 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_7_18 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_vrsta_Dok = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Analitika = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_DDV_10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_7_10 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_ProdVredBezDDV10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_7_0 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_ProdVredBezDDV0 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        CType(Me.chkbox_clen32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_uslugaIznos5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Usluga5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_ProdVredBezDDV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp_Usluga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_Usluga.SuspendLayout()
        CType(Me.txt_UslugaDDV10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_UslugaDDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_UslugaDDV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_uslugaIznos10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_uslugaIznos18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_uslugaIznos0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Usluga10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Usluga18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Usluga0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_DDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_DDV_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_rokplacanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_IznosFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_ProdVredBezDDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DataDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_BrFakt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_7_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_7_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Analitika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_DDV_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_7_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_ProdVredBezDDV10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_7_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_ProdVredBezDDV0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkbox_clen32
        '
        Appearance1.FontData.BoldAsString = resources.GetString("resource.BoldAsString")
        Me.chkbox_clen32.Appearance = Appearance1
        resources.ApplyResources(Me.chkbox_clen32, "chkbox_clen32")
        Me.chkbox_clen32.Name = "chkbox_clen32"
        '
        'UltraLabel33
        '
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.UltraLabel33.Appearance = Appearance2
        resources.ApplyResources(Me.UltraLabel33, "UltraLabel33")
        Me.UltraLabel33.Name = "UltraLabel33"
        '
        'lbl_edb
        '
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.lbl_edb.Appearance = Appearance3
        resources.ApplyResources(Me.lbl_edb, "lbl_edb")
        Me.lbl_edb.Name = "lbl_edb"
        '
        'UltraLabel31
        '
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel31.Appearance = Appearance4
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        Me.UltraLabel31.Name = "UltraLabel31"
        '
        'txt_uslugaIznos5
        '
        resources.ApplyResources(Me.txt_uslugaIznos5, "txt_uslugaIznos5")
        Me.txt_uslugaIznos5.FormatString = ""
        Me.txt_uslugaIznos5.MaskInput = "-nnn,nnn,nnn"
        Me.txt_uslugaIznos5.Name = "txt_uslugaIznos5"
        Me.txt_uslugaIznos5.Nullable = True
        Me.txt_uslugaIznos5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_uslugaIznos5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_uslugaIznos5.ReadOnly = True
        '
        'cmb_Usluga5
        '
        resources.ApplyResources(EditorButton1, "EditorButton1")
        Me.cmb_Usluga5.ButtonsRight.Add(EditorButton1)
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Usluga5.DisplayLayout.Appearance = Appearance5
        Me.cmb_Usluga5.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Usluga5.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Usluga5.DisplayLayout.GroupByBox.Appearance = Appearance6
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Usluga5.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance7
        Me.cmb_Usluga5.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance8.BackColor2 = System.Drawing.SystemColors.Control
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Usluga5.DisplayLayout.GroupByBox.PromptAppearance = Appearance8
        Me.cmb_Usluga5.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Usluga5.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Usluga5.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.SystemColors.Highlight
        Appearance10.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Usluga5.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.cmb_Usluga5.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Usluga5.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Usluga5.DisplayLayout.Override.CardAreaAppearance = Appearance11
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Appearance12.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Usluga5.DisplayLayout.Override.CellAppearance = Appearance12
        Me.cmb_Usluga5.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Usluga5.DisplayLayout.Override.CellPadding = 0
        Appearance13.BackColor = System.Drawing.SystemColors.Control
        Appearance13.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance13.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Usluga5.DisplayLayout.Override.GroupByRowAppearance = Appearance13
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.cmb_Usluga5.DisplayLayout.Override.HeaderAppearance = Appearance14
        Me.cmb_Usluga5.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Usluga5.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Usluga5.DisplayLayout.Override.RowAppearance = Appearance15
        Me.cmb_Usluga5.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Usluga5.DisplayLayout.Override.TemplateAddRowAppearance = Appearance16
        Me.cmb_Usluga5.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Usluga5.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Usluga5.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Usluga5, "cmb_Usluga5")
        Me.cmb_Usluga5.Name = "cmb_Usluga5"
        '
        'UltraLabel12
        '
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.UltraLabel12.Appearance = Appearance17
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.UltraLabel2.Appearance = Appearance18
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.UltraLabel1.Appearance = Appearance19
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'btn_prodolzi
        '
        Appearance20.Image = Global.Jalvelix.My.Resources.Resources.F9_incizo_24
        Me.btn_prodolzi.Appearance = Appearance20
        Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.btn_prodolzi, "btn_prodolzi")
        Me.btn_prodolzi.ImageSize = New System.Drawing.Size(32, 32)
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_ProdVredBezDDV5
        '
        Me.txt_ProdVredBezDDV5.FormatString = ""
        resources.ApplyResources(Me.txt_ProdVredBezDDV5, "txt_ProdVredBezDDV5")
        Me.txt_ProdVredBezDDV5.MaskInput = "-nnn,nnn,nnn"
        Me.txt_ProdVredBezDDV5.Name = "txt_ProdVredBezDDV5"
        Me.txt_ProdVredBezDDV5.Nullable = True
        Me.txt_ProdVredBezDDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_ProdVredBezDDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_ProdVredBezDDV5.ReadOnly = True
        Me.txt_ProdVredBezDDV5.TabStop = False
        '
        'grp_Usluga
        '
        Me.grp_Usluga.Controls.Add(Me.txt_UslugaDDV10)
        Me.grp_Usluga.Controls.Add(Me.txt_UslugaDDV18)
        Me.grp_Usluga.Controls.Add(Me.txt_UslugaDDV5)
        Me.grp_Usluga.Controls.Add(Me.txt_uslugaIznos10)
        Me.grp_Usluga.Controls.Add(Me.txt_uslugaIznos18)
        Me.grp_Usluga.Controls.Add(Me.txt_uslugaIznos0)
        Me.grp_Usluga.Controls.Add(Me.txt_uslugaIznos5)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel40)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel20)
        Me.grp_Usluga.Controls.Add(Me.cmb_Usluga10)
        Me.grp_Usluga.Controls.Add(Me.cmb_Usluga18)
        Me.grp_Usluga.Controls.Add(Me.cmb_Usluga0)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel39)
        Me.grp_Usluga.Controls.Add(Me.cmb_Usluga5)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel19)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel38)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel17)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel26)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel35)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel23)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel37)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel12)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel27)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel36)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel34)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel28)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel32)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel2)
        Me.grp_Usluga.Controls.Add(Me.UltraLabel1)
        resources.ApplyResources(Me.grp_Usluga, "grp_Usluga")
        Me.grp_Usluga.Name = "grp_Usluga"
        '
        'txt_UslugaDDV10
        '
        resources.ApplyResources(Me.txt_UslugaDDV10, "txt_UslugaDDV10")
        Me.txt_UslugaDDV10.FormatString = ""
        Me.txt_UslugaDDV10.MaskInput = "-nnn,nnn,nnn"
        Me.txt_UslugaDDV10.Name = "txt_UslugaDDV10"
        Me.txt_UslugaDDV10.Nullable = True
        Me.txt_UslugaDDV10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_UslugaDDV10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_UslugaDDV10.ReadOnly = True
        '
        'txt_UslugaDDV18
        '
        resources.ApplyResources(Me.txt_UslugaDDV18, "txt_UslugaDDV18")
        Me.txt_UslugaDDV18.FormatString = ""
        Me.txt_UslugaDDV18.MaskInput = "-nnn,nnn,nnn"
        Me.txt_UslugaDDV18.Name = "txt_UslugaDDV18"
        Me.txt_UslugaDDV18.Nullable = True
        Me.txt_UslugaDDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_UslugaDDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_UslugaDDV18.ReadOnly = True
        '
        'txt_UslugaDDV5
        '
        resources.ApplyResources(Me.txt_UslugaDDV5, "txt_UslugaDDV5")
        Me.txt_UslugaDDV5.FormatString = ""
        Me.txt_UslugaDDV5.MaskInput = "-nnn,nnn,nnn"
        Me.txt_UslugaDDV5.Name = "txt_UslugaDDV5"
        Me.txt_UslugaDDV5.Nullable = True
        Me.txt_UslugaDDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_UslugaDDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_UslugaDDV5.ReadOnly = True
        '
        'txt_uslugaIznos10
        '
        resources.ApplyResources(Me.txt_uslugaIznos10, "txt_uslugaIznos10")
        Me.txt_uslugaIznos10.FormatString = ""
        Me.txt_uslugaIznos10.MaskInput = "-nnn,nnn,nnn"
        Me.txt_uslugaIznos10.Name = "txt_uslugaIznos10"
        Me.txt_uslugaIznos10.Nullable = True
        Me.txt_uslugaIznos10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_uslugaIznos10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_uslugaIznos10.ReadOnly = True
        '
        'txt_uslugaIznos18
        '
        resources.ApplyResources(Me.txt_uslugaIznos18, "txt_uslugaIznos18")
        Me.txt_uslugaIznos18.FormatString = ""
        Me.txt_uslugaIznos18.MaskInput = "-nnn,nnn,nnn"
        Me.txt_uslugaIznos18.Name = "txt_uslugaIznos18"
        Me.txt_uslugaIznos18.Nullable = True
        Me.txt_uslugaIznos18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_uslugaIznos18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_uslugaIznos18.ReadOnly = True
        '
        'txt_uslugaIznos0
        '
        resources.ApplyResources(Me.txt_uslugaIznos0, "txt_uslugaIznos0")
        Me.txt_uslugaIznos0.FormatString = ""
        Me.txt_uslugaIznos0.MaskInput = "-nnn,nnn,nnn"
        Me.txt_uslugaIznos0.Name = "txt_uslugaIznos0"
        Me.txt_uslugaIznos0.Nullable = True
        Me.txt_uslugaIznos0.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_uslugaIznos0.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_uslugaIznos0.ReadOnly = True
        '
        'UltraLabel40
        '
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.UltraLabel40.Appearance = Appearance21
        resources.ApplyResources(Me.UltraLabel40, "UltraLabel40")
        Me.UltraLabel40.Name = "UltraLabel40"
        '
        'UltraLabel20
        '
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.UltraLabel20.Appearance = Appearance22
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'cmb_Usluga10
        '
        resources.ApplyResources(EditorButton2, "EditorButton2")
        Me.cmb_Usluga10.ButtonsRight.Add(EditorButton2)
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Usluga10.DisplayLayout.Appearance = Appearance23
        Me.cmb_Usluga10.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Usluga10.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Usluga10.DisplayLayout.GroupByBox.Appearance = Appearance24
        Appearance25.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Usluga10.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance25
        Me.cmb_Usluga10.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance26.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance26.BackColor2 = System.Drawing.SystemColors.Control
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance26.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Usluga10.DisplayLayout.GroupByBox.PromptAppearance = Appearance26
        Me.cmb_Usluga10.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Usluga10.DisplayLayout.MaxRowScrollRegions = 1
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Usluga10.DisplayLayout.Override.ActiveCellAppearance = Appearance27
        Appearance28.BackColor = System.Drawing.SystemColors.Highlight
        Appearance28.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Usluga10.DisplayLayout.Override.ActiveRowAppearance = Appearance28
        Me.cmb_Usluga10.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Usluga10.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Usluga10.DisplayLayout.Override.CardAreaAppearance = Appearance29
        Appearance30.BorderColor = System.Drawing.Color.Silver
        Appearance30.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Usluga10.DisplayLayout.Override.CellAppearance = Appearance30
        Me.cmb_Usluga10.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Usluga10.DisplayLayout.Override.CellPadding = 0
        Appearance31.BackColor = System.Drawing.SystemColors.Control
        Appearance31.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance31.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance31.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Usluga10.DisplayLayout.Override.GroupByRowAppearance = Appearance31
        resources.ApplyResources(Appearance32, "Appearance32")
        Me.cmb_Usluga10.DisplayLayout.Override.HeaderAppearance = Appearance32
        Me.cmb_Usluga10.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Usluga10.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Usluga10.DisplayLayout.Override.RowAppearance = Appearance33
        Me.cmb_Usluga10.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Usluga10.DisplayLayout.Override.TemplateAddRowAppearance = Appearance34
        Me.cmb_Usluga10.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Usluga10.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Usluga10.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Usluga10, "cmb_Usluga10")
        Me.cmb_Usluga10.Name = "cmb_Usluga10"
        '
        'cmb_Usluga18
        '
        resources.ApplyResources(EditorButton3, "EditorButton3")
        Me.cmb_Usluga18.ButtonsRight.Add(EditorButton3)
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Usluga18.DisplayLayout.Appearance = Appearance35
        Me.cmb_Usluga18.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Usluga18.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance36.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance36.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance36.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Usluga18.DisplayLayout.GroupByBox.Appearance = Appearance36
        Appearance37.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Usluga18.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance37
        Me.cmb_Usluga18.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance38.BackColor2 = System.Drawing.SystemColors.Control
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance38.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Usluga18.DisplayLayout.GroupByBox.PromptAppearance = Appearance38
        Me.cmb_Usluga18.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Usluga18.DisplayLayout.MaxRowScrollRegions = 1
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Usluga18.DisplayLayout.Override.ActiveCellAppearance = Appearance39
        Appearance40.BackColor = System.Drawing.SystemColors.Highlight
        Appearance40.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Usluga18.DisplayLayout.Override.ActiveRowAppearance = Appearance40
        Me.cmb_Usluga18.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Usluga18.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Usluga18.DisplayLayout.Override.CardAreaAppearance = Appearance41
        Appearance42.BorderColor = System.Drawing.Color.Silver
        Appearance42.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Usluga18.DisplayLayout.Override.CellAppearance = Appearance42
        Me.cmb_Usluga18.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Usluga18.DisplayLayout.Override.CellPadding = 0
        Appearance43.BackColor = System.Drawing.SystemColors.Control
        Appearance43.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance43.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance43.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Usluga18.DisplayLayout.Override.GroupByRowAppearance = Appearance43
        resources.ApplyResources(Appearance44, "Appearance44")
        Me.cmb_Usluga18.DisplayLayout.Override.HeaderAppearance = Appearance44
        Me.cmb_Usluga18.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Usluga18.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Appearance45.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Usluga18.DisplayLayout.Override.RowAppearance = Appearance45
        Me.cmb_Usluga18.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance46.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Usluga18.DisplayLayout.Override.TemplateAddRowAppearance = Appearance46
        Me.cmb_Usluga18.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Usluga18.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Usluga18.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Usluga18, "cmb_Usluga18")
        Me.cmb_Usluga18.Name = "cmb_Usluga18"
        '
        'cmb_Usluga0
        '
        resources.ApplyResources(EditorButton4, "EditorButton4")
        Me.cmb_Usluga0.ButtonsRight.Add(EditorButton4)
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Usluga0.DisplayLayout.Appearance = Appearance47
        Me.cmb_Usluga0.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Usluga0.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance48.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Usluga0.DisplayLayout.GroupByBox.Appearance = Appearance48
        Appearance49.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Usluga0.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance49
        Me.cmb_Usluga0.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance50.BackColor2 = System.Drawing.SystemColors.Control
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance50.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Usluga0.DisplayLayout.GroupByBox.PromptAppearance = Appearance50
        Me.cmb_Usluga0.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Usluga0.DisplayLayout.MaxRowScrollRegions = 1
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Usluga0.DisplayLayout.Override.ActiveCellAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.SystemColors.Highlight
        Appearance52.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Usluga0.DisplayLayout.Override.ActiveRowAppearance = Appearance52
        Me.cmb_Usluga0.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Usluga0.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Usluga0.DisplayLayout.Override.CardAreaAppearance = Appearance53
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Appearance54.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Usluga0.DisplayLayout.Override.CellAppearance = Appearance54
        Me.cmb_Usluga0.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Usluga0.DisplayLayout.Override.CellPadding = 0
        Appearance55.BackColor = System.Drawing.SystemColors.Control
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Usluga0.DisplayLayout.Override.GroupByRowAppearance = Appearance55
        resources.ApplyResources(Appearance56, "Appearance56")
        Me.cmb_Usluga0.DisplayLayout.Override.HeaderAppearance = Appearance56
        Me.cmb_Usluga0.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Usluga0.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Appearance57.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Usluga0.DisplayLayout.Override.RowAppearance = Appearance57
        Me.cmb_Usluga0.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance58.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Usluga0.DisplayLayout.Override.TemplateAddRowAppearance = Appearance58
        Me.cmb_Usluga0.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Usluga0.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Usluga0.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Usluga0, "cmb_Usluga0")
        Me.cmb_Usluga0.Name = "cmb_Usluga0"
        '
        'UltraLabel39
        '
        resources.ApplyResources(Appearance59, "Appearance59")
        Me.UltraLabel39.Appearance = Appearance59
        resources.ApplyResources(Me.UltraLabel39, "UltraLabel39")
        Me.UltraLabel39.Name = "UltraLabel39"
        '
        'UltraLabel19
        '
        resources.ApplyResources(Appearance60, "Appearance60")
        Me.UltraLabel19.Appearance = Appearance60
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'UltraLabel38
        '
        resources.ApplyResources(Appearance61, "Appearance61")
        Me.UltraLabel38.Appearance = Appearance61
        resources.ApplyResources(Me.UltraLabel38, "UltraLabel38")
        Me.UltraLabel38.Name = "UltraLabel38"
        '
        'UltraLabel17
        '
        resources.ApplyResources(Appearance62, "Appearance62")
        Me.UltraLabel17.Appearance = Appearance62
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'UltraLabel26
        '
        resources.ApplyResources(Appearance63, "Appearance63")
        Me.UltraLabel26.Appearance = Appearance63
        resources.ApplyResources(Me.UltraLabel26, "UltraLabel26")
        Me.UltraLabel26.Name = "UltraLabel26"
        '
        'UltraLabel35
        '
        resources.ApplyResources(Appearance64, "Appearance64")
        Me.UltraLabel35.Appearance = Appearance64
        resources.ApplyResources(Me.UltraLabel35, "UltraLabel35")
        Me.UltraLabel35.Name = "UltraLabel35"
        '
        'UltraLabel23
        '
        resources.ApplyResources(Appearance65, "Appearance65")
        Me.UltraLabel23.Appearance = Appearance65
        resources.ApplyResources(Me.UltraLabel23, "UltraLabel23")
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'UltraLabel37
        '
        resources.ApplyResources(Appearance66, "Appearance66")
        Me.UltraLabel37.Appearance = Appearance66
        resources.ApplyResources(Me.UltraLabel37, "UltraLabel37")
        Me.UltraLabel37.Name = "UltraLabel37"
        '
        'UltraLabel27
        '
        resources.ApplyResources(Appearance67, "Appearance67")
        Me.UltraLabel27.Appearance = Appearance67
        resources.ApplyResources(Me.UltraLabel27, "UltraLabel27")
        Me.UltraLabel27.Name = "UltraLabel27"
        '
        'UltraLabel36
        '
        resources.ApplyResources(Appearance68, "Appearance68")
        Me.UltraLabel36.Appearance = Appearance68
        resources.ApplyResources(Me.UltraLabel36, "UltraLabel36")
        Me.UltraLabel36.Name = "UltraLabel36"
        '
        'UltraLabel34
        '
        resources.ApplyResources(Appearance69, "Appearance69")
        Me.UltraLabel34.Appearance = Appearance69
        resources.ApplyResources(Me.UltraLabel34, "UltraLabel34")
        Me.UltraLabel34.Name = "UltraLabel34"
        '
        'UltraLabel28
        '
        resources.ApplyResources(Appearance70, "Appearance70")
        Me.UltraLabel28.Appearance = Appearance70
        resources.ApplyResources(Me.UltraLabel28, "UltraLabel28")
        Me.UltraLabel28.Name = "UltraLabel28"
        '
        'UltraLabel32
        '
        resources.ApplyResources(Appearance71, "Appearance71")
        Me.UltraLabel32.Appearance = Appearance71
        resources.ApplyResources(Me.UltraLabel32, "UltraLabel32")
        Me.UltraLabel32.Name = "UltraLabel32"
        '
        'txt_DDV18
        '
        Me.txt_DDV18.FormatString = ""
        resources.ApplyResources(Me.txt_DDV18, "txt_DDV18")
        Me.txt_DDV18.MaskInput = "-nnn,nnn,nnn"
        Me.txt_DDV18.Name = "txt_DDV18"
        Me.txt_DDV18.Nullable = True
        Me.txt_DDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_DDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_DDV18.ReadOnly = True
        Me.txt_DDV18.TabStop = False
        '
        'txt_DDV_5
        '
        Me.txt_DDV_5.FormatString = ""
        resources.ApplyResources(Me.txt_DDV_5, "txt_DDV_5")
        Me.txt_DDV_5.MaskInput = "-nnn,nnn,nnn"
        Me.txt_DDV_5.Name = "txt_DDV_5"
        Me.txt_DDV_5.Nullable = True
        Me.txt_DDV_5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_DDV_5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_DDV_5.ReadOnly = True
        Me.txt_DDV_5.TabStop = False
        '
        'txt_rokplacanje
        '
        Me.txt_rokplacanje.AlwaysInEditMode = True
        Me.txt_rokplacanje.FormatString = ""
        resources.ApplyResources(Me.txt_rokplacanje, "txt_rokplacanje")
        Me.txt_rokplacanje.MaskInput = "nnn"
        Me.txt_rokplacanje.Name = "txt_rokplacanje"
        Me.txt_rokplacanje.Nullable = True
        Me.txt_rokplacanje.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_rokplacanje.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_rokplacanje.ReadOnly = True
        Me.txt_rokplacanje.TabStop = False
        Me.txt_rokplacanje.Value = 21.0R
        '
        'txt_IznosFaktura
        '
        Me.txt_IznosFaktura.FormatString = ""
        resources.ApplyResources(Me.txt_IznosFaktura, "txt_IznosFaktura")
        Me.txt_IznosFaktura.MaskInput = "-nnn,nnn,nnn"
        Me.txt_IznosFaktura.Name = "txt_IznosFaktura"
        Me.txt_IznosFaktura.Nullable = True
        Me.txt_IznosFaktura.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_IznosFaktura.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_IznosFaktura.ReadOnly = True
        Me.txt_IznosFaktura.TabStop = False
        '
        'txt_brdok
        '
        resources.ApplyResources(Me.txt_brdok, "txt_brdok")
        Me.txt_brdok.Name = "txt_brdok"
        Me.txt_brdok.ReadOnly = True
        Me.txt_brdok.TabStop = False
        '
        'cmb_ProdMesto
        '
        Appearance72.BackColor = System.Drawing.SystemColors.Window
        Appearance72.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_ProdMesto.DisplayLayout.Appearance = Appearance72
        Me.cmb_ProdMesto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_ProdMesto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance73.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance73.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance73.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance73.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.Appearance = Appearance73
        Appearance74.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance74
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance75.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance75.BackColor2 = System.Drawing.SystemColors.Control
        Appearance75.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance75.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.PromptAppearance = Appearance75
        Me.cmb_ProdMesto.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_ProdMesto.DisplayLayout.MaxRowScrollRegions = 1
        Appearance76.BackColor = System.Drawing.SystemColors.Window
        Appearance76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveCellAppearance = Appearance76
        Appearance77.BackColor = System.Drawing.SystemColors.Highlight
        Appearance77.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveRowAppearance = Appearance77
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance78.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_ProdMesto.DisplayLayout.Override.CardAreaAppearance = Appearance78
        Appearance79.BorderColor = System.Drawing.Color.Silver
        Appearance79.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_ProdMesto.DisplayLayout.Override.CellAppearance = Appearance79
        Me.cmb_ProdMesto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_ProdMesto.DisplayLayout.Override.CellPadding = 0
        Appearance80.BackColor = System.Drawing.SystemColors.Control
        Appearance80.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance80.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance80.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance80.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_ProdMesto.DisplayLayout.Override.GroupByRowAppearance = Appearance80
        resources.ApplyResources(Appearance81, "Appearance81")
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderAppearance = Appearance81
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance82.BackColor = System.Drawing.SystemColors.Window
        Appearance82.BorderColor = System.Drawing.Color.Silver
        Me.cmb_ProdMesto.DisplayLayout.Override.RowAppearance = Appearance82
        Me.cmb_ProdMesto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance83.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_ProdMesto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance83
        Me.cmb_ProdMesto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_ProdMesto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_ProdMesto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_ProdMesto, "cmb_ProdMesto")
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        Me.cmb_ProdMesto.ReadOnly = True
        Me.cmb_ProdMesto.TabStop = False
        '
        'cmb_data
        '
        Me.cmb_data.DateTime = New Date(2014, 2, 23, 0, 0, 0, 0)
        resources.ApplyResources(Me.cmb_data, "cmb_data")
        Me.cmb_data.MaskInput = "{date}"
        Me.cmb_data.Name = "cmb_data"
        Me.cmb_data.ReadOnly = True
        Me.cmb_data.TabStop = False
        Me.cmb_data.Value = New Date(2014, 2, 23, 0, 0, 0, 0)
        '
        'UltraLabel11
        '
        resources.ApplyResources(Appearance84, "Appearance84")
        Me.UltraLabel11.Appearance = Appearance84
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'cmb_Kupuvac
        '
        Appearance85.BackColor = System.Drawing.SystemColors.Window
        Appearance85.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Kupuvac.DisplayLayout.Appearance = Appearance85
        Me.cmb_Kupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Kupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance86.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance86.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance86.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance86.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.Appearance = Appearance86
        Appearance87.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance87
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance88.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance88.BackColor2 = System.Drawing.SystemColors.Control
        Appearance88.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance88.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance88
        Me.cmb_Kupuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Kupuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance89.BackColor = System.Drawing.SystemColors.Window
        Appearance89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Kupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance89
        Appearance90.BackColor = System.Drawing.SystemColors.Highlight
        Appearance90.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Kupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance90
        Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance91.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Kupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance91
        Appearance92.BorderColor = System.Drawing.Color.Silver
        Appearance92.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Kupuvac.DisplayLayout.Override.CellAppearance = Appearance92
        Me.cmb_Kupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Kupuvac.DisplayLayout.Override.CellPadding = 0
        Appearance93.BackColor = System.Drawing.SystemColors.Control
        Appearance93.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance93.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance93.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance93.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Kupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance93
        resources.ApplyResources(Appearance94, "Appearance94")
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderAppearance = Appearance94
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance95.BackColor = System.Drawing.SystemColors.Window
        Appearance95.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Kupuvac.DisplayLayout.Override.RowAppearance = Appearance95
        Me.cmb_Kupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance96.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Kupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance96
        Me.cmb_Kupuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Kupuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Kupuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Kupuvac, "cmb_Kupuvac")
        Me.cmb_Kupuvac.Name = "cmb_Kupuvac"
        Me.cmb_Kupuvac.ReadOnly = True
        Me.cmb_Kupuvac.TabStop = False
        '
        'UltraLabel10
        '
        resources.ApplyResources(Appearance97, "Appearance97")
        Me.UltraLabel10.Appearance = Appearance97
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Appearance98, "Appearance98")
        Me.UltraLabel16.Appearance = Appearance98
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'UltraLabel21
        '
        resources.ApplyResources(Appearance99, "Appearance99")
        Me.UltraLabel21.Appearance = Appearance99
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'UltraLabel15
        '
        resources.ApplyResources(Appearance100, "Appearance100")
        Me.UltraLabel15.Appearance = Appearance100
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'UltraLabel9
        '
        resources.ApplyResources(Appearance101, "Appearance101")
        Me.UltraLabel9.Appearance = Appearance101
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Appearance102, "Appearance102")
        Me.UltraLabel8.Appearance = Appearance102
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'UltraLabel14
        '
        resources.ApplyResources(Appearance103, "Appearance103")
        Me.UltraLabel14.Appearance = Appearance103
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Appearance104, "Appearance104")
        Me.UltraLabel7.Appearance = Appearance104
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Appearance105, "Appearance105")
        Me.UltraLabel5.Appearance = Appearance105
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Appearance106, "Appearance106")
        Me.UltraLabel6.Appearance = Appearance106
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Appearance107, "Appearance107")
        Me.UltraLabel4.Appearance = Appearance107
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'lbl_ProdMesto
        '
        resources.ApplyResources(Appearance108, "Appearance108")
        Me.lbl_ProdMesto.Appearance = Appearance108
        resources.ApplyResources(Me.lbl_ProdMesto, "lbl_ProdMesto")
        Me.lbl_ProdMesto.Name = "lbl_ProdMesto"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Appearance109, "Appearance109")
        Me.UltraLabel3.Appearance = Appearance109
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraLabel18
        '
        resources.ApplyResources(Appearance110, "Appearance110")
        Me.UltraLabel18.Appearance = Appearance110
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'txt_ProdVredBezDDV18
        '
        Me.txt_ProdVredBezDDV18.FormatString = ""
        resources.ApplyResources(Me.txt_ProdVredBezDDV18, "txt_ProdVredBezDDV18")
        Me.txt_ProdVredBezDDV18.MaskInput = "-nnn,nnn,nnn"
        Me.txt_ProdVredBezDDV18.Name = "txt_ProdVredBezDDV18"
        Me.txt_ProdVredBezDDV18.Nullable = True
        Me.txt_ProdVredBezDDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_ProdVredBezDDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_ProdVredBezDDV18.ReadOnly = True
        Me.txt_ProdVredBezDDV18.TabStop = False
        '
        'cmb_DataDo
        '
        Me.cmb_DataDo.DateTime = New Date(2014, 2, 23, 0, 0, 0, 0)
        resources.ApplyResources(Me.cmb_DataDo, "cmb_DataDo")
        Me.cmb_DataDo.MaskInput = "{date}"
        Me.cmb_DataDo.Name = "cmb_DataDo"
        Me.cmb_DataDo.ReadOnly = True
        Me.cmb_DataDo.TabStop = False
        Me.cmb_DataDo.Value = New Date(2014, 2, 23, 0, 0, 0, 0)
        '
        'UltraLabel13
        '
        resources.ApplyResources(Appearance111, "Appearance111")
        Me.UltraLabel13.Appearance = Appearance111
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'txt_BrFakt
        '
        resources.ApplyResources(Me.txt_BrFakt, "txt_BrFakt")
        Me.txt_BrFakt.Name = "txt_BrFakt"
        Me.txt_BrFakt.ReadOnly = True
        Me.txt_BrFakt.TabStop = False
        '
        'cmb_7_5
        '
        resources.ApplyResources(EditorButton5, "EditorButton5")
        Me.cmb_7_5.ButtonsRight.Add(EditorButton5)
        Appearance112.BackColor = System.Drawing.SystemColors.Window
        Appearance112.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_7_5.DisplayLayout.Appearance = Appearance112
        Me.cmb_7_5.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_7_5.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance113.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance113.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance113.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance113.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_7_5.DisplayLayout.GroupByBox.Appearance = Appearance113
        Appearance114.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_7_5.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance114
        Me.cmb_7_5.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance115.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance115.BackColor2 = System.Drawing.SystemColors.Control
        Appearance115.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance115.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_7_5.DisplayLayout.GroupByBox.PromptAppearance = Appearance115
        Me.cmb_7_5.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_7_5.DisplayLayout.MaxRowScrollRegions = 1
        Appearance116.BackColor = System.Drawing.SystemColors.Window
        Appearance116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_7_5.DisplayLayout.Override.ActiveCellAppearance = Appearance116
        Appearance117.BackColor = System.Drawing.SystemColors.Highlight
        Appearance117.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_7_5.DisplayLayout.Override.ActiveRowAppearance = Appearance117
        Me.cmb_7_5.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_7_5.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance118.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_7_5.DisplayLayout.Override.CardAreaAppearance = Appearance118
        Appearance119.BorderColor = System.Drawing.Color.Silver
        Appearance119.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_7_5.DisplayLayout.Override.CellAppearance = Appearance119
        Me.cmb_7_5.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_7_5.DisplayLayout.Override.CellPadding = 0
        Appearance120.BackColor = System.Drawing.SystemColors.Control
        Appearance120.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance120.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance120.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance120.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_7_5.DisplayLayout.Override.GroupByRowAppearance = Appearance120
        resources.ApplyResources(Appearance121, "Appearance121")
        Me.cmb_7_5.DisplayLayout.Override.HeaderAppearance = Appearance121
        Me.cmb_7_5.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_7_5.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance122.BackColor = System.Drawing.SystemColors.Window
        Appearance122.BorderColor = System.Drawing.Color.Silver
        Me.cmb_7_5.DisplayLayout.Override.RowAppearance = Appearance122
        Me.cmb_7_5.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance123.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_7_5.DisplayLayout.Override.TemplateAddRowAppearance = Appearance123
        Me.cmb_7_5.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_7_5.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_7_5.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_7_5, "cmb_7_5")
        Me.cmb_7_5.Name = "cmb_7_5"
        '
        'cmb_7_18
        '
        resources.ApplyResources(EditorButton6, "EditorButton6")
        Me.cmb_7_18.ButtonsRight.Add(EditorButton6)
        Appearance124.BackColor = System.Drawing.SystemColors.Window
        Appearance124.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_7_18.DisplayLayout.Appearance = Appearance124
        Me.cmb_7_18.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_7_18.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance125.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance125.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance125.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance125.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_7_18.DisplayLayout.GroupByBox.Appearance = Appearance125
        Appearance126.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_7_18.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance126
        Me.cmb_7_18.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance127.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance127.BackColor2 = System.Drawing.SystemColors.Control
        Appearance127.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance127.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_7_18.DisplayLayout.GroupByBox.PromptAppearance = Appearance127
        Me.cmb_7_18.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_7_18.DisplayLayout.MaxRowScrollRegions = 1
        Appearance128.BackColor = System.Drawing.SystemColors.Window
        Appearance128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_7_18.DisplayLayout.Override.ActiveCellAppearance = Appearance128
        Appearance129.BackColor = System.Drawing.SystemColors.Highlight
        Appearance129.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_7_18.DisplayLayout.Override.ActiveRowAppearance = Appearance129
        Me.cmb_7_18.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_7_18.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance130.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_7_18.DisplayLayout.Override.CardAreaAppearance = Appearance130
        Appearance131.BorderColor = System.Drawing.Color.Silver
        Appearance131.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_7_18.DisplayLayout.Override.CellAppearance = Appearance131
        Me.cmb_7_18.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_7_18.DisplayLayout.Override.CellPadding = 0
        Appearance132.BackColor = System.Drawing.SystemColors.Control
        Appearance132.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance132.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance132.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance132.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_7_18.DisplayLayout.Override.GroupByRowAppearance = Appearance132
        resources.ApplyResources(Appearance133, "Appearance133")
        Me.cmb_7_18.DisplayLayout.Override.HeaderAppearance = Appearance133
        Me.cmb_7_18.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_7_18.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance134.BackColor = System.Drawing.SystemColors.Window
        Appearance134.BorderColor = System.Drawing.Color.Silver
        Me.cmb_7_18.DisplayLayout.Override.RowAppearance = Appearance134
        Me.cmb_7_18.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance135.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_7_18.DisplayLayout.Override.TemplateAddRowAppearance = Appearance135
        Me.cmb_7_18.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_7_18.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_7_18.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_7_18, "cmb_7_18")
        Me.cmb_7_18.Name = "cmb_7_18"
        '
        'cmb_vrsta_Dok
        '
        ValueListItem3.DataValue = "663550"
        resources.ApplyResources(ValueListItem3, "ValueListItem3")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem4.DataValue = "663552"
        resources.ApplyResources(ValueListItem4, "ValueListItem4")
        ValueListItem4.ForceApplyResources = ""
        Me.cmb_vrsta_Dok.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        resources.ApplyResources(Me.cmb_vrsta_Dok, "cmb_vrsta_Dok")
        Me.cmb_vrsta_Dok.Name = "cmb_vrsta_Dok"
        Me.cmb_vrsta_Dok.ReadOnly = True
        Me.cmb_vrsta_Dok.TabStop = False
        '
        'UltraLabel22
        '
        resources.ApplyResources(Appearance136, "Appearance136")
        Me.UltraLabel22.Appearance = Appearance136
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        Me.UltraLabel22.Name = "UltraLabel22"
        '
        'cmb_Analitika
        '
        Appearance137.BackColor = System.Drawing.SystemColors.Window
        Appearance137.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Analitika.DisplayLayout.Appearance = Appearance137
        Me.cmb_Analitika.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Analitika.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance138.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance138.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance138.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance138.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Analitika.DisplayLayout.GroupByBox.Appearance = Appearance138
        Appearance139.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Analitika.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance139
        Me.cmb_Analitika.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance140.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance140.BackColor2 = System.Drawing.SystemColors.Control
        Appearance140.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance140.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Analitika.DisplayLayout.GroupByBox.PromptAppearance = Appearance140
        Me.cmb_Analitika.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Analitika.DisplayLayout.MaxRowScrollRegions = 1
        Appearance141.BackColor = System.Drawing.SystemColors.Window
        Appearance141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Analitika.DisplayLayout.Override.ActiveCellAppearance = Appearance141
        Appearance142.BackColor = System.Drawing.SystemColors.Highlight
        Appearance142.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Analitika.DisplayLayout.Override.ActiveRowAppearance = Appearance142
        Me.cmb_Analitika.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Analitika.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance143.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Analitika.DisplayLayout.Override.CardAreaAppearance = Appearance143
        Appearance144.BorderColor = System.Drawing.Color.Silver
        Appearance144.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Analitika.DisplayLayout.Override.CellAppearance = Appearance144
        Me.cmb_Analitika.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Analitika.DisplayLayout.Override.CellPadding = 0
        Appearance145.BackColor = System.Drawing.SystemColors.Control
        Appearance145.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance145.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance145.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance145.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Analitika.DisplayLayout.Override.GroupByRowAppearance = Appearance145
        resources.ApplyResources(Appearance146, "Appearance146")
        Me.cmb_Analitika.DisplayLayout.Override.HeaderAppearance = Appearance146
        Me.cmb_Analitika.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Analitika.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance147.BackColor = System.Drawing.SystemColors.Window
        Appearance147.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Analitika.DisplayLayout.Override.RowAppearance = Appearance147
        Me.cmb_Analitika.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance148.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Analitika.DisplayLayout.Override.TemplateAddRowAppearance = Appearance148
        Me.cmb_Analitika.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Analitika.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Analitika.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Analitika, "cmb_Analitika")
        Me.cmb_Analitika.Name = "cmb_Analitika"
        Me.cmb_Analitika.ReadOnly = True
        Me.cmb_Analitika.TabStop = False
        '
        'UltraLabel24
        '
        resources.ApplyResources(Appearance149, "Appearance149")
        Me.UltraLabel24.Appearance = Appearance149
        resources.ApplyResources(Me.UltraLabel24, "UltraLabel24")
        Me.UltraLabel24.Name = "UltraLabel24"
        '
        'UltraLabel25
        '
        resources.ApplyResources(Appearance150, "Appearance150")
        Me.UltraLabel25.Appearance = Appearance150
        resources.ApplyResources(Me.UltraLabel25, "UltraLabel25")
        Me.UltraLabel25.Name = "UltraLabel25"
        '
        'txt_DDV_10
        '
        Me.txt_DDV_10.FormatString = ""
        resources.ApplyResources(Me.txt_DDV_10, "txt_DDV_10")
        Me.txt_DDV_10.MaskInput = "-nnn,nnn,nnn"
        Me.txt_DDV_10.Name = "txt_DDV_10"
        Me.txt_DDV_10.Nullable = True
        Me.txt_DDV_10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_DDV_10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_DDV_10.ReadOnly = True
        Me.txt_DDV_10.TabStop = False
        '
        'cmb_7_10
        '
        resources.ApplyResources(EditorButton7, "EditorButton7")
        Me.cmb_7_10.ButtonsRight.Add(EditorButton7)
        Appearance151.BackColor = System.Drawing.SystemColors.Window
        Appearance151.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_7_10.DisplayLayout.Appearance = Appearance151
        Me.cmb_7_10.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_7_10.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance152.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance152.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance152.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance152.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_7_10.DisplayLayout.GroupByBox.Appearance = Appearance152
        Appearance153.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_7_10.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance153
        Me.cmb_7_10.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance154.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance154.BackColor2 = System.Drawing.SystemColors.Control
        Appearance154.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance154.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_7_10.DisplayLayout.GroupByBox.PromptAppearance = Appearance154
        Me.cmb_7_10.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_7_10.DisplayLayout.MaxRowScrollRegions = 1
        Appearance155.BackColor = System.Drawing.SystemColors.Window
        Appearance155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_7_10.DisplayLayout.Override.ActiveCellAppearance = Appearance155
        Appearance156.BackColor = System.Drawing.SystemColors.Highlight
        Appearance156.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_7_10.DisplayLayout.Override.ActiveRowAppearance = Appearance156
        Me.cmb_7_10.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_7_10.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance157.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_7_10.DisplayLayout.Override.CardAreaAppearance = Appearance157
        Appearance158.BorderColor = System.Drawing.Color.Silver
        Appearance158.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_7_10.DisplayLayout.Override.CellAppearance = Appearance158
        Me.cmb_7_10.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_7_10.DisplayLayout.Override.CellPadding = 0
        Appearance159.BackColor = System.Drawing.SystemColors.Control
        Appearance159.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance159.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance159.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance159.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_7_10.DisplayLayout.Override.GroupByRowAppearance = Appearance159
        resources.ApplyResources(Appearance160, "Appearance160")
        Me.cmb_7_10.DisplayLayout.Override.HeaderAppearance = Appearance160
        Me.cmb_7_10.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_7_10.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance161.BackColor = System.Drawing.SystemColors.Window
        Appearance161.BorderColor = System.Drawing.Color.Silver
        Me.cmb_7_10.DisplayLayout.Override.RowAppearance = Appearance161
        Me.cmb_7_10.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance162.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_7_10.DisplayLayout.Override.TemplateAddRowAppearance = Appearance162
        Me.cmb_7_10.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_7_10.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_7_10.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_7_10, "cmb_7_10")
        Me.cmb_7_10.Name = "cmb_7_10"
        '
        'UltraLabel29
        '
        resources.ApplyResources(Appearance163, "Appearance163")
        Me.UltraLabel29.Appearance = Appearance163
        resources.ApplyResources(Me.UltraLabel29, "UltraLabel29")
        Me.UltraLabel29.Name = "UltraLabel29"
        '
        'txt_ProdVredBezDDV10
        '
        Me.txt_ProdVredBezDDV10.FormatString = ""
        resources.ApplyResources(Me.txt_ProdVredBezDDV10, "txt_ProdVredBezDDV10")
        Me.txt_ProdVredBezDDV10.MaskInput = "-nnn,nnn,nnn"
        Me.txt_ProdVredBezDDV10.Name = "txt_ProdVredBezDDV10"
        Me.txt_ProdVredBezDDV10.Nullable = True
        Me.txt_ProdVredBezDDV10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_ProdVredBezDDV10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_ProdVredBezDDV10.ReadOnly = True
        Me.txt_ProdVredBezDDV10.TabStop = False
        '
        'cmb_7_0
        '
        resources.ApplyResources(EditorButton8, "EditorButton8")
        Me.cmb_7_0.ButtonsRight.Add(EditorButton8)
        Appearance164.BackColor = System.Drawing.SystemColors.Window
        Appearance164.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_7_0.DisplayLayout.Appearance = Appearance164
        Me.cmb_7_0.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_7_0.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance165.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance165.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance165.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance165.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_7_0.DisplayLayout.GroupByBox.Appearance = Appearance165
        Appearance166.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_7_0.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance166
        Me.cmb_7_0.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance167.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance167.BackColor2 = System.Drawing.SystemColors.Control
        Appearance167.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance167.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_7_0.DisplayLayout.GroupByBox.PromptAppearance = Appearance167
        Me.cmb_7_0.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_7_0.DisplayLayout.MaxRowScrollRegions = 1
        Appearance168.BackColor = System.Drawing.SystemColors.Window
        Appearance168.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_7_0.DisplayLayout.Override.ActiveCellAppearance = Appearance168
        Appearance169.BackColor = System.Drawing.SystemColors.Highlight
        Appearance169.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_7_0.DisplayLayout.Override.ActiveRowAppearance = Appearance169
        Me.cmb_7_0.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_7_0.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance170.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_7_0.DisplayLayout.Override.CardAreaAppearance = Appearance170
        Appearance171.BorderColor = System.Drawing.Color.Silver
        Appearance171.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_7_0.DisplayLayout.Override.CellAppearance = Appearance171
        Me.cmb_7_0.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_7_0.DisplayLayout.Override.CellPadding = 0
        Appearance172.BackColor = System.Drawing.SystemColors.Control
        Appearance172.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance172.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance172.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance172.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_7_0.DisplayLayout.Override.GroupByRowAppearance = Appearance172
        resources.ApplyResources(Appearance173, "Appearance173")
        Me.cmb_7_0.DisplayLayout.Override.HeaderAppearance = Appearance173
        Me.cmb_7_0.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_7_0.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance174.BackColor = System.Drawing.SystemColors.Window
        Appearance174.BorderColor = System.Drawing.Color.Silver
        Me.cmb_7_0.DisplayLayout.Override.RowAppearance = Appearance174
        Me.cmb_7_0.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance175.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_7_0.DisplayLayout.Override.TemplateAddRowAppearance = Appearance175
        Me.cmb_7_0.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_7_0.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_7_0.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_7_0, "cmb_7_0")
        Me.cmb_7_0.Name = "cmb_7_0"
        '
        'UltraLabel30
        '
        resources.ApplyResources(Appearance176, "Appearance176")
        Me.UltraLabel30.Appearance = Appearance176
        resources.ApplyResources(Me.UltraLabel30, "UltraLabel30")
        Me.UltraLabel30.Name = "UltraLabel30"
        '
        'txt_ProdVredBezDDV0
        '
        Me.txt_ProdVredBezDDV0.FormatString = ""
        resources.ApplyResources(Me.txt_ProdVredBezDDV0, "txt_ProdVredBezDDV0")
        Me.txt_ProdVredBezDDV0.MaskInput = "-nnn,nnn,nnn"
        Me.txt_ProdVredBezDDV0.Name = "txt_ProdVredBezDDV0"
        Me.txt_ProdVredBezDDV0.Nullable = True
        Me.txt_ProdVredBezDDV0.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_ProdVredBezDDV0.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_ProdVredBezDDV0.ReadOnly = True
        Me.txt_ProdVredBezDDV0.TabStop = False
        '
        'Mat_Izlezni_Fakturi_Par_PosleStavki
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.chkbox_clen32)
        Me.Controls.Add(Me.cmb_Analitika)
        Me.Controls.Add(Me.UltraLabel33)
        Me.Controls.Add(Me.lbl_edb)
        Me.Controls.Add(Me.UltraLabel22)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.txt_ProdVredBezDDV18)
        Me.Controls.Add(Me.txt_ProdVredBezDDV10)
        Me.Controls.Add(Me.txt_ProdVredBezDDV0)
        Me.Controls.Add(Me.txt_ProdVredBezDDV5)
        Me.Controls.Add(Me.grp_Usluga)
        Me.Controls.Add(Me.txt_DDV18)
        Me.Controls.Add(Me.txt_DDV_10)
        Me.Controls.Add(Me.txt_DDV_5)
        Me.Controls.Add(Me.txt_rokplacanje)
        Me.Controls.Add(Me.txt_IznosFaktura)
        Me.Controls.Add(Me.txt_BrFakt)
        Me.Controls.Add(Me.txt_brdok)
        Me.Controls.Add(Me.UltraLabel18)
        Me.Controls.Add(Me.cmb_DataDo)
        Me.Controls.Add(Me.cmb_data)
        Me.Controls.Add(Me.UltraLabel30)
        Me.Controls.Add(Me.UltraLabel29)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.cmb_7_18)
        Me.Controls.Add(Me.cmb_7_0)
        Me.Controls.Add(Me.cmb_7_10)
        Me.Controls.Add(Me.cmb_7_5)
        Me.Controls.Add(Me.cmb_Kupuvac)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel25)
        Me.Controls.Add(Me.UltraLabel21)
        Me.Controls.Add(Me.UltraLabel24)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.cmb_vrsta_Dok)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.cmb_ProdMesto)
        Me.Controls.Add(Me.lbl_ProdMesto)
        Me.KeyPreview = True
        Me.Name = "Mat_Izlezni_Fakturi_Par_PosleStavki"
        CType(Me.chkbox_clen32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_uslugaIznos5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Usluga5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_ProdVredBezDDV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp_Usluga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_Usluga.ResumeLayout(False)
        Me.grp_Usluga.PerformLayout()
        CType(Me.txt_UslugaDDV10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_UslugaDDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_UslugaDDV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_uslugaIznos10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_uslugaIznos18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_uslugaIznos0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Usluga10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Usluga18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Usluga0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_DDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_DDV_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_rokplacanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_IznosFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_ProdVredBezDDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DataDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_BrFakt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_7_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_7_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Analitika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_DDV_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_7_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_ProdVredBezDDV10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_7_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_ProdVredBezDDV0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
