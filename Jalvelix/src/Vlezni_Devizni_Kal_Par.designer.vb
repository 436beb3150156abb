<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vlezni_Devizni_Kal_Par
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vlezni_Devizni_Kal_Par))
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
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
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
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
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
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
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton6 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton7 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton8 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton9 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton10 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton12 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton13 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton11 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.btn_usluga = New Infragistics.Win.Misc.UltraButton
        Me.cmb_PrimenoVo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel
        Me.cmb_dobavuvac = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton
        Me.cmb_SpediterskiTroshoci = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmb_Spediter = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton5 = New Infragistics.Win.Misc.UltraButton
        Me.cmb_transport = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmb_DDV = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton6 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton7 = New Infragistics.Win.Misc.UltraButton
        Me.cmb_carinskaTaksa = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmb_osiguruvanje = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton9 = New Infragistics.Win.Misc.UltraButton
        Me.cmb_Drugo = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_drugo_iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_taksa_iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_Osig_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_transport_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_drugo_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txt_taksa_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txt_osig_brfakture = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txt_transport_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_brojFakt = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_UCDbroj = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_kurs = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_SpediterFraBroj = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txt_SpedFaturaIznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_SpedTroshociVkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_DDV_vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_Iznoscarina232 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton
        Me.cmb_Valuta = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel
        Me.cmb_primeno2 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraButton8 = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton
        Me.cmb_SpediterskiUslugi = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_SpedUslugiVkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox
        Me.txt_brDok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel
        Me.cmb_analitika_221 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel
        Me.cmb_analitika_domas = New Infragistics.Win.UltraWinGrid.UltraCombo
        CType(Me.cmb_PrimenoVo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_dobavuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_SpediterskiTroshoci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Spediter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_transport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_carinskaTaksa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_osiguruvanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Drugo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_drugo_iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_taksa_iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osig_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_transport_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_drugo_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_taksa_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_osig_brfakture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_transport_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.txt_brojFakt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_UCDbroj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kurs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_SpediterFraBroj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_SpedFaturaIznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_SpedTroshociVkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_DDV_vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Iznoscarina232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Valuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_primeno2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.cmb_SpediterskiUslugi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_SpedUslugiVkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        CType(Me.txt_brDok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_analitika_221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_analitika_domas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_usluga
        '
        Appearance1.Image = My.Resources.Resources._32_plus
        Me.btn_usluga.Appearance = Appearance1
        Me.btn_usluga.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.btn_usluga, "btn_usluga")
        Me.btn_usluga.ImageSize = New System.Drawing.Size(25, 25)
        Me.btn_usluga.Name = "btn_usluga"
        Me.btn_usluga.TabStop = False
        Me.btn_usluga.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_PrimenoVo
        '
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton1, "EditorButton1")
        Me.cmb_PrimenoVo.ButtonsRight.Add(EditorButton1)
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_PrimenoVo.DisplayLayout.Appearance = Appearance2
        Me.cmb_PrimenoVo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_PrimenoVo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_PrimenoVo.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_PrimenoVo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.cmb_PrimenoVo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_PrimenoVo.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.cmb_PrimenoVo.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_PrimenoVo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_PrimenoVo.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_PrimenoVo.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.cmb_PrimenoVo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_PrimenoVo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_PrimenoVo.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_PrimenoVo.DisplayLayout.Override.CellAppearance = Appearance9
        Me.cmb_PrimenoVo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_PrimenoVo.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_PrimenoVo.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.cmb_PrimenoVo.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.cmb_PrimenoVo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_PrimenoVo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.cmb_PrimenoVo.DisplayLayout.Override.RowAppearance = Appearance12
        Me.cmb_PrimenoVo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_PrimenoVo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.cmb_PrimenoVo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_PrimenoVo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_PrimenoVo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_PrimenoVo, "cmb_PrimenoVo")
        Me.cmb_PrimenoVo.Name = "cmb_PrimenoVo"
        '
        'UltraLabel22
        '
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        Me.UltraLabel22.Name = "UltraLabel22"
        '
        'cmb_dobavuvac
        '
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton2, "EditorButton2")
        Me.cmb_dobavuvac.ButtonsRight.Add(EditorButton2)
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_dobavuvac.DisplayLayout.Appearance = Appearance14
        Me.cmb_dobavuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_dobavuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_dobavuvac.DisplayLayout.GroupByBox.Appearance = Appearance15
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_dobavuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance16
        Me.cmb_dobavuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance17.BackColor2 = System.Drawing.SystemColors.Control
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_dobavuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance17
        Me.cmb_dobavuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_dobavuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_dobavuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.SystemColors.Highlight
        Appearance19.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_dobavuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance19
        Me.cmb_dobavuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_dobavuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_dobavuvac.DisplayLayout.Override.CardAreaAppearance = Appearance20
        Appearance21.BorderColor = System.Drawing.Color.Silver
        Appearance21.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_dobavuvac.DisplayLayout.Override.CellAppearance = Appearance21
        Me.cmb_dobavuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_dobavuvac.DisplayLayout.Override.CellPadding = 0
        Appearance22.BackColor = System.Drawing.SystemColors.Control
        Appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance22.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_dobavuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance22
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.cmb_dobavuvac.DisplayLayout.Override.HeaderAppearance = Appearance23
        Me.cmb_dobavuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_dobavuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.Color.Silver
        Me.cmb_dobavuvac.DisplayLayout.Override.RowAppearance = Appearance24
        Me.cmb_dobavuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_dobavuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance25
        Me.cmb_dobavuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_dobavuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_dobavuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_dobavuvac, "cmb_dobavuvac")
        Me.cmb_dobavuvac.Name = "cmb_dobavuvac"
        '
        'UltraButton1
        '
        Appearance26.Image = My.Resources.Resources._32_plus
        Me.UltraButton1.Appearance = Appearance26
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.ImageSize = New System.Drawing.Size(18, 18)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.TabStop = False
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraButton2
        '
        Appearance27.Image = My.Resources.Resources._32_plus
        Me.UltraButton2.Appearance = Appearance27
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.UltraButton2, "UltraButton2")
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.TabStop = False
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton3
        '
        Appearance28.Image = My.Resources.Resources._32_plus
        Me.UltraButton3.Appearance = Appearance28
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.UltraButton3, "UltraButton3")
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.TabStop = False
        Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_SpediterskiTroshoci
        '
        EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton3, "EditorButton3")
        Me.cmb_SpediterskiTroshoci.ButtonsRight.Add(EditorButton3)
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Appearance = Appearance29
        Me.cmb_SpediterskiTroshoci.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_SpediterskiTroshoci.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance30.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance30.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_SpediterskiTroshoci.DisplayLayout.GroupByBox.Appearance = Appearance30
        Appearance31.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_SpediterskiTroshoci.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance31
        Me.cmb_SpediterskiTroshoci.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance32.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance32.BackColor2 = System.Drawing.SystemColors.Control
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance32.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_SpediterskiTroshoci.DisplayLayout.GroupByBox.PromptAppearance = Appearance32
        Me.cmb_SpediterskiTroshoci.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_SpediterskiTroshoci.DisplayLayout.MaxRowScrollRegions = 1
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.ActiveCellAppearance = Appearance33
        Appearance34.BackColor = System.Drawing.SystemColors.Highlight
        Appearance34.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.ActiveRowAppearance = Appearance34
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.CardAreaAppearance = Appearance35
        Appearance36.BorderColor = System.Drawing.Color.Silver
        Appearance36.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.CellAppearance = Appearance36
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.CellPadding = 0
        Appearance37.BackColor = System.Drawing.SystemColors.Control
        Appearance37.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance37.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance37.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.GroupByRowAppearance = Appearance37
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.HeaderAppearance = Appearance38
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.Color.Silver
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.RowAppearance = Appearance39
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Override.TemplateAddRowAppearance = Appearance40
        Me.cmb_SpediterskiTroshoci.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_SpediterskiTroshoci.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_SpediterskiTroshoci.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_SpediterskiTroshoci, "cmb_SpediterskiTroshoci")
        Me.cmb_SpediterskiTroshoci.Name = "cmb_SpediterskiTroshoci"
        '
        'cmb_Spediter
        '
        EditorButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton4, "EditorButton4")
        Me.cmb_Spediter.ButtonsRight.Add(EditorButton4)
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Appearance41.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Spediter.DisplayLayout.Appearance = Appearance41
        Me.cmb_Spediter.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Spediter.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance42.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance42.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance42.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Spediter.DisplayLayout.GroupByBox.Appearance = Appearance42
        Appearance43.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Spediter.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance43
        Me.cmb_Spediter.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance44.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance44.BackColor2 = System.Drawing.SystemColors.Control
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance44.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Spediter.DisplayLayout.GroupByBox.PromptAppearance = Appearance44
        Me.cmb_Spediter.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Spediter.DisplayLayout.MaxRowScrollRegions = 1
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Appearance45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Spediter.DisplayLayout.Override.ActiveCellAppearance = Appearance45
        Appearance46.BackColor = System.Drawing.SystemColors.Highlight
        Appearance46.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Spediter.DisplayLayout.Override.ActiveRowAppearance = Appearance46
        Me.cmb_Spediter.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Spediter.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Spediter.DisplayLayout.Override.CardAreaAppearance = Appearance47
        Appearance48.BorderColor = System.Drawing.Color.Silver
        Appearance48.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Spediter.DisplayLayout.Override.CellAppearance = Appearance48
        Me.cmb_Spediter.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_Spediter.DisplayLayout.Override.CellPadding = 0
        Appearance49.BackColor = System.Drawing.SystemColors.Control
        Appearance49.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance49.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance49.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Spediter.DisplayLayout.Override.GroupByRowAppearance = Appearance49
        resources.ApplyResources(Appearance50, "Appearance50")
        Me.cmb_Spediter.DisplayLayout.Override.HeaderAppearance = Appearance50
        Me.cmb_Spediter.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Spediter.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Spediter.DisplayLayout.Override.RowAppearance = Appearance51
        Me.cmb_Spediter.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance52.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Spediter.DisplayLayout.Override.TemplateAddRowAppearance = Appearance52
        Me.cmb_Spediter.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Spediter.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Spediter.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Spediter, "cmb_Spediter")
        Me.cmb_Spediter.Name = "cmb_Spediter"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraButton4
        '
        Appearance53.Image = My.Resources.Resources._32_plus
        Me.UltraButton4.Appearance = Appearance53
        Me.UltraButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.UltraButton4, "UltraButton4")
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.TabStop = False
        Me.UltraButton4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton5
        '
        Appearance54.Image = My.Resources.Resources._32_plus
        Me.UltraButton5.Appearance = Appearance54
        Me.UltraButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.UltraButton5, "UltraButton5")
        Me.UltraButton5.Name = "UltraButton5"
        Me.UltraButton5.TabStop = False
        Me.UltraButton5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_transport
        '
        EditorButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton5, "EditorButton5")
        Me.cmb_transport.ButtonsRight.Add(EditorButton5)
        Appearance55.BackColor = System.Drawing.SystemColors.Window
        Appearance55.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_transport.DisplayLayout.Appearance = Appearance55
        Me.cmb_transport.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_transport.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance56.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance56.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance56.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_transport.DisplayLayout.GroupByBox.Appearance = Appearance56
        Appearance57.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_transport.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance57
        Me.cmb_transport.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance58.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance58.BackColor2 = System.Drawing.SystemColors.Control
        Appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance58.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_transport.DisplayLayout.GroupByBox.PromptAppearance = Appearance58
        Me.cmb_transport.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_transport.DisplayLayout.MaxRowScrollRegions = 1
        Appearance59.BackColor = System.Drawing.SystemColors.Window
        Appearance59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_transport.DisplayLayout.Override.ActiveCellAppearance = Appearance59
        Appearance60.BackColor = System.Drawing.SystemColors.Highlight
        Appearance60.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_transport.DisplayLayout.Override.ActiveRowAppearance = Appearance60
        Me.cmb_transport.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_transport.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance61.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_transport.DisplayLayout.Override.CardAreaAppearance = Appearance61
        Appearance62.BorderColor = System.Drawing.Color.Silver
        Appearance62.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_transport.DisplayLayout.Override.CellAppearance = Appearance62
        Me.cmb_transport.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_transport.DisplayLayout.Override.CellPadding = 0
        Appearance63.BackColor = System.Drawing.SystemColors.Control
        Appearance63.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance63.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance63.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_transport.DisplayLayout.Override.GroupByRowAppearance = Appearance63
        resources.ApplyResources(Appearance64, "Appearance64")
        Me.cmb_transport.DisplayLayout.Override.HeaderAppearance = Appearance64
        Me.cmb_transport.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_transport.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance65.BackColor = System.Drawing.SystemColors.Window
        Appearance65.BorderColor = System.Drawing.Color.Silver
        Me.cmb_transport.DisplayLayout.Override.RowAppearance = Appearance65
        Me.cmb_transport.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance66.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_transport.DisplayLayout.Override.TemplateAddRowAppearance = Appearance66
        Me.cmb_transport.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_transport.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_transport.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_transport, "cmb_transport")
        Me.cmb_transport.Name = "cmb_transport"
        '
        'cmb_DDV
        '
        EditorButton6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton6, "EditorButton6")
        Me.cmb_DDV.ButtonsRight.Add(EditorButton6)
        Appearance67.BackColor = System.Drawing.SystemColors.Window
        Appearance67.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_DDV.DisplayLayout.Appearance = Appearance67
        Me.cmb_DDV.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_DDV.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance68.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance68.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance68.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_DDV.DisplayLayout.GroupByBox.Appearance = Appearance68
        Appearance69.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_DDV.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance69
        Me.cmb_DDV.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance70.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance70.BackColor2 = System.Drawing.SystemColors.Control
        Appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance70.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_DDV.DisplayLayout.GroupByBox.PromptAppearance = Appearance70
        Me.cmb_DDV.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_DDV.DisplayLayout.MaxRowScrollRegions = 1
        Appearance71.BackColor = System.Drawing.SystemColors.Window
        Appearance71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_DDV.DisplayLayout.Override.ActiveCellAppearance = Appearance71
        Appearance72.BackColor = System.Drawing.SystemColors.Highlight
        Appearance72.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_DDV.DisplayLayout.Override.ActiveRowAppearance = Appearance72
        Me.cmb_DDV.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_DDV.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance73.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_DDV.DisplayLayout.Override.CardAreaAppearance = Appearance73
        Appearance74.BorderColor = System.Drawing.Color.Silver
        Appearance74.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_DDV.DisplayLayout.Override.CellAppearance = Appearance74
        Me.cmb_DDV.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_DDV.DisplayLayout.Override.CellPadding = 0
        Appearance75.BackColor = System.Drawing.SystemColors.Control
        Appearance75.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance75.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance75.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance75.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_DDV.DisplayLayout.Override.GroupByRowAppearance = Appearance75
        resources.ApplyResources(Appearance76, "Appearance76")
        Me.cmb_DDV.DisplayLayout.Override.HeaderAppearance = Appearance76
        Me.cmb_DDV.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_DDV.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance77.BackColor = System.Drawing.SystemColors.Window
        Appearance77.BorderColor = System.Drawing.Color.Silver
        Me.cmb_DDV.DisplayLayout.Override.RowAppearance = Appearance77
        Me.cmb_DDV.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance78.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_DDV.DisplayLayout.Override.TemplateAddRowAppearance = Appearance78
        Me.cmb_DDV.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_DDV.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_DDV.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_DDV, "cmb_DDV")
        Me.cmb_DDV.Name = "cmb_DDV"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraButton6
        '
        Appearance79.Image = My.Resources.Resources._32_plus
        Me.UltraButton6.Appearance = Appearance79
        Me.UltraButton6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.UltraButton6, "UltraButton6")
        Me.UltraButton6.Name = "UltraButton6"
        Me.UltraButton6.TabStop = False
        Me.UltraButton6.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton7
        '
        Appearance80.Image = My.Resources.Resources._32_plus
        Me.UltraButton7.Appearance = Appearance80
        Me.UltraButton7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.UltraButton7, "UltraButton7")
        Me.UltraButton7.Name = "UltraButton7"
        Me.UltraButton7.TabStop = False
        Me.UltraButton7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_carinskaTaksa
        '
        EditorButton7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton7, "EditorButton7")
        Me.cmb_carinskaTaksa.ButtonsRight.Add(EditorButton7)
        Appearance81.BackColor = System.Drawing.SystemColors.Window
        Appearance81.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_carinskaTaksa.DisplayLayout.Appearance = Appearance81
        Me.cmb_carinskaTaksa.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_carinskaTaksa.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance82.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance82.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance82.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance82.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_carinskaTaksa.DisplayLayout.GroupByBox.Appearance = Appearance82
        Appearance83.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_carinskaTaksa.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance83
        Me.cmb_carinskaTaksa.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance84.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance84.BackColor2 = System.Drawing.SystemColors.Control
        Appearance84.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance84.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_carinskaTaksa.DisplayLayout.GroupByBox.PromptAppearance = Appearance84
        Me.cmb_carinskaTaksa.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_carinskaTaksa.DisplayLayout.MaxRowScrollRegions = 1
        Appearance85.BackColor = System.Drawing.SystemColors.Window
        Appearance85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_carinskaTaksa.DisplayLayout.Override.ActiveCellAppearance = Appearance85
        Appearance86.BackColor = System.Drawing.SystemColors.Highlight
        Appearance86.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_carinskaTaksa.DisplayLayout.Override.ActiveRowAppearance = Appearance86
        Me.cmb_carinskaTaksa.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_carinskaTaksa.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance87.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_carinskaTaksa.DisplayLayout.Override.CardAreaAppearance = Appearance87
        Appearance88.BorderColor = System.Drawing.Color.Silver
        Appearance88.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_carinskaTaksa.DisplayLayout.Override.CellAppearance = Appearance88
        Me.cmb_carinskaTaksa.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_carinskaTaksa.DisplayLayout.Override.CellPadding = 0
        Appearance89.BackColor = System.Drawing.SystemColors.Control
        Appearance89.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance89.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance89.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance89.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_carinskaTaksa.DisplayLayout.Override.GroupByRowAppearance = Appearance89
        resources.ApplyResources(Appearance90, "Appearance90")
        Me.cmb_carinskaTaksa.DisplayLayout.Override.HeaderAppearance = Appearance90
        Me.cmb_carinskaTaksa.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_carinskaTaksa.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance91.BackColor = System.Drawing.SystemColors.Window
        Appearance91.BorderColor = System.Drawing.Color.Silver
        Me.cmb_carinskaTaksa.DisplayLayout.Override.RowAppearance = Appearance91
        Me.cmb_carinskaTaksa.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance92.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_carinskaTaksa.DisplayLayout.Override.TemplateAddRowAppearance = Appearance92
        Me.cmb_carinskaTaksa.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_carinskaTaksa.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_carinskaTaksa.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_carinskaTaksa, "cmb_carinskaTaksa")
        Me.cmb_carinskaTaksa.Name = "cmb_carinskaTaksa"
        '
        'cmb_osiguruvanje
        '
        EditorButton8.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton8, "EditorButton8")
        Me.cmb_osiguruvanje.ButtonsRight.Add(EditorButton8)
        Appearance93.BackColor = System.Drawing.SystemColors.Window
        Appearance93.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_osiguruvanje.DisplayLayout.Appearance = Appearance93
        Me.cmb_osiguruvanje.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_osiguruvanje.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance94.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance94.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance94.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance94.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_osiguruvanje.DisplayLayout.GroupByBox.Appearance = Appearance94
        Appearance95.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_osiguruvanje.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance95
        Me.cmb_osiguruvanje.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance96.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance96.BackColor2 = System.Drawing.SystemColors.Control
        Appearance96.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance96.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_osiguruvanje.DisplayLayout.GroupByBox.PromptAppearance = Appearance96
        Me.cmb_osiguruvanje.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_osiguruvanje.DisplayLayout.MaxRowScrollRegions = 1
        Appearance97.BackColor = System.Drawing.SystemColors.Window
        Appearance97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_osiguruvanje.DisplayLayout.Override.ActiveCellAppearance = Appearance97
        Appearance98.BackColor = System.Drawing.SystemColors.Highlight
        Appearance98.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_osiguruvanje.DisplayLayout.Override.ActiveRowAppearance = Appearance98
        Me.cmb_osiguruvanje.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_osiguruvanje.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance99.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_osiguruvanje.DisplayLayout.Override.CardAreaAppearance = Appearance99
        Appearance100.BorderColor = System.Drawing.Color.Silver
        Appearance100.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_osiguruvanje.DisplayLayout.Override.CellAppearance = Appearance100
        Me.cmb_osiguruvanje.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_osiguruvanje.DisplayLayout.Override.CellPadding = 0
        Appearance101.BackColor = System.Drawing.SystemColors.Control
        Appearance101.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance101.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance101.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance101.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_osiguruvanje.DisplayLayout.Override.GroupByRowAppearance = Appearance101
        resources.ApplyResources(Appearance102, "Appearance102")
        Me.cmb_osiguruvanje.DisplayLayout.Override.HeaderAppearance = Appearance102
        Me.cmb_osiguruvanje.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_osiguruvanje.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance103.BackColor = System.Drawing.SystemColors.Window
        Appearance103.BorderColor = System.Drawing.Color.Silver
        Me.cmb_osiguruvanje.DisplayLayout.Override.RowAppearance = Appearance103
        Me.cmb_osiguruvanje.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance104.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_osiguruvanje.DisplayLayout.Override.TemplateAddRowAppearance = Appearance104
        Me.cmb_osiguruvanje.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_osiguruvanje.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_osiguruvanje.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_osiguruvanje, "cmb_osiguruvanje")
        Me.cmb_osiguruvanje.Name = "cmb_osiguruvanje"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraButton9
        '
        Appearance105.Image = My.Resources.Resources._32_plus
        Me.UltraButton9.Appearance = Appearance105
        Me.UltraButton9.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.UltraButton9, "UltraButton9")
        Me.UltraButton9.Name = "UltraButton9"
        Me.UltraButton9.TabStop = False
        Me.UltraButton9.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_Drugo
        '
        EditorButton9.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton9, "EditorButton9")
        Me.cmb_Drugo.ButtonsRight.Add(EditorButton9)
        Appearance106.BackColor = System.Drawing.SystemColors.Window
        Appearance106.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Drugo.DisplayLayout.Appearance = Appearance106
        Me.cmb_Drugo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Drugo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance107.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance107.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance107.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance107.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Drugo.DisplayLayout.GroupByBox.Appearance = Appearance107
        Appearance108.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Drugo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance108
        Me.cmb_Drugo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance109.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance109.BackColor2 = System.Drawing.SystemColors.Control
        Appearance109.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance109.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Drugo.DisplayLayout.GroupByBox.PromptAppearance = Appearance109
        Me.cmb_Drugo.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Drugo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance110.BackColor = System.Drawing.SystemColors.Window
        Appearance110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Drugo.DisplayLayout.Override.ActiveCellAppearance = Appearance110
        Appearance111.BackColor = System.Drawing.SystemColors.Highlight
        Appearance111.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Drugo.DisplayLayout.Override.ActiveRowAppearance = Appearance111
        Me.cmb_Drugo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Drugo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance112.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Drugo.DisplayLayout.Override.CardAreaAppearance = Appearance112
        Appearance113.BorderColor = System.Drawing.Color.Silver
        Appearance113.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Drugo.DisplayLayout.Override.CellAppearance = Appearance113
        Me.cmb_Drugo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_Drugo.DisplayLayout.Override.CellPadding = 0
        Appearance114.BackColor = System.Drawing.SystemColors.Control
        Appearance114.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance114.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance114.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance114.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Drugo.DisplayLayout.Override.GroupByRowAppearance = Appearance114
        resources.ApplyResources(Appearance115, "Appearance115")
        Me.cmb_Drugo.DisplayLayout.Override.HeaderAppearance = Appearance115
        Me.cmb_Drugo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Drugo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance116.BackColor = System.Drawing.SystemColors.Window
        Appearance116.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Drugo.DisplayLayout.Override.RowAppearance = Appearance116
        Me.cmb_Drugo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance117.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Drugo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance117
        Me.cmb_Drugo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Drugo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Drugo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Drugo, "cmb_Drugo")
        Me.cmb_Drugo.Name = "cmb_Drugo"
        '
        'UltraLabel9
        '
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'txt_drugo_iznos
        '
        resources.ApplyResources(Me.txt_drugo_iznos, "txt_drugo_iznos")
        Me.txt_drugo_iznos.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_drugo_iznos.Name = "txt_drugo_iznos"
        Me.txt_drugo_iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_drugo_iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_taksa_iznos
        '
        resources.ApplyResources(Me.txt_taksa_iznos, "txt_taksa_iznos")
        Me.txt_taksa_iznos.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_taksa_iznos.Name = "txt_taksa_iznos"
        Me.txt_taksa_iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_taksa_iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Osig_Iznos
        '
        resources.ApplyResources(Me.txt_Osig_Iznos, "txt_Osig_Iznos")
        Me.txt_Osig_Iznos.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_Osig_Iznos.Name = "txt_Osig_Iznos"
        Me.txt_Osig_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Osig_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_transport_Iznos
        '
        resources.ApplyResources(Me.txt_transport_Iznos, "txt_transport_Iznos")
        Me.txt_transport_Iznos.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_transport_Iznos.Name = "txt_transport_Iznos"
        Me.txt_transport_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_transport_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_drugo_brdok
        '
        resources.ApplyResources(Me.txt_drugo_brdok, "txt_drugo_brdok")
        Me.txt_drugo_brdok.Name = "txt_drugo_brdok"
        '
        'txt_taksa_brdok
        '
        resources.ApplyResources(Me.txt_taksa_brdok, "txt_taksa_brdok")
        Me.txt_taksa_brdok.Name = "txt_taksa_brdok"
        '
        'txt_osig_brfakture
        '
        resources.ApplyResources(Me.txt_osig_brfakture, "txt_osig_brfakture")
        Me.txt_osig_brfakture.Name = "txt_osig_brfakture"
        '
        'txt_transport_brdok
        '
        resources.ApplyResources(Me.txt_transport_brdok, "txt_transport_brdok")
        Me.txt_transport_brdok.Name = "txt_transport_brdok"
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.cmb_transport)
        Me.UltraGroupBox1.Controls.Add(Me.txt_transport_brdok)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel8)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel11)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox1.Controls.Add(Me.UltraButton4)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel7)
        Me.UltraGroupBox1.Controls.Add(Me.txt_osig_brfakture)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel6)
        Me.UltraGroupBox1.Controls.Add(Me.txt_transport_Iznos)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_osiguruvanje)
        Me.UltraGroupBox1.Controls.Add(Me.txt_taksa_brdok)
        Me.UltraGroupBox1.Controls.Add(Me.txt_Osig_Iznos)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_carinskaTaksa)
        Me.UltraGroupBox1.Controls.Add(Me.txt_taksa_iznos)
        Me.UltraGroupBox1.Controls.Add(Me.txt_drugo_brdok)
        Me.UltraGroupBox1.Controls.Add(Me.UltraButton7)
        Me.UltraGroupBox1.Controls.Add(Me.txt_drugo_iznos)
        Me.UltraGroupBox1.Controls.Add(Me.UltraButton6)
        Me.UltraGroupBox1.Controls.Add(Me.UltraButton9)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel9)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_Drugo)
        resources.ApplyResources(Me.UltraGroupBox1, "UltraGroupBox1")
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        '
        'UltraLabel10
        '
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'UltraLabel11
        '
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'txt_brojFakt
        '
        resources.ApplyResources(Me.txt_brojFakt, "txt_brojFakt")
        Me.txt_brojFakt.Name = "txt_brojFakt"
        '
        'UltraLabel12
        '
        resources.ApplyResources(Appearance118, "Appearance118")
        Me.UltraLabel12.Appearance = Appearance118
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'cmb_data
        '
        Me.cmb_data.DateTime = New Date(2014, 4, 12, 0, 0, 0, 0)
        resources.ApplyResources(Me.cmb_data, "cmb_data")
        Me.cmb_data.Name = "cmb_data"
        Me.cmb_data.Value = New Date(2014, 4, 12, 0, 0, 0, 0)
        '
        'UltraLabel13
        '
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel14
        '
        resources.ApplyResources(Appearance119, "Appearance119")
        Me.UltraLabel14.Appearance = Appearance119
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'txt_UCDbroj
        '
        resources.ApplyResources(Me.txt_UCDbroj, "txt_UCDbroj")
        Me.txt_UCDbroj.Name = "txt_UCDbroj"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'txt_kurs
        '
        resources.ApplyResources(Me.txt_kurs, "txt_kurs")
        Me.txt_kurs.MaskInput = "{LOC}nnn,nnn,nnn.nnnnn"
        Me.txt_kurs.Name = "txt_kurs"
        Me.txt_kurs.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_kurs.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel18
        '
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'txt_SpediterFraBroj
        '
        resources.ApplyResources(Me.txt_SpediterFraBroj, "txt_SpediterFraBroj")
        Me.txt_SpediterFraBroj.Name = "txt_SpediterFraBroj"
        '
        'txt_SpedFaturaIznos
        '
        resources.ApplyResources(Me.txt_SpedFaturaIznos, "txt_SpedFaturaIznos")
        Me.txt_SpedFaturaIznos.MaskInput = "{LOC}nn,nnn,nnn"
        Me.txt_SpedFaturaIznos.Name = "txt_SpedFaturaIznos"
        Me.txt_SpedFaturaIznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_SpedFaturaIznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_SpedTroshociVkupno
        '
        resources.ApplyResources(Me.txt_SpedTroshociVkupno, "txt_SpedTroshociVkupno")
        Me.txt_SpedTroshociVkupno.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_SpedTroshociVkupno.Name = "txt_SpedTroshociVkupno"
        Me.txt_SpedTroshociVkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_SpedTroshociVkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_DDV_vkupno
        '
        resources.ApplyResources(Me.txt_DDV_vkupno, "txt_DDV_vkupno")
        Me.txt_DDV_vkupno.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_DDV_vkupno.Name = "txt_DDV_vkupno"
        Me.txt_DDV_vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_DDV_vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel20
        '
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'txt_Iznoscarina232
        '
        resources.ApplyResources(Me.txt_Iznoscarina232, "txt_Iznoscarina232")
        Me.txt_Iznoscarina232.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_Iznoscarina232.Name = "txt_Iznoscarina232"
        Me.txt_Iznoscarina232.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Iznoscarina232.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel21
        '
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'btn_otkazi
        '
        Appearance120.Image = My.Resources.Resources.Close_24
        Me.btn_otkazi.Appearance = Appearance120
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.btn_otkazi, "btn_otkazi")
        Me.btn_otkazi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_prodolzi
        '
        Appearance121.Image = My.Resources.Resources.edit
        Me.btn_prodolzi.Appearance = Appearance121
        Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.btn_prodolzi, "btn_prodolzi")
        Me.btn_prodolzi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_Valuta
        '
        Appearance122.BackColor = System.Drawing.SystemColors.Window
        Appearance122.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Valuta.DisplayLayout.Appearance = Appearance122
        Me.cmb_Valuta.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Valuta.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance123.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance123.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance123.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance123.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Valuta.DisplayLayout.GroupByBox.Appearance = Appearance123
        Appearance124.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Valuta.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance124
        Me.cmb_Valuta.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance125.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance125.BackColor2 = System.Drawing.SystemColors.Control
        Appearance125.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance125.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Valuta.DisplayLayout.GroupByBox.PromptAppearance = Appearance125
        Me.cmb_Valuta.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Valuta.DisplayLayout.MaxRowScrollRegions = 1
        Appearance126.BackColor = System.Drawing.SystemColors.Window
        Appearance126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Valuta.DisplayLayout.Override.ActiveCellAppearance = Appearance126
        Appearance127.BackColor = System.Drawing.SystemColors.Highlight
        Appearance127.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Valuta.DisplayLayout.Override.ActiveRowAppearance = Appearance127
        Me.cmb_Valuta.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Valuta.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance128.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Valuta.DisplayLayout.Override.CardAreaAppearance = Appearance128
        Appearance129.BorderColor = System.Drawing.Color.Silver
        Appearance129.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Valuta.DisplayLayout.Override.CellAppearance = Appearance129
        Me.cmb_Valuta.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_Valuta.DisplayLayout.Override.CellPadding = 0
        Appearance130.BackColor = System.Drawing.SystemColors.Control
        Appearance130.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance130.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance130.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance130.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Valuta.DisplayLayout.Override.GroupByRowAppearance = Appearance130
        resources.ApplyResources(Appearance131, "Appearance131")
        Me.cmb_Valuta.DisplayLayout.Override.HeaderAppearance = Appearance131
        Me.cmb_Valuta.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Valuta.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance132.BackColor = System.Drawing.SystemColors.Window
        Appearance132.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Valuta.DisplayLayout.Override.RowAppearance = Appearance132
        Me.cmb_Valuta.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance133.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Valuta.DisplayLayout.Override.TemplateAddRowAppearance = Appearance133
        Me.cmb_Valuta.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Valuta.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Valuta.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Valuta, "cmb_Valuta")
        Me.cmb_Valuta.Name = "cmb_Valuta"
        '
        'UltraLabel25
        '
        resources.ApplyResources(Me.UltraLabel25, "UltraLabel25")
        Me.UltraLabel25.Name = "UltraLabel25"
        '
        'cmb_primeno2
        '
        EditorButton10.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton10, "EditorButton10")
        Me.cmb_primeno2.ButtonsRight.Add(EditorButton10)
        Appearance134.BackColor = System.Drawing.SystemColors.Window
        Appearance134.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_primeno2.DisplayLayout.Appearance = Appearance134
        Me.cmb_primeno2.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_primeno2.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance135.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance135.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance135.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance135.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_primeno2.DisplayLayout.GroupByBox.Appearance = Appearance135
        Appearance136.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_primeno2.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance136
        Me.cmb_primeno2.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance137.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance137.BackColor2 = System.Drawing.SystemColors.Control
        Appearance137.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance137.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_primeno2.DisplayLayout.GroupByBox.PromptAppearance = Appearance137
        Me.cmb_primeno2.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_primeno2.DisplayLayout.MaxRowScrollRegions = 1
        Appearance138.BackColor = System.Drawing.SystemColors.Window
        Appearance138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_primeno2.DisplayLayout.Override.ActiveCellAppearance = Appearance138
        Appearance139.BackColor = System.Drawing.SystemColors.Highlight
        Appearance139.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_primeno2.DisplayLayout.Override.ActiveRowAppearance = Appearance139
        Me.cmb_primeno2.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_primeno2.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance140.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_primeno2.DisplayLayout.Override.CardAreaAppearance = Appearance140
        Appearance141.BorderColor = System.Drawing.Color.Silver
        Appearance141.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_primeno2.DisplayLayout.Override.CellAppearance = Appearance141
        Me.cmb_primeno2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_primeno2.DisplayLayout.Override.CellPadding = 0
        Appearance142.BackColor = System.Drawing.SystemColors.Control
        Appearance142.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance142.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance142.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance142.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_primeno2.DisplayLayout.Override.GroupByRowAppearance = Appearance142
        resources.ApplyResources(Appearance143, "Appearance143")
        Me.cmb_primeno2.DisplayLayout.Override.HeaderAppearance = Appearance143
        Me.cmb_primeno2.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_primeno2.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance144.BackColor = System.Drawing.SystemColors.Window
        Appearance144.BorderColor = System.Drawing.Color.Silver
        Me.cmb_primeno2.DisplayLayout.Override.RowAppearance = Appearance144
        Me.cmb_primeno2.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance145.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_primeno2.DisplayLayout.Override.TemplateAddRowAppearance = Appearance145
        Me.cmb_primeno2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_primeno2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_primeno2.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_primeno2, "cmb_primeno2")
        Me.cmb_primeno2.Name = "cmb_primeno2"
        '
        'UltraButton8
        '
        Appearance146.Image = My.Resources.Resources._32_plus
        Me.UltraButton8.Appearance = Appearance146
        Me.UltraButton8.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.UltraButton8, "UltraButton8")
        Me.UltraButton8.ImageSize = New System.Drawing.Size(25, 25)
        Me.UltraButton8.Name = "UltraButton8"
        Me.UltraButton8.TabStop = False
        Me.UltraButton8.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel26
        '
        Appearance147.ForeColor = System.Drawing.Color.MediumBlue
        Me.UltraLabel26.Appearance = Appearance147
        resources.ApplyResources(Me.UltraLabel26, "UltraLabel26")
        Me.UltraLabel26.Name = "UltraLabel26"
        '
        'UltraLabel27
        '
        Appearance148.ForeColor = System.Drawing.Color.MediumBlue
        Me.UltraLabel27.Appearance = Appearance148
        resources.ApplyResources(Me.UltraLabel27, "UltraLabel27")
        Me.UltraLabel27.Name = "UltraLabel27"
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.cmb_analitika_domas)
        Me.UltraGroupBox2.Controls.Add(Me.txt_SpediterFraBroj)
        Me.UltraGroupBox2.Controls.Add(Me.UltraButton5)
        Me.UltraGroupBox2.Controls.Add(Me.cmb_DDV)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox2.Controls.Add(Me.UltraButton10)
        Me.UltraGroupBox2.Controls.Add(Me.UltraButton2)
        Me.UltraGroupBox2.Controls.Add(Me.UltraButton3)
        Me.UltraGroupBox2.Controls.Add(Me.cmb_SpediterskiUslugi)
        Me.UltraGroupBox2.Controls.Add(Me.cmb_SpediterskiTroshoci)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel15)
        Me.UltraGroupBox2.Controls.Add(Me.cmb_Spediter)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox2.Controls.Add(Me.txt_SpedUslugiVkupno)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel23)
        Me.UltraGroupBox2.Controls.Add(Me.txt_DDV_vkupno)
        Me.UltraGroupBox2.Controls.Add(Me.txt_SpedTroshociVkupno)
        Me.UltraGroupBox2.Controls.Add(Me.txt_SpedFaturaIznos)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel18)
        resources.ApplyResources(Me.UltraGroupBox2, "UltraGroupBox2")
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        '
        'UltraButton10
        '
        Appearance149.Image = My.Resources.Resources._32_plus
        Me.UltraButton10.Appearance = Appearance149
        Me.UltraButton10.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(Me.UltraButton10, "UltraButton10")
        Me.UltraButton10.Name = "UltraButton10"
        Me.UltraButton10.TabStop = False
        Me.UltraButton10.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_SpediterskiUslugi
        '
        EditorButton12.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton12, "EditorButton12")
        Me.cmb_SpediterskiUslugi.ButtonsRight.Add(EditorButton12)
        Appearance150.BackColor = System.Drawing.SystemColors.Window
        Appearance150.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_SpediterskiUslugi.DisplayLayout.Appearance = Appearance150
        Me.cmb_SpediterskiUslugi.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_SpediterskiUslugi.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance151.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance151.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance151.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance151.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_SpediterskiUslugi.DisplayLayout.GroupByBox.Appearance = Appearance151
        Appearance152.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_SpediterskiUslugi.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance152
        Me.cmb_SpediterskiUslugi.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance153.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance153.BackColor2 = System.Drawing.SystemColors.Control
        Appearance153.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance153.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_SpediterskiUslugi.DisplayLayout.GroupByBox.PromptAppearance = Appearance153
        Me.cmb_SpediterskiUslugi.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_SpediterskiUslugi.DisplayLayout.MaxRowScrollRegions = 1
        Appearance154.BackColor = System.Drawing.SystemColors.Window
        Appearance154.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.ActiveCellAppearance = Appearance154
        Appearance155.BackColor = System.Drawing.SystemColors.Highlight
        Appearance155.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.ActiveRowAppearance = Appearance155
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance156.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.CardAreaAppearance = Appearance156
        Appearance157.BorderColor = System.Drawing.Color.Silver
        Appearance157.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.CellAppearance = Appearance157
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.CellPadding = 0
        Appearance158.BackColor = System.Drawing.SystemColors.Control
        Appearance158.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance158.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance158.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance158.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.GroupByRowAppearance = Appearance158
        resources.ApplyResources(Appearance159, "Appearance171")
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.HeaderAppearance = Appearance159
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance160.BackColor = System.Drawing.SystemColors.Window
        Appearance160.BorderColor = System.Drawing.Color.Silver
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.RowAppearance = Appearance160
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance161.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_SpediterskiUslugi.DisplayLayout.Override.TemplateAddRowAppearance = Appearance161
        Me.cmb_SpediterskiUslugi.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_SpediterskiUslugi.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_SpediterskiUslugi.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_SpediterskiUslugi, "cmb_SpediterskiUslugi")
        Me.cmb_SpediterskiUslugi.Name = "cmb_SpediterskiUslugi"
        '
        'UltraLabel15
        '
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'txt_SpedUslugiVkupno
        '
        resources.ApplyResources(Me.txt_SpedUslugiVkupno, "txt_SpedUslugiVkupno")
        Me.txt_SpedUslugiVkupno.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_SpedUslugiVkupno.Name = "txt_SpedUslugiVkupno"
        Me.txt_SpedUslugiVkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_SpedUslugiVkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraGroupBox3
        '
        Me.UltraGroupBox3.Controls.Add(Me.cmb_analitika_221)
        Me.UltraGroupBox3.Controls.Add(Me.cmb_data)
        Me.UltraGroupBox3.Controls.Add(Me.txt_UCDbroj)
        Me.UltraGroupBox3.Controls.Add(Me.txt_brojFakt)
        Me.UltraGroupBox3.Controls.Add(Me.UltraButton1)
        Me.UltraGroupBox3.Controls.Add(Me.txt_Iznoscarina232)
        Me.UltraGroupBox3.Controls.Add(Me.txt_kurs)
        Me.UltraGroupBox3.Controls.Add(Me.cmb_Valuta)
        Me.UltraGroupBox3.Controls.Add(Me.cmb_dobavuvac)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel20)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel14)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel21)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel16)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel13)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel12)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel19)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel1)
        resources.ApplyResources(Me.UltraGroupBox3, "UltraGroupBox3")
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        '
        'txt_brDok
        '
        resources.ApplyResources(Me.txt_brDok, "txt_brDok")
        Me.txt_brDok.Name = "txt_brDok"
        Me.txt_brDok.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel17
        '
        Appearance162.ForeColor = System.Drawing.Color.MediumBlue
        Me.UltraLabel17.Appearance = Appearance162
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'cmb_analitika_221
        '
        EditorButton13.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton13, "EditorButton13")
        Me.cmb_analitika_221.ButtonsRight.Add(EditorButton13)
        Appearance163.BackColor = System.Drawing.SystemColors.Window
        Appearance163.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_analitika_221.DisplayLayout.Appearance = Appearance163
        Me.cmb_analitika_221.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_analitika_221.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance164.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance164.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance164.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance164.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_analitika_221.DisplayLayout.GroupByBox.Appearance = Appearance164
        Appearance165.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_analitika_221.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance165
        Me.cmb_analitika_221.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance166.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance166.BackColor2 = System.Drawing.SystemColors.Control
        Appearance166.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance166.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_analitika_221.DisplayLayout.GroupByBox.PromptAppearance = Appearance166
        Me.cmb_analitika_221.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_analitika_221.DisplayLayout.MaxRowScrollRegions = 1
        Appearance167.BackColor = System.Drawing.SystemColors.Window
        Appearance167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_analitika_221.DisplayLayout.Override.ActiveCellAppearance = Appearance167
        Appearance168.BackColor = System.Drawing.SystemColors.Highlight
        Appearance168.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_analitika_221.DisplayLayout.Override.ActiveRowAppearance = Appearance168
        Me.cmb_analitika_221.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_analitika_221.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance169.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_analitika_221.DisplayLayout.Override.CardAreaAppearance = Appearance169
        Appearance170.BorderColor = System.Drawing.Color.Silver
        Appearance170.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_analitika_221.DisplayLayout.Override.CellAppearance = Appearance170
        Me.cmb_analitika_221.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_analitika_221.DisplayLayout.Override.CellPadding = 0
        Appearance171.BackColor = System.Drawing.SystemColors.Control
        Appearance171.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance171.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance171.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance171.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_analitika_221.DisplayLayout.Override.GroupByRowAppearance = Appearance171
        resources.ApplyResources(Appearance172, "Appearance183")
        Me.cmb_analitika_221.DisplayLayout.Override.HeaderAppearance = Appearance172
        Me.cmb_analitika_221.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_analitika_221.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance173.BackColor = System.Drawing.SystemColors.Window
        Appearance173.BorderColor = System.Drawing.Color.Silver
        Me.cmb_analitika_221.DisplayLayout.Override.RowAppearance = Appearance173
        Me.cmb_analitika_221.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance174.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_analitika_221.DisplayLayout.Override.TemplateAddRowAppearance = Appearance174
        Me.cmb_analitika_221.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_analitika_221.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_analitika_221.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_analitika_221, "cmb_analitika_221")
        Me.cmb_analitika_221.Name = "cmb_analitika_221"
        '
        'UltraLabel19
        '
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'UltraLabel23
        '
        resources.ApplyResources(Me.UltraLabel23, "UltraLabel23")
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'cmb_analitika_domas
        '
        EditorButton11.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        resources.ApplyResources(EditorButton11, "EditorButton11")
        Me.cmb_analitika_domas.ButtonsRight.Add(EditorButton11)
        Appearance175.BackColor = System.Drawing.SystemColors.Window
        Appearance175.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_analitika_domas.DisplayLayout.Appearance = Appearance175
        Me.cmb_analitika_domas.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_analitika_domas.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance176.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance176.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance176.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance176.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_analitika_domas.DisplayLayout.GroupByBox.Appearance = Appearance176
        Appearance177.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_analitika_domas.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance177
        Me.cmb_analitika_domas.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance178.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance178.BackColor2 = System.Drawing.SystemColors.Control
        Appearance178.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance178.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_analitika_domas.DisplayLayout.GroupByBox.PromptAppearance = Appearance178
        Me.cmb_analitika_domas.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_analitika_domas.DisplayLayout.MaxRowScrollRegions = 1
        Appearance179.BackColor = System.Drawing.SystemColors.Window
        Appearance179.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_analitika_domas.DisplayLayout.Override.ActiveCellAppearance = Appearance179
        Appearance180.BackColor = System.Drawing.SystemColors.Highlight
        Appearance180.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_analitika_domas.DisplayLayout.Override.ActiveRowAppearance = Appearance180
        Me.cmb_analitika_domas.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_analitika_domas.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance181.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_analitika_domas.DisplayLayout.Override.CardAreaAppearance = Appearance181
        Appearance182.BorderColor = System.Drawing.Color.Silver
        Appearance182.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_analitika_domas.DisplayLayout.Override.CellAppearance = Appearance182
        Me.cmb_analitika_domas.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_analitika_domas.DisplayLayout.Override.CellPadding = 0
        Appearance183.BackColor = System.Drawing.SystemColors.Control
        Appearance183.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance183.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance183.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance183.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_analitika_domas.DisplayLayout.Override.GroupByRowAppearance = Appearance183
        resources.ApplyResources(Appearance184, "Appearance158")
        Me.cmb_analitika_domas.DisplayLayout.Override.HeaderAppearance = Appearance184
        Me.cmb_analitika_domas.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_analitika_domas.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance185.BackColor = System.Drawing.SystemColors.Window
        Appearance185.BorderColor = System.Drawing.Color.Silver
        Me.cmb_analitika_domas.DisplayLayout.Override.RowAppearance = Appearance185
        Me.cmb_analitika_domas.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance186.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_analitika_domas.DisplayLayout.Override.TemplateAddRowAppearance = Appearance186
        Me.cmb_analitika_domas.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_analitika_domas.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_analitika_domas.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_analitika_domas, "cmb_analitika_domas")
        Me.cmb_analitika_domas.Name = "cmb_analitika_domas"
        '
        'Vlezni_Devizni_Kal_Par
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.UltraGroupBox2)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.UltraButton8)
        Me.Controls.Add(Me.txt_brDok)
        Me.Controls.Add(Me.btn_usluga)
        Me.Controls.Add(Me.cmb_primeno2)
        Me.Controls.Add(Me.cmb_PrimenoVo)
        Me.Controls.Add(Me.UltraLabel25)
        Me.Controls.Add(Me.UltraLabel17)
        Me.Controls.Add(Me.UltraLabel27)
        Me.Controls.Add(Me.UltraLabel26)
        Me.Controls.Add(Me.UltraLabel22)
        Me.Controls.Add(Me.UltraGroupBox3)
        Me.Name = "Vlezni_Devizni_Kal_Par"
        CType(Me.cmb_PrimenoVo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_dobavuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_SpediterskiTroshoci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Spediter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_transport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_carinskaTaksa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_osiguruvanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Drugo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_drugo_iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_taksa_iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osig_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_transport_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_drugo_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_taksa_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_osig_brfakture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_transport_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.txt_brojFakt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_UCDbroj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_kurs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_SpediterFraBroj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_SpedFaturaIznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_SpedTroshociVkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_DDV_vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Iznoscarina232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Valuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_primeno2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.cmb_SpediterskiUslugi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_SpedUslugiVkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        Me.UltraGroupBox3.PerformLayout()
        CType(Me.txt_brDok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_analitika_221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_analitika_domas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
