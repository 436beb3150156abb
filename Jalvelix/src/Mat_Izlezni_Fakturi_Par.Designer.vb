<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Izlezni_Fakturi_Par))
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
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
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton6 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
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
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton7 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton8 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance232 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton9 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton10 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton11 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Me.btn_stavki = New Infragistics.Win.Misc.UltraButton
    Me.chkbox_clen32 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Me.txt_uslugaIznos5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.btn_Kupuvac = New Infragistics.Win.Misc.UltraButton
    Me.cmb_Usluga5 = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
    Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton
    Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
    Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton
    Me.btn_ProdMesto = New Infragistics.Win.Misc.UltraButton
    Me.txt_ProdVredBezDDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.grp_Usluga = New Infragistics.Win.Misc.UltraGroupBox
    Me.txt_UslugaDDV10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.txt_UslugaDDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.txt_UslugaDDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.txt_uslugaIznos10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.txt_uslugaIznos18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.txt_uslugaIznos0 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.cmb_Usluga10 = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.cmb_Usluga18 = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.cmb_Usluga0 = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel
    Me.txt_DDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.txt_DDV_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.txt_rokplacanje = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.txt_IznosFaktura = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.txt_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor
    Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Me.cmb_Kupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
    Me.lbl_ProdMesto = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
    Me.txt_ProdVredBezDDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.cmb_DataDo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
    Me.txt_BrFakt = New Infragistics.Win.UltraWinEditors.UltraTextEditor
    Me.cmb_7_5 = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.cmb_7_10 = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel
    Me.chk_Usluga = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel
    Me.cmb_vrsta_Dok = New Infragistics.Win.UltraWinEditors.UltraComboEditor
    Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel
    Me.cmb_analitika = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.txt_Opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor
    Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
    Me.chk_multiOE = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel
    Me.txt_arhiv = New Infragistics.Win.UltraWinEditors.UltraTextEditor
    Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel
    Me.cmb_7_18 = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.txt_DDV_10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.txt_ProdVredBezDDV10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel
    Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel
    Me.cmb_7_0 = New Infragistics.Win.UltraWinGrid.UltraCombo
    Me.txt_DDV_0 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Me.txt_ProdVredBezDDV0 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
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
    CType(Me.cmb_7_10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chk_Usluga, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cmb_analitika, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chk_multiOE, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txt_arhiv, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cmb_7_18, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txt_DDV_10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txt_ProdVredBezDDV10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cmb_7_0, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txt_DDV_0, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txt_ProdVredBezDDV0, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'btn_stavki
    '
    Appearance1.Image = My.Resources.Resources._32_invoice
    Me.btn_stavki.Appearance = Appearance1
    Me.btn_stavki.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    Me.btn_stavki.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.btn_stavki.ImageSize = New System.Drawing.Size(32, 32)
    Me.btn_stavki.Location = New System.Drawing.Point(378, 620)
    Me.btn_stavki.Name = "btn_stavki"
    Me.btn_stavki.Size = New System.Drawing.Size(107, 48)
    Me.btn_stavki.TabIndex = 27
    Me.btn_stavki.Text = " Ставки"
    Me.btn_stavki.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'chkbox_clen32
    '
    Appearance2.FontData.BoldAsString = "True"
    Me.chkbox_clen32.Appearance = Appearance2
    Me.chkbox_clen32.Location = New System.Drawing.Point(489, 286)
    Me.chkbox_clen32.Name = "chkbox_clen32"
    Me.chkbox_clen32.Size = New System.Drawing.Size(249, 20)
    Me.chkbox_clen32.TabIndex = 13
    Me.chkbox_clen32.Text = "ДДВ Согласно Член 32 - а "
    '
    'txt_uslugaIznos5
    '
    Me.txt_uslugaIznos5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.txt_uslugaIznos5.FormatString = ""
    Me.txt_uslugaIznos5.Location = New System.Drawing.Point(723, 72)
    Me.txt_uslugaIznos5.MaskInput = "-nnn,nnn,nnn"
    Me.txt_uslugaIznos5.Name = "txt_uslugaIznos5"
    Me.txt_uslugaIznos5.Nullable = True
    Me.txt_uslugaIznos5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_uslugaIznos5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_uslugaIznos5.Size = New System.Drawing.Size(100, 24)
    Me.txt_uslugaIznos5.TabIndex = 4
    '
    'btn_Kupuvac
    '
    Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
    Me.btn_Kupuvac.Appearance = Appearance3
    Me.btn_Kupuvac.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    Me.btn_Kupuvac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
    Me.btn_Kupuvac.ImageSize = New System.Drawing.Size(24, 24)
    Me.btn_Kupuvac.Location = New System.Drawing.Point(691, 158)
    Me.btn_Kupuvac.Name = "btn_Kupuvac"
    Me.btn_Kupuvac.Size = New System.Drawing.Size(35, 35)
    Me.btn_Kupuvac.TabIndex = 146
    Me.btn_Kupuvac.TabStop = False
    Me.btn_Kupuvac.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'cmb_Usluga5
    '
    EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    EditorButton1.Text = "X"
    Me.cmb_Usluga5.ButtonsRight.Add(EditorButton1)
    Appearance5.BackColor = System.Drawing.SystemColors.Window
    Appearance5.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Appearance5.TextHAlignAsString = "Left"
    Me.cmb_Usluga5.DisplayLayout.Appearance = Appearance5
    Me.cmb_Usluga5.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_Usluga5.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance7.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance7.BorderColor = System.Drawing.SystemColors.Window
    Appearance7.TextHAlignAsString = "Left"
    Me.cmb_Usluga5.DisplayLayout.GroupByBox.Appearance = Appearance7
    Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
    Appearance8.TextHAlignAsString = "Right"
    Me.cmb_Usluga5.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance8
    Me.cmb_Usluga5.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance11.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance11.BackColor2 = System.Drawing.SystemColors.Control
    Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance11.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_Usluga5.DisplayLayout.GroupByBox.PromptAppearance = Appearance11
    Me.cmb_Usluga5.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_Usluga5.DisplayLayout.MaxRowScrollRegions = 1
    Appearance16.BackColor = System.Drawing.SystemColors.Window
    Appearance16.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_Usluga5.DisplayLayout.Override.ActiveCellAppearance = Appearance16
    Appearance17.BackColor = System.Drawing.SystemColors.Highlight
    Appearance17.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_Usluga5.DisplayLayout.Override.ActiveRowAppearance = Appearance17
    Me.cmb_Usluga5.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_Usluga5.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance6.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga5.DisplayLayout.Override.CardAreaAppearance = Appearance6
    Appearance25.BorderColor = System.Drawing.Color.Silver
    Appearance25.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_Usluga5.DisplayLayout.Override.CellAppearance = Appearance25
    Me.cmb_Usluga5.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_Usluga5.DisplayLayout.Override.CellPadding = 0
    Appearance39.BackColor = System.Drawing.SystemColors.Control
    Appearance39.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance39.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance39.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga5.DisplayLayout.Override.GroupByRowAppearance = Appearance39
    Me.cmb_Usluga5.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_Usluga5.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance51.BackColor = System.Drawing.SystemColors.Window
    Appearance51.BorderColor = System.Drawing.Color.Silver
    Me.cmb_Usluga5.DisplayLayout.Override.RowAppearance = Appearance51
    Me.cmb_Usluga5.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance68.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_Usluga5.DisplayLayout.Override.TemplateAddRowAppearance = Appearance68
    Me.cmb_Usluga5.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_Usluga5.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_Usluga5.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_Usluga5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.cmb_Usluga5.Location = New System.Drawing.Point(115, 71)
    Me.cmb_Usluga5.Name = "cmb_Usluga5"
    Me.cmb_Usluga5.Size = New System.Drawing.Size(496, 25)
    Me.cmb_Usluga5.TabIndex = 2
    '
    'UltraLabel12
    '
    Appearance4.TextHAlignAsString = "Center"
    Me.UltraLabel12.Appearance = Appearance4
    Me.UltraLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.UltraLabel12.Location = New System.Drawing.Point(723, 12)
    Me.UltraLabel12.Name = "UltraLabel12"
    Me.UltraLabel12.Size = New System.Drawing.Size(100, 23)
    Me.UltraLabel12.TabIndex = 51
    Me.UltraLabel12.Text = "[ 7xxx ] "
    '
    'btn_otkazi
    '
    Appearance13.Image = My.Resources.Resources.Close_24
    Me.btn_otkazi.Appearance = Appearance13
    Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    Me.btn_otkazi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.btn_otkazi.ImageSize = New System.Drawing.Size(32, 32)
    Me.btn_otkazi.Location = New System.Drawing.Point(681, 620)
    Me.btn_otkazi.Name = "btn_otkazi"
    Me.btn_otkazi.Size = New System.Drawing.Size(107, 48)
    Me.btn_otkazi.TabIndex = 28
    Me.btn_otkazi.Text = "Откажи"
    Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'UltraLabel1
    '
    Appearance21.TextHAlignAsString = "Right"
    Me.UltraLabel1.Appearance = Appearance21
    Me.UltraLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.UltraLabel1.Location = New System.Drawing.Point(10, 69)
    Me.UltraLabel1.Name = "UltraLabel1"
    Me.UltraLabel1.Size = New System.Drawing.Size(98, 23)
    Me.UltraLabel1.TabIndex = 59
    Me.UltraLabel1.Text = "Услуга 5% :"
    '
    'btn_prodolzi
    '
    Appearance27.Image = My.Resources.Resources.F9_incizo_24
    Me.btn_prodolzi.Appearance = Appearance27
    Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    Me.btn_prodolzi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.btn_prodolzi.ImageSize = New System.Drawing.Size(32, 32)
    Me.btn_prodolzi.Location = New System.Drawing.Point(71, 620)
    Me.btn_prodolzi.Name = "btn_prodolzi"
    Me.btn_prodolzi.Size = New System.Drawing.Size(107, 48)
    Me.btn_prodolzi.TabIndex = 26
    Me.btn_prodolzi.Text = "Сними"
    Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'btn_ProdMesto
    '
    Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
    Me.btn_ProdMesto.Appearance = Appearance19
    Me.btn_ProdMesto.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    Me.btn_ProdMesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
    Me.btn_ProdMesto.ImageSize = New System.Drawing.Size(24, 24)
    Me.btn_ProdMesto.Location = New System.Drawing.Point(691, 67)
    Me.btn_ProdMesto.Name = "btn_ProdMesto"
    Me.btn_ProdMesto.Size = New System.Drawing.Size(35, 35)
    Me.btn_ProdMesto.TabIndex = 145
    Me.btn_ProdMesto.TabStop = False
    Me.btn_ProdMesto.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'txt_ProdVredBezDDV5
    '
    Me.txt_ProdVredBezDDV5.FormatString = ""
    Me.txt_ProdVredBezDDV5.Location = New System.Drawing.Point(350, 348)
    Me.txt_ProdVredBezDDV5.MaskInput = "-nnn,nnn,nnn"
    Me.txt_ProdVredBezDDV5.Name = "txt_ProdVredBezDDV5"
    Me.txt_ProdVredBezDDV5.Nullable = True
    Me.txt_ProdVredBezDDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_ProdVredBezDDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_ProdVredBezDDV5.Size = New System.Drawing.Size(119, 24)
    Me.txt_ProdVredBezDDV5.TabIndex = 17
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
    Me.grp_Usluga.Controls.Add(Me.cmb_Usluga10)
    Me.grp_Usluga.Controls.Add(Me.cmb_Usluga18)
    Me.grp_Usluga.Controls.Add(Me.cmb_Usluga0)
    Me.grp_Usluga.Controls.Add(Me.cmb_Usluga5)
    Me.grp_Usluga.Controls.Add(Me.UltraLabel23)
    Me.grp_Usluga.Controls.Add(Me.UltraLabel39)
    Me.grp_Usluga.Controls.Add(Me.UltraLabel12)
    Me.grp_Usluga.Controls.Add(Me.UltraLabel27)
    Me.grp_Usluga.Controls.Add(Me.UltraLabel36)
    Me.grp_Usluga.Controls.Add(Me.UltraLabel1)
    Me.grp_Usluga.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.grp_Usluga.Location = New System.Drawing.Point(32, 438)
    Me.grp_Usluga.Name = "grp_Usluga"
    Me.grp_Usluga.Size = New System.Drawing.Size(839, 176)
    Me.grp_Usluga.TabIndex = 25
    Me.grp_Usluga.Text = "SAMO AKO fakturata e za Materijali i има пресм. Услуга"
    '
    'txt_UslugaDDV10
    '
    Me.txt_UslugaDDV10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.txt_UslugaDDV10.FormatString = ""
    Me.txt_UslugaDDV10.Location = New System.Drawing.Point(616, 103)
    Me.txt_UslugaDDV10.MaskInput = "-nnn,nnn,nnn"
    Me.txt_UslugaDDV10.Name = "txt_UslugaDDV10"
    Me.txt_UslugaDDV10.Nullable = True
    Me.txt_UslugaDDV10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_UslugaDDV10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_UslugaDDV10.Size = New System.Drawing.Size(100, 24)
    Me.txt_UslugaDDV10.TabIndex = 6
    '
    'txt_UslugaDDV18
    '
    Me.txt_UslugaDDV18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.txt_UslugaDDV18.FormatString = ""
    Me.txt_UslugaDDV18.Location = New System.Drawing.Point(615, 133)
    Me.txt_UslugaDDV18.MaskInput = "-nnn,nnn,nnn"
    Me.txt_UslugaDDV18.Name = "txt_UslugaDDV18"
    Me.txt_UslugaDDV18.Nullable = True
    Me.txt_UslugaDDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_UslugaDDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_UslugaDDV18.Size = New System.Drawing.Size(100, 24)
    Me.txt_UslugaDDV18.TabIndex = 9
    '
    'txt_UslugaDDV5
    '
    Me.txt_UslugaDDV5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.txt_UslugaDDV5.FormatString = ""
    Me.txt_UslugaDDV5.Location = New System.Drawing.Point(617, 70)
    Me.txt_UslugaDDV5.MaskInput = "-nnn,nnn,nnn"
    Me.txt_UslugaDDV5.Name = "txt_UslugaDDV5"
    Me.txt_UslugaDDV5.Nullable = True
    Me.txt_UslugaDDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_UslugaDDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_UslugaDDV5.Size = New System.Drawing.Size(100, 24)
    Me.txt_UslugaDDV5.TabIndex = 3
    '
    'txt_uslugaIznos10
    '
    Me.txt_uslugaIznos10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.txt_uslugaIznos10.FormatString = ""
    Me.txt_uslugaIznos10.Location = New System.Drawing.Point(723, 102)
    Me.txt_uslugaIznos10.MaskInput = "-nnn,nnn,nnn"
    Me.txt_uslugaIznos10.Name = "txt_uslugaIznos10"
    Me.txt_uslugaIznos10.Nullable = True
    Me.txt_uslugaIznos10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_uslugaIznos10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_uslugaIznos10.Size = New System.Drawing.Size(100, 24)
    Me.txt_uslugaIznos10.TabIndex = 7
    '
    'txt_uslugaIznos18
    '
    Me.txt_uslugaIznos18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.txt_uslugaIznos18.FormatString = ""
    Me.txt_uslugaIznos18.Location = New System.Drawing.Point(723, 134)
    Me.txt_uslugaIznos18.MaskInput = "-nnn,nnn,nnn"
    Me.txt_uslugaIznos18.Name = "txt_uslugaIznos18"
    Me.txt_uslugaIznos18.Nullable = True
    Me.txt_uslugaIznos18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_uslugaIznos18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_uslugaIznos18.Size = New System.Drawing.Size(100, 24)
    Me.txt_uslugaIznos18.TabIndex = 10
    '
    'txt_uslugaIznos0
    '
    Me.txt_uslugaIznos0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.txt_uslugaIznos0.FormatString = ""
    Me.txt_uslugaIznos0.Location = New System.Drawing.Point(723, 41)
    Me.txt_uslugaIznos0.MaskInput = "-nnn,nnn,nnn"
    Me.txt_uslugaIznos0.Name = "txt_uslugaIznos0"
    Me.txt_uslugaIznos0.Nullable = True
    Me.txt_uslugaIznos0.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_uslugaIznos0.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_uslugaIznos0.Size = New System.Drawing.Size(100, 24)
    Me.txt_uslugaIznos0.TabIndex = 1
    '
    'cmb_Usluga10
    '
    EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    EditorButton2.Text = "X"
    Me.cmb_Usluga10.ButtonsRight.Add(EditorButton2)
    Appearance78.BackColor = System.Drawing.SystemColors.Window
    Appearance78.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Appearance78.TextHAlignAsString = "Right"
    Me.cmb_Usluga10.DisplayLayout.Appearance = Appearance78
    Me.cmb_Usluga10.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_Usluga10.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance79.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance79.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance79.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance79.BorderColor = System.Drawing.SystemColors.Window
    Appearance79.TextHAlignAsString = "Right"
    Me.cmb_Usluga10.DisplayLayout.GroupByBox.Appearance = Appearance79
    Appearance80.ForeColor = System.Drawing.SystemColors.GrayText
    Appearance80.TextHAlignAsString = "Center"
    Me.cmb_Usluga10.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance80
    Me.cmb_Usluga10.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance81.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance81.BackColor2 = System.Drawing.SystemColors.Control
    Appearance81.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance81.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_Usluga10.DisplayLayout.GroupByBox.PromptAppearance = Appearance81
    Me.cmb_Usluga10.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_Usluga10.DisplayLayout.MaxRowScrollRegions = 1
    Appearance82.BackColor = System.Drawing.SystemColors.Window
    Appearance82.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_Usluga10.DisplayLayout.Override.ActiveCellAppearance = Appearance82
    Appearance83.BackColor = System.Drawing.SystemColors.Highlight
    Appearance83.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_Usluga10.DisplayLayout.Override.ActiveRowAppearance = Appearance83
    Me.cmb_Usluga10.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_Usluga10.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance84.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga10.DisplayLayout.Override.CardAreaAppearance = Appearance84
    Appearance85.BorderColor = System.Drawing.Color.Silver
    Appearance85.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_Usluga10.DisplayLayout.Override.CellAppearance = Appearance85
    Me.cmb_Usluga10.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_Usluga10.DisplayLayout.Override.CellPadding = 0
    Appearance86.BackColor = System.Drawing.SystemColors.Control
    Appearance86.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance86.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance86.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance86.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga10.DisplayLayout.Override.GroupByRowAppearance = Appearance86
    Me.cmb_Usluga10.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_Usluga10.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance87.BackColor = System.Drawing.SystemColors.Window
    Appearance87.BorderColor = System.Drawing.Color.Silver
    Me.cmb_Usluga10.DisplayLayout.Override.RowAppearance = Appearance87
    Me.cmb_Usluga10.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance88.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_Usluga10.DisplayLayout.Override.TemplateAddRowAppearance = Appearance88
    Me.cmb_Usluga10.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_Usluga10.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_Usluga10.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_Usluga10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.cmb_Usluga10.Location = New System.Drawing.Point(114, 102)
    Me.cmb_Usluga10.Name = "cmb_Usluga10"
    Me.cmb_Usluga10.Size = New System.Drawing.Size(495, 25)
    Me.cmb_Usluga10.TabIndex = 5
    '
    'cmb_Usluga18
    '
    EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    EditorButton3.Text = "X"
    Me.cmb_Usluga18.ButtonsRight.Add(EditorButton3)
    Appearance89.BackColor = System.Drawing.SystemColors.Window
    Appearance89.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Appearance89.TextHAlignAsString = "Right"
    Me.cmb_Usluga18.DisplayLayout.Appearance = Appearance89
    Me.cmb_Usluga18.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_Usluga18.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance90.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance90.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance90.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance90.BorderColor = System.Drawing.SystemColors.Window
    Appearance90.TextHAlignAsString = "Right"
    Me.cmb_Usluga18.DisplayLayout.GroupByBox.Appearance = Appearance90
    Appearance91.ForeColor = System.Drawing.SystemColors.GrayText
    Appearance91.TextHAlignAsString = "Center"
    Me.cmb_Usluga18.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance91
    Me.cmb_Usluga18.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance92.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance92.BackColor2 = System.Drawing.SystemColors.Control
    Appearance92.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance92.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_Usluga18.DisplayLayout.GroupByBox.PromptAppearance = Appearance92
    Me.cmb_Usluga18.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_Usluga18.DisplayLayout.MaxRowScrollRegions = 1
    Appearance93.BackColor = System.Drawing.SystemColors.Window
    Appearance93.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_Usluga18.DisplayLayout.Override.ActiveCellAppearance = Appearance93
    Appearance94.BackColor = System.Drawing.SystemColors.Highlight
    Appearance94.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_Usluga18.DisplayLayout.Override.ActiveRowAppearance = Appearance94
    Me.cmb_Usluga18.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_Usluga18.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance95.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga18.DisplayLayout.Override.CardAreaAppearance = Appearance95
    Appearance96.BorderColor = System.Drawing.Color.Silver
    Appearance96.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_Usluga18.DisplayLayout.Override.CellAppearance = Appearance96
    Me.cmb_Usluga18.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_Usluga18.DisplayLayout.Override.CellPadding = 0
    Appearance97.BackColor = System.Drawing.SystemColors.Control
    Appearance97.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance97.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance97.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance97.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga18.DisplayLayout.Override.GroupByRowAppearance = Appearance97
    Me.cmb_Usluga18.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_Usluga18.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance98.BackColor = System.Drawing.SystemColors.Window
    Appearance98.BorderColor = System.Drawing.Color.Silver
    Me.cmb_Usluga18.DisplayLayout.Override.RowAppearance = Appearance98
    Me.cmb_Usluga18.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance99.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_Usluga18.DisplayLayout.Override.TemplateAddRowAppearance = Appearance99
    Me.cmb_Usluga18.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_Usluga18.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_Usluga18.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_Usluga18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.cmb_Usluga18.Location = New System.Drawing.Point(114, 133)
    Me.cmb_Usluga18.Name = "cmb_Usluga18"
    Me.cmb_Usluga18.Size = New System.Drawing.Size(495, 25)
    Me.cmb_Usluga18.TabIndex = 8
    '
    'cmb_Usluga0
    '
    EditorButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    EditorButton4.Text = "X"
    Me.cmb_Usluga0.ButtonsRight.Add(EditorButton4)
    Appearance100.BackColor = System.Drawing.SystemColors.Window
    Appearance100.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Appearance100.TextHAlignAsString = "Left"
    Me.cmb_Usluga0.DisplayLayout.Appearance = Appearance100
    Me.cmb_Usluga0.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_Usluga0.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance101.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance101.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance101.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance101.BorderColor = System.Drawing.SystemColors.Window
    Appearance101.TextHAlignAsString = "Left"
    Me.cmb_Usluga0.DisplayLayout.GroupByBox.Appearance = Appearance101
    Appearance102.ForeColor = System.Drawing.SystemColors.GrayText
    Appearance102.TextHAlignAsString = "Right"
    Me.cmb_Usluga0.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance102
    Me.cmb_Usluga0.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance103.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance103.BackColor2 = System.Drawing.SystemColors.Control
    Appearance103.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance103.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_Usluga0.DisplayLayout.GroupByBox.PromptAppearance = Appearance103
    Me.cmb_Usluga0.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_Usluga0.DisplayLayout.MaxRowScrollRegions = 1
    Appearance104.BackColor = System.Drawing.SystemColors.Window
    Appearance104.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_Usluga0.DisplayLayout.Override.ActiveCellAppearance = Appearance104
    Appearance105.BackColor = System.Drawing.SystemColors.Highlight
    Appearance105.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_Usluga0.DisplayLayout.Override.ActiveRowAppearance = Appearance105
    Me.cmb_Usluga0.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_Usluga0.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance106.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga0.DisplayLayout.Override.CardAreaAppearance = Appearance106
    Appearance107.BorderColor = System.Drawing.Color.Silver
    Appearance107.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_Usluga0.DisplayLayout.Override.CellAppearance = Appearance107
    Me.cmb_Usluga0.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_Usluga0.DisplayLayout.Override.CellPadding = 0
    Appearance126.BackColor = System.Drawing.SystemColors.Control
    Appearance126.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance126.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance126.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance126.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_Usluga0.DisplayLayout.Override.GroupByRowAppearance = Appearance126
    Me.cmb_Usluga0.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_Usluga0.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance127.BackColor = System.Drawing.SystemColors.Window
    Appearance127.BorderColor = System.Drawing.Color.Silver
    Me.cmb_Usluga0.DisplayLayout.Override.RowAppearance = Appearance127
    Me.cmb_Usluga0.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance128.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_Usluga0.DisplayLayout.Override.TemplateAddRowAppearance = Appearance128
    Me.cmb_Usluga0.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_Usluga0.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_Usluga0.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_Usluga0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.cmb_Usluga0.Location = New System.Drawing.Point(114, 40)
    Me.cmb_Usluga0.Name = "cmb_Usluga0"
    Me.cmb_Usluga0.Size = New System.Drawing.Size(496, 25)
    Me.cmb_Usluga0.TabIndex = 0
    '
    'UltraLabel23
    '
    Appearance130.TextHAlignAsString = "Center"
    Me.UltraLabel23.Appearance = Appearance130
    Me.UltraLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.UltraLabel23.Location = New System.Drawing.Point(617, 12)
    Me.UltraLabel23.Name = "UltraLabel23"
    Me.UltraLabel23.Size = New System.Drawing.Size(100, 23)
    Me.UltraLabel23.TabIndex = 51
    Me.UltraLabel23.Text = "[ 2300xx ] "
    '
    'UltraLabel39
    '
    Appearance131.TextHAlignAsString = "Right"
    Me.UltraLabel39.Appearance = Appearance131
    Me.UltraLabel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.UltraLabel39.Location = New System.Drawing.Point(10, 102)
    Me.UltraLabel39.Name = "UltraLabel39"
    Me.UltraLabel39.Size = New System.Drawing.Size(98, 23)
    Me.UltraLabel39.TabIndex = 59
    Me.UltraLabel39.Text = "Услуга 10% :"
    '
    'UltraLabel27
    '
    Appearance132.TextHAlignAsString = "Right"
    Me.UltraLabel27.Appearance = Appearance132
    Me.UltraLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.UltraLabel27.Location = New System.Drawing.Point(10, 133)
    Me.UltraLabel27.Name = "UltraLabel27"
    Me.UltraLabel27.Size = New System.Drawing.Size(96, 23)
    Me.UltraLabel27.TabIndex = 59
    Me.UltraLabel27.Text = "Услуга 18% :"
    '
    'UltraLabel36
    '
    Appearance133.TextHAlignAsString = "Right"
    Me.UltraLabel36.Appearance = Appearance133
    Me.UltraLabel36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.UltraLabel36.Location = New System.Drawing.Point(10, 41)
    Me.UltraLabel36.Name = "UltraLabel36"
    Me.UltraLabel36.Size = New System.Drawing.Size(96, 23)
    Me.UltraLabel36.TabIndex = 59
    Me.UltraLabel36.Text = "Услуга 0% :"
    '
    'txt_DDV18
    '
    Me.txt_DDV18.FormatString = ""
    Me.txt_DDV18.Location = New System.Drawing.Point(174, 407)
    Me.txt_DDV18.MaskInput = "-nnn,nnn,nnn"
    Me.txt_DDV18.Name = "txt_DDV18"
    Me.txt_DDV18.Nullable = True
    Me.txt_DDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_DDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_DDV18.Size = New System.Drawing.Size(100, 24)
    Me.txt_DDV18.TabIndex = 22
    '
    'txt_DDV_5
    '
    Me.txt_DDV_5.FormatString = ""
    Me.txt_DDV_5.Location = New System.Drawing.Point(174, 347)
    Me.txt_DDV_5.MaskInput = "-nnn,nnn,nnn"
    Me.txt_DDV_5.Name = "txt_DDV_5"
    Me.txt_DDV_5.Nullable = True
    Me.txt_DDV_5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_DDV_5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_DDV_5.Size = New System.Drawing.Size(100, 24)
    Me.txt_DDV_5.TabIndex = 16
    '
    'txt_rokplacanje
    '
    Me.txt_rokplacanje.AlwaysInEditMode = True
    Me.txt_rokplacanje.FormatString = ""
    Me.txt_rokplacanje.Location = New System.Drawing.Point(328, 226)
    Me.txt_rokplacanje.MaskInput = "nnn"
    Me.txt_rokplacanje.Name = "txt_rokplacanje"
    Me.txt_rokplacanje.Nullable = True
    Me.txt_rokplacanje.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_rokplacanje.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_rokplacanje.Size = New System.Drawing.Size(39, 24)
    Me.txt_rokplacanje.TabIndex = 8
    Me.txt_rokplacanje.Value = 21.0R
    '
    'txt_IznosFaktura
    '
    Me.txt_IznosFaktura.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txt_IznosFaktura.FormatString = ""
    Me.txt_IznosFaktura.Location = New System.Drawing.Point(175, 286)
    Me.txt_IznosFaktura.MaskInput = "-nnn,nnn,nnn"
    Me.txt_IznosFaktura.Name = "txt_IznosFaktura"
    Me.txt_IznosFaktura.Nullable = True
    Me.txt_IznosFaktura.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_IznosFaktura.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_IznosFaktura.Size = New System.Drawing.Size(100, 24)
    Me.txt_IznosFaktura.TabIndex = 12
    '
    'txt_brdok
    '
    Me.txt_brdok.Location = New System.Drawing.Point(679, 226)
    Me.txt_brdok.Name = "txt_brdok"
    Me.txt_brdok.ReadOnly = True
    Me.txt_brdok.Size = New System.Drawing.Size(58, 24)
    Me.txt_brdok.TabIndex = 4
    Me.txt_brdok.TabStop = False
    '
    'cmb_ProdMesto
    '
    EditorButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    EditorButton5.Text = "X"
    Me.cmb_ProdMesto.ButtonsRight.Add(EditorButton5)
    Appearance200.BackColor = System.Drawing.SystemColors.Window
    Appearance200.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Appearance200.TextHAlignAsString = "Center"
    Me.cmb_ProdMesto.DisplayLayout.Appearance = Appearance200
    Me.cmb_ProdMesto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_ProdMesto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance201.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance201.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance201.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance201.BorderColor = System.Drawing.SystemColors.Window
    Appearance201.TextHAlignAsString = "Right"
    Me.cmb_ProdMesto.DisplayLayout.GroupByBox.Appearance = Appearance201
    Appearance202.ForeColor = System.Drawing.SystemColors.GrayText
    Appearance202.TextHAlignAsString = "Right"
    Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance202
    Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance203.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance203.BackColor2 = System.Drawing.SystemColors.Control
    Appearance203.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance203.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_ProdMesto.DisplayLayout.GroupByBox.PromptAppearance = Appearance203
    Me.cmb_ProdMesto.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_ProdMesto.DisplayLayout.MaxRowScrollRegions = 1
    Appearance204.BackColor = System.Drawing.SystemColors.Window
    Appearance204.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_ProdMesto.DisplayLayout.Override.ActiveCellAppearance = Appearance204
    Appearance205.BackColor = System.Drawing.SystemColors.Highlight
    Appearance205.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_ProdMesto.DisplayLayout.Override.ActiveRowAppearance = Appearance205
    Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance206.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_ProdMesto.DisplayLayout.Override.CardAreaAppearance = Appearance206
    Appearance207.BorderColor = System.Drawing.Color.Silver
    Appearance207.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_ProdMesto.DisplayLayout.Override.CellAppearance = Appearance207
    Me.cmb_ProdMesto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_ProdMesto.DisplayLayout.Override.CellPadding = 0
    Appearance208.BackColor = System.Drawing.SystemColors.Control
    Appearance208.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance208.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance208.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance208.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_ProdMesto.DisplayLayout.Override.GroupByRowAppearance = Appearance208
    Me.cmb_ProdMesto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_ProdMesto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance209.BackColor = System.Drawing.SystemColors.Window
    Appearance209.BorderColor = System.Drawing.Color.Silver
    Me.cmb_ProdMesto.DisplayLayout.Override.RowAppearance = Appearance209
    Me.cmb_ProdMesto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance210.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_ProdMesto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance210
    Me.cmb_ProdMesto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_ProdMesto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_ProdMesto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_ProdMesto.Location = New System.Drawing.Point(176, 74)
    Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
    Me.cmb_ProdMesto.Size = New System.Drawing.Size(510, 25)
    Me.cmb_ProdMesto.TabIndex = 2
    '
    'cmb_data
    '
    Me.cmb_data.DateTime = New Date(2014, 2, 23, 0, 0, 0, 0)
    Me.cmb_data.Location = New System.Drawing.Point(176, 226)
    Me.cmb_data.MaskInput = "{date}"
    Me.cmb_data.Name = "cmb_data"
    Me.cmb_data.Size = New System.Drawing.Size(100, 24)
    Me.cmb_data.TabIndex = 7
    Me.cmb_data.Value = New Date(2014, 2, 23, 0, 0, 0, 0)
    '
    'cmb_Kupuvac
    '
    EditorButton6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    EditorButton6.Text = "X"
    Me.cmb_Kupuvac.ButtonsRight.Add(EditorButton6)
    Appearance136.BackColor = System.Drawing.SystemColors.Window
    Appearance136.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.cmb_Kupuvac.DisplayLayout.Appearance = Appearance136
    Me.cmb_Kupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_Kupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance137.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance137.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance137.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance137.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_Kupuvac.DisplayLayout.GroupByBox.Appearance = Appearance137
    Appearance138.ForeColor = System.Drawing.SystemColors.GrayText
    Appearance138.TextHAlignAsString = "Right"
    Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance138
    Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance139.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance139.BackColor2 = System.Drawing.SystemColors.Control
    Appearance139.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance139.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_Kupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance139
    Me.cmb_Kupuvac.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_Kupuvac.DisplayLayout.MaxRowScrollRegions = 1
    Appearance140.BackColor = System.Drawing.SystemColors.Window
    Appearance140.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_Kupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance140
    Appearance141.BackColor = System.Drawing.SystemColors.Highlight
    Appearance141.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_Kupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance141
    Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance142.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_Kupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance142
    Appearance143.BorderColor = System.Drawing.Color.Silver
    Appearance143.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_Kupuvac.DisplayLayout.Override.CellAppearance = Appearance143
    Me.cmb_Kupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_Kupuvac.DisplayLayout.Override.CellPadding = 0
    Appearance144.BackColor = System.Drawing.SystemColors.Control
    Appearance144.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance144.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance144.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance144.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_Kupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance144
    Me.cmb_Kupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_Kupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance145.BackColor = System.Drawing.SystemColors.Window
    Appearance145.BorderColor = System.Drawing.Color.Silver
    Me.cmb_Kupuvac.DisplayLayout.Override.RowAppearance = Appearance145
    Me.cmb_Kupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance146.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_Kupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance146
    Me.cmb_Kupuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_Kupuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_Kupuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_Kupuvac.Location = New System.Drawing.Point(176, 165)
    Me.cmb_Kupuvac.Name = "cmb_Kupuvac"
    Me.cmb_Kupuvac.Size = New System.Drawing.Size(509, 25)
    Me.cmb_Kupuvac.TabIndex = 5
    '
    'UltraLabel10
    '
    Appearance147.TextHAlignAsString = "Right"
    Me.UltraLabel10.Appearance = Appearance147
    Me.UltraLabel10.Location = New System.Drawing.Point(21, 379)
    Me.UltraLabel10.Name = "UltraLabel10"
    Me.UltraLabel10.Size = New System.Drawing.Size(147, 23)
    Me.UltraLabel10.TabIndex = 134
    Me.UltraLabel10.Text = "Износ на ДДВ 10 % :"
    '
    'UltraLabel16
    '
    Appearance148.TextHAlignAsString = "Center"
    Me.UltraLabel16.Appearance = Appearance148
    Me.UltraLabel16.Location = New System.Drawing.Point(280, 379)
    Me.UltraLabel16.Name = "UltraLabel16"
    Me.UltraLabel16.Size = New System.Drawing.Size(66, 23)
    Me.UltraLabel16.TabIndex = 136
    Me.UltraLabel16.Text = "[ 230010 ]"
    '
    'UltraLabel21
    '
    Me.UltraLabel21.Location = New System.Drawing.Point(281, 290)
    Me.UltraLabel21.Name = "UltraLabel21"
    Me.UltraLabel21.Size = New System.Drawing.Size(66, 23)
    Me.UltraLabel21.TabIndex = 129
    Me.UltraLabel21.Text = "[ 120xxx ]"
    '
    'UltraLabel15
    '
    Appearance149.TextHAlignAsString = "Center"
    Me.UltraLabel15.Appearance = Appearance149
    Me.UltraLabel15.Location = New System.Drawing.Point(280, 350)
    Me.UltraLabel15.Name = "UltraLabel15"
    Me.UltraLabel15.Size = New System.Drawing.Size(66, 23)
    Me.UltraLabel15.TabIndex = 130
    Me.UltraLabel15.Text = "[ 230005 ]"
    '
    'UltraLabel9
    '
    Appearance150.TextHAlignAsString = "Right"
    Me.UltraLabel9.Appearance = Appearance150
    Me.UltraLabel9.Location = New System.Drawing.Point(21, 350)
    Me.UltraLabel9.Name = "UltraLabel9"
    Me.UltraLabel9.Size = New System.Drawing.Size(147, 23)
    Me.UltraLabel9.TabIndex = 132
    Me.UltraLabel9.Text = "Износ на  ДДВ  5 % :"
    '
    'UltraLabel8
    '
    Appearance151.TextHAlignAsString = "Right"
    Me.UltraLabel8.Appearance = Appearance151
    Me.UltraLabel8.Location = New System.Drawing.Point(22, 290)
    Me.UltraLabel8.Name = "UltraLabel8"
    Me.UltraLabel8.Size = New System.Drawing.Size(147, 23)
    Me.UltraLabel8.TabIndex = 137
    Me.UltraLabel8.Text = "Вкупен износ  :"
    '
    'UltraLabel14
    '
    Appearance152.TextHAlignAsString = "Center"
    Me.UltraLabel14.Appearance = Appearance152
    Me.UltraLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.UltraLabel14.Location = New System.Drawing.Point(378, 230)
    Me.UltraLabel14.Name = "UltraLabel14"
    Me.UltraLabel14.Size = New System.Drawing.Size(56, 23)
    Me.UltraLabel14.TabIndex = 141
    Me.UltraLabel14.Text = "Доспева:"
    '
    'UltraLabel7
    '
    Appearance153.TextHAlignAsString = "Right"
    Me.UltraLabel7.Appearance = Appearance153
    Me.UltraLabel7.Location = New System.Drawing.Point(280, 230)
    Me.UltraLabel7.Name = "UltraLabel7"
    Me.UltraLabel7.Size = New System.Drawing.Size(42, 24)
    Me.UltraLabel7.TabIndex = 142
    Me.UltraLabel7.Text = "Рок  :"
    '
    'UltraLabel5
    '
    Appearance154.TextHAlignAsString = "Right"
    Me.UltraLabel5.Appearance = Appearance154
    Me.UltraLabel5.Location = New System.Drawing.Point(79, 230)
    Me.UltraLabel5.Name = "UltraLabel5"
    Me.UltraLabel5.Size = New System.Drawing.Size(91, 23)
    Me.UltraLabel5.TabIndex = 143
    Me.UltraLabel5.Text = "Датум :"
    '
    'UltraLabel6
    '
    Appearance155.TextHAlignAsString = "Left"
    Me.UltraLabel6.Appearance = Appearance155
    Me.UltraLabel6.Location = New System.Drawing.Point(548, 228)
    Me.UltraLabel6.Name = "UltraLabel6"
    Me.UltraLabel6.Size = New System.Drawing.Size(125, 23)
    Me.UltraLabel6.TabIndex = 138
    Me.UltraLabel6.Text = "Број на документ :"
    '
    'UltraLabel4
    '
    Appearance110.TextHAlignAsString = "Right"
    Me.UltraLabel4.Appearance = Appearance110
    Me.UltraLabel4.Location = New System.Drawing.Point(29, 170)
    Me.UltraLabel4.Name = "UltraLabel4"
    Me.UltraLabel4.Size = New System.Drawing.Size(141, 23)
    Me.UltraLabel4.TabIndex = 139
    Me.UltraLabel4.Text = "Купувач :"
    '
    'lbl_ProdMesto
    '
    Appearance111.TextHAlignAsString = "Right"
    Me.lbl_ProdMesto.Appearance = Appearance111
    Me.lbl_ProdMesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.lbl_ProdMesto.Location = New System.Drawing.Point(29, 79)
    Me.lbl_ProdMesto.Name = "lbl_ProdMesto"
    Me.lbl_ProdMesto.Size = New System.Drawing.Size(141, 23)
    Me.lbl_ProdMesto.TabIndex = 140
    Me.lbl_ProdMesto.Text = "Продажно место :"
    '
    'UltraLabel3
    '
    Appearance112.TextHAlignAsString = "Right"
    Me.UltraLabel3.Appearance = Appearance112
    Me.UltraLabel3.Location = New System.Drawing.Point(29, 110)
    Me.UltraLabel3.Name = "UltraLabel3"
    Me.UltraLabel3.Size = New System.Drawing.Size(141, 23)
    Me.UltraLabel3.TabIndex = 133
    Me.UltraLabel3.Text = "Врста на Документ :"
    '
    'UltraLabel18
    '
    Appearance113.TextHAlignAsString = "Right"
    Me.UltraLabel18.Appearance = Appearance113
    Me.UltraLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.UltraLabel18.Location = New System.Drawing.Point(353, 292)
    Me.UltraLabel18.Name = "UltraLabel18"
    Me.UltraLabel18.Size = New System.Drawing.Size(117, 23)
    Me.UltraLabel18.TabIndex = 144
    Me.UltraLabel18.Text = "Прод. вред. без ДДВ "
    '
    'txt_ProdVredBezDDV18
    '
    Me.txt_ProdVredBezDDV18.FormatString = ""
    Me.txt_ProdVredBezDDV18.Location = New System.Drawing.Point(350, 406)
    Me.txt_ProdVredBezDDV18.MaskInput = "-nnn,nnn,nnn"
    Me.txt_ProdVredBezDDV18.Name = "txt_ProdVredBezDDV18"
    Me.txt_ProdVredBezDDV18.Nullable = True
    Me.txt_ProdVredBezDDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_ProdVredBezDDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_ProdVredBezDDV18.Size = New System.Drawing.Size(119, 24)
    Me.txt_ProdVredBezDDV18.TabIndex = 23
    '
    'cmb_DataDo
    '
    Me.cmb_DataDo.DateTime = New Date(2014, 2, 23, 0, 0, 0, 0)
    Me.cmb_DataDo.Location = New System.Drawing.Point(440, 226)
    Me.cmb_DataDo.MaskInput = "{date}"
    Me.cmb_DataDo.Name = "cmb_DataDo"
    Me.cmb_DataDo.Size = New System.Drawing.Size(102, 24)
    Me.cmb_DataDo.TabIndex = 9
    Me.cmb_DataDo.Value = New Date(2014, 2, 23, 0, 0, 0, 0)
    '
    'UltraLabel13
    '
    Appearance114.TextHAlignAsString = "Right"
    Me.UltraLabel13.Appearance = Appearance114
    Me.UltraLabel13.Location = New System.Drawing.Point(53, 260)
    Me.UltraLabel13.Name = "UltraLabel13"
    Me.UltraLabel13.Size = New System.Drawing.Size(117, 23)
    Me.UltraLabel13.TabIndex = 138
    Me.UltraLabel13.Text = "Број на фактура :"
    '
    'txt_BrFakt
    '
    Me.txt_BrFakt.Location = New System.Drawing.Point(176, 256)
    Me.txt_BrFakt.Name = "txt_BrFakt"
    Me.txt_BrFakt.Size = New System.Drawing.Size(147, 24)
    Me.txt_BrFakt.TabIndex = 10
    '
    'cmb_7_5
    '
    EditorButton7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    EditorButton7.Text = "X"
    Me.cmb_7_5.ButtonsRight.Add(EditorButton7)
    Appearance211.BackColor = System.Drawing.SystemColors.Window
    Appearance211.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Appearance211.TextHAlignAsString = "Right"
    Me.cmb_7_5.DisplayLayout.Appearance = Appearance211
    Me.cmb_7_5.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_7_5.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance212.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance212.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance212.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance212.BorderColor = System.Drawing.SystemColors.Window
    Appearance212.TextHAlignAsString = "Right"
    Me.cmb_7_5.DisplayLayout.GroupByBox.Appearance = Appearance212
    Appearance213.ForeColor = System.Drawing.SystemColors.GrayText
    Appearance213.TextHAlignAsString = "Right"
    Me.cmb_7_5.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance213
    Me.cmb_7_5.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance214.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance214.BackColor2 = System.Drawing.SystemColors.Control
    Appearance214.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance214.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_7_5.DisplayLayout.GroupByBox.PromptAppearance = Appearance214
    Me.cmb_7_5.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_7_5.DisplayLayout.MaxRowScrollRegions = 1
    Appearance215.BackColor = System.Drawing.SystemColors.Window
    Appearance215.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_7_5.DisplayLayout.Override.ActiveCellAppearance = Appearance215
    Appearance216.BackColor = System.Drawing.SystemColors.Highlight
    Appearance216.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_7_5.DisplayLayout.Override.ActiveRowAppearance = Appearance216
    Me.cmb_7_5.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_7_5.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance217.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_7_5.DisplayLayout.Override.CardAreaAppearance = Appearance217
    Appearance218.BorderColor = System.Drawing.Color.Silver
    Appearance218.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_7_5.DisplayLayout.Override.CellAppearance = Appearance218
    Me.cmb_7_5.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_7_5.DisplayLayout.Override.CellPadding = 0
    Appearance219.BackColor = System.Drawing.SystemColors.Control
    Appearance219.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance219.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance219.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance219.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_7_5.DisplayLayout.Override.GroupByRowAppearance = Appearance219
    Me.cmb_7_5.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_7_5.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance220.BackColor = System.Drawing.SystemColors.Window
    Appearance220.BorderColor = System.Drawing.Color.Silver
    Me.cmb_7_5.DisplayLayout.Override.RowAppearance = Appearance220
    Me.cmb_7_5.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance221.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_7_5.DisplayLayout.Override.TemplateAddRowAppearance = Appearance221
    Me.cmb_7_5.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_7_5.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_7_5.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_7_5.Location = New System.Drawing.Point(475, 346)
    Me.cmb_7_5.Name = "cmb_7_5"
    Me.cmb_7_5.Size = New System.Drawing.Size(380, 25)
    Me.cmb_7_5.TabIndex = 18
    '
    'cmb_7_10
    '
    EditorButton8.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    EditorButton8.Text = "X"
    Me.cmb_7_10.ButtonsRight.Add(EditorButton8)
    Appearance222.BackColor = System.Drawing.SystemColors.Window
    Appearance222.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Appearance222.TextHAlignAsString = "Left"
    Me.cmb_7_10.DisplayLayout.Appearance = Appearance222
    Me.cmb_7_10.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_7_10.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance223.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance223.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance223.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance223.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_7_10.DisplayLayout.GroupByBox.Appearance = Appearance223
    Appearance224.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_7_10.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance224
    Me.cmb_7_10.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance225.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance225.BackColor2 = System.Drawing.SystemColors.Control
    Appearance225.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance225.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_7_10.DisplayLayout.GroupByBox.PromptAppearance = Appearance225
    Me.cmb_7_10.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_7_10.DisplayLayout.MaxRowScrollRegions = 1
    Appearance226.BackColor = System.Drawing.SystemColors.Window
    Appearance226.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_7_10.DisplayLayout.Override.ActiveCellAppearance = Appearance226
    Appearance227.BackColor = System.Drawing.SystemColors.Highlight
    Appearance227.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_7_10.DisplayLayout.Override.ActiveRowAppearance = Appearance227
    Me.cmb_7_10.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_7_10.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance228.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_7_10.DisplayLayout.Override.CardAreaAppearance = Appearance228
    Appearance229.BorderColor = System.Drawing.Color.Silver
    Appearance229.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_7_10.DisplayLayout.Override.CellAppearance = Appearance229
    Me.cmb_7_10.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_7_10.DisplayLayout.Override.CellPadding = 0
    Appearance230.BackColor = System.Drawing.SystemColors.Control
    Appearance230.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance230.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance230.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance230.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_7_10.DisplayLayout.Override.GroupByRowAppearance = Appearance230
    Me.cmb_7_10.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_7_10.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance231.BackColor = System.Drawing.SystemColors.Window
    Appearance231.BorderColor = System.Drawing.Color.Silver
    Me.cmb_7_10.DisplayLayout.Override.RowAppearance = Appearance231
    Me.cmb_7_10.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance232.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_7_10.DisplayLayout.Override.TemplateAddRowAppearance = Appearance232
    Me.cmb_7_10.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_7_10.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_7_10.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_7_10.Location = New System.Drawing.Point(475, 376)
    Me.cmb_7_10.Name = "cmb_7_10"
    Me.cmb_7_10.Size = New System.Drawing.Size(380, 25)
    Me.cmb_7_10.TabIndex = 21
    '
    'UltraLabel24
    '
    Appearance109.TextHAlignAsString = "Left"
    Me.UltraLabel24.Appearance = Appearance109
    Me.UltraLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.UltraLabel24.Location = New System.Drawing.Point(31, 12)
    Me.UltraLabel24.Name = "UltraLabel24"
    Me.UltraLabel24.Size = New System.Drawing.Size(201, 23)
    Me.UltraLabel24.TabIndex = 140
    Me.UltraLabel24.Text = "Фактура за извршени услуги :"
    '
    'chk_Usluga
    '
    Me.chk_Usluga.Location = New System.Drawing.Point(238, 12)
    Me.chk_Usluga.Name = "chk_Usluga"
    Me.chk_Usluga.Size = New System.Drawing.Size(28, 20)
    Me.chk_Usluga.TabIndex = 0
    '
    'UltraLabel25
    '
    Me.UltraLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.UltraLabel25.Location = New System.Drawing.Point(272, 12)
    Me.UltraLabel25.Name = "UltraLabel25"
    Me.UltraLabel25.Size = New System.Drawing.Size(465, 23)
    Me.UltraLabel25.TabIndex = 140
    Me.UltraLabel25.Text = "Селектирјте само ако изгответе фактура за извршени услуги"
    '
    'cmb_vrsta_Dok
    '
    ValueListItem1.DataValue = "663550"
    ValueListItem1.DisplayText = "Излезна Фактура "
    ValueListItem2.DataValue = "663551"
    ValueListItem2.DisplayText = "Излезна Фактура Без ЗАЛИХА"
    ValueListItem3.DataValue = "663552"
    ValueListItem3.DisplayText = "Сторно Излезна Фактура"
    Me.cmb_vrsta_Dok.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
    Me.cmb_vrsta_Dok.Location = New System.Drawing.Point(176, 104)
    Me.cmb_vrsta_Dok.Name = "cmb_vrsta_Dok"
    Me.cmb_vrsta_Dok.Size = New System.Drawing.Size(509, 24)
    Me.cmb_vrsta_Dok.TabIndex = 3
    '
    'UltraLabel22
    '
    Appearance123.TextHAlignAsString = "Right"
    Me.UltraLabel22.Appearance = Appearance123
    Me.UltraLabel22.Location = New System.Drawing.Point(29, 141)
    Me.UltraLabel22.Name = "UltraLabel22"
    Me.UltraLabel22.Size = New System.Drawing.Size(141, 23)
    Me.UltraLabel22.TabIndex = 133
    Me.UltraLabel22.Text = "Конто Аналитика :"
    '
    'cmb_analitika
    '
    EditorButton9.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    EditorButton9.Text = "X"
    Me.cmb_analitika.ButtonsRight.Add(EditorButton9)
    Appearance156.BackColor = System.Drawing.SystemColors.Window
    Appearance156.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Appearance156.TextHAlignAsString = "Right"
    Me.cmb_analitika.DisplayLayout.Appearance = Appearance156
    Me.cmb_analitika.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_analitika.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance157.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance157.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance157.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance157.BorderColor = System.Drawing.SystemColors.Window
    Appearance157.TextHAlignAsString = "Left"
    Me.cmb_analitika.DisplayLayout.GroupByBox.Appearance = Appearance157
    Appearance158.ForeColor = System.Drawing.SystemColors.GrayText
    Appearance158.TextHAlignAsString = "Right"
    Me.cmb_analitika.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance158
    Me.cmb_analitika.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance159.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance159.BackColor2 = System.Drawing.SystemColors.Control
    Appearance159.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance159.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_analitika.DisplayLayout.GroupByBox.PromptAppearance = Appearance159
    Me.cmb_analitika.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_analitika.DisplayLayout.MaxRowScrollRegions = 1
    Appearance160.BackColor = System.Drawing.SystemColors.Window
    Appearance160.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_analitika.DisplayLayout.Override.ActiveCellAppearance = Appearance160
    Appearance161.BackColor = System.Drawing.SystemColors.Highlight
    Appearance161.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_analitika.DisplayLayout.Override.ActiveRowAppearance = Appearance161
    Me.cmb_analitika.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_analitika.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance162.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_analitika.DisplayLayout.Override.CardAreaAppearance = Appearance162
    Appearance163.BorderColor = System.Drawing.Color.Silver
    Appearance163.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_analitika.DisplayLayout.Override.CellAppearance = Appearance163
    Me.cmb_analitika.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_analitika.DisplayLayout.Override.CellPadding = 0
    Appearance164.BackColor = System.Drawing.SystemColors.Control
    Appearance164.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance164.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance164.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance164.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_analitika.DisplayLayout.Override.GroupByRowAppearance = Appearance164
    Me.cmb_analitika.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_analitika.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance165.BackColor = System.Drawing.SystemColors.Window
    Appearance165.BorderColor = System.Drawing.Color.Silver
    Me.cmb_analitika.DisplayLayout.Override.RowAppearance = Appearance165
    Me.cmb_analitika.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance166.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_analitika.DisplayLayout.Override.TemplateAddRowAppearance = Appearance166
    Me.cmb_analitika.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_analitika.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_analitika.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_analitika.Location = New System.Drawing.Point(175, 134)
    Me.cmb_analitika.Name = "cmb_analitika"
    Me.cmb_analitika.Size = New System.Drawing.Size(510, 25)
    Me.cmb_analitika.TabIndex = 4
    '
    'txt_Opis
    '
    Me.txt_Opis.Location = New System.Drawing.Point(176, 196)
    Me.txt_Opis.Name = "txt_Opis"
    Me.txt_Opis.Size = New System.Drawing.Size(366, 24)
    Me.txt_Opis.TabIndex = 6
    '
    'UltraLabel29
    '
    Appearance167.TextHAlignAsString = "Right"
    Me.UltraLabel29.Appearance = Appearance167
    Me.UltraLabel29.Location = New System.Drawing.Point(29, 196)
    Me.UltraLabel29.Name = "UltraLabel29"
    Me.UltraLabel29.Size = New System.Drawing.Size(141, 23)
    Me.UltraLabel29.TabIndex = 139
    Me.UltraLabel29.Text = "Опис :"
    '
    'chk_multiOE
    '
    Me.chk_multiOE.Location = New System.Drawing.Point(238, 41)
    Me.chk_multiOE.Name = "chk_multiOE"
    Me.chk_multiOE.Size = New System.Drawing.Size(28, 20)
    Me.chk_multiOE.TabIndex = 1
    '
    'UltraLabel30
    '
    Me.UltraLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.UltraLabel30.Location = New System.Drawing.Point(272, 41)
    Me.UltraLabel30.Name = "UltraLabel30"
    Me.UltraLabel30.Size = New System.Drawing.Size(599, 20)
    Me.UltraLabel30.TabIndex = 149
    Me.UltraLabel30.Text = "Селектирјте само ако Артиклите се издадени од повеќе Организациони Единици"
    '
    'UltraLabel32
    '
    Me.UltraLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.UltraLabel32.Location = New System.Drawing.Point(31, 41)
    Me.UltraLabel32.Name = "UltraLabel32"
    Me.UltraLabel32.Size = New System.Drawing.Size(201, 23)
    Me.UltraLabel32.TabIndex = 148
    Me.UltraLabel32.Text = "Фактура од повеќе Орг. Един. :"
    '
    'UltraLabel31
    '
    Appearance168.TextHAlignAsString = "Right"
    Me.UltraLabel31.Appearance = Appearance168
    Me.UltraLabel31.Location = New System.Drawing.Point(429, 260)
    Me.UltraLabel31.Name = "UltraLabel31"
    Me.UltraLabel31.Size = New System.Drawing.Size(117, 23)
    Me.UltraLabel31.TabIndex = 138
    Me.UltraLabel31.Text = "Архивски Бр :"
    '
    'txt_arhiv
    '
    Me.txt_arhiv.Location = New System.Drawing.Point(552, 256)
    Me.txt_arhiv.Name = "txt_arhiv"
    Me.txt_arhiv.Size = New System.Drawing.Size(186, 24)
    Me.txt_arhiv.TabIndex = 11
    '
    'UltraLabel11
    '
    Appearance169.TextHAlignAsString = "Center"
    Me.UltraLabel11.Appearance = Appearance169
    Me.UltraLabel11.Location = New System.Drawing.Point(280, 409)
    Me.UltraLabel11.Name = "UltraLabel11"
    Me.UltraLabel11.Size = New System.Drawing.Size(66, 23)
    Me.UltraLabel11.TabIndex = 136
    Me.UltraLabel11.Text = "[ 230018 ]"
    '
    'UltraLabel33
    '
    Appearance170.TextHAlignAsString = "Right"
    Me.UltraLabel33.Appearance = Appearance170
    Me.UltraLabel33.Location = New System.Drawing.Point(21, 409)
    Me.UltraLabel33.Name = "UltraLabel33"
    Me.UltraLabel33.Size = New System.Drawing.Size(147, 23)
    Me.UltraLabel33.TabIndex = 134
    Me.UltraLabel33.Text = "Износ на ДДВ 18 % :"
    '
    'cmb_7_18
    '
    EditorButton10.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    EditorButton10.Text = "X"
    Me.cmb_7_18.ButtonsRight.Add(EditorButton10)
    Appearance171.BackColor = System.Drawing.SystemColors.Window
    Appearance171.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Appearance171.TextHAlignAsString = "Left"
    Me.cmb_7_18.DisplayLayout.Appearance = Appearance171
    Me.cmb_7_18.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_7_18.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance172.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance172.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance172.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance172.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_7_18.DisplayLayout.GroupByBox.Appearance = Appearance172
    Appearance173.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_7_18.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance173
    Me.cmb_7_18.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance174.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance174.BackColor2 = System.Drawing.SystemColors.Control
    Appearance174.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance174.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_7_18.DisplayLayout.GroupByBox.PromptAppearance = Appearance174
    Me.cmb_7_18.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_7_18.DisplayLayout.MaxRowScrollRegions = 1
    Appearance175.BackColor = System.Drawing.SystemColors.Window
    Appearance175.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_7_18.DisplayLayout.Override.ActiveCellAppearance = Appearance175
    Appearance176.BackColor = System.Drawing.SystemColors.Highlight
    Appearance176.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_7_18.DisplayLayout.Override.ActiveRowAppearance = Appearance176
    Me.cmb_7_18.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_7_18.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance177.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_7_18.DisplayLayout.Override.CardAreaAppearance = Appearance177
    Appearance178.BorderColor = System.Drawing.Color.Silver
    Appearance178.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_7_18.DisplayLayout.Override.CellAppearance = Appearance178
    Me.cmb_7_18.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_7_18.DisplayLayout.Override.CellPadding = 0
    Appearance179.BackColor = System.Drawing.SystemColors.Control
    Appearance179.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance179.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance179.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance179.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_7_18.DisplayLayout.Override.GroupByRowAppearance = Appearance179
    Me.cmb_7_18.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_7_18.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance180.BackColor = System.Drawing.SystemColors.Window
    Appearance180.BorderColor = System.Drawing.Color.Silver
    Me.cmb_7_18.DisplayLayout.Override.RowAppearance = Appearance180
    Me.cmb_7_18.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance181.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_7_18.DisplayLayout.Override.TemplateAddRowAppearance = Appearance181
    Me.cmb_7_18.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_7_18.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_7_18.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_7_18.Location = New System.Drawing.Point(475, 406)
    Me.cmb_7_18.Name = "cmb_7_18"
    Me.cmb_7_18.Size = New System.Drawing.Size(380, 25)
    Me.cmb_7_18.TabIndex = 24
    '
    'txt_DDV_10
    '
    Me.txt_DDV_10.FormatString = ""
    Me.txt_DDV_10.Location = New System.Drawing.Point(174, 377)
    Me.txt_DDV_10.MaskInput = "-nnn,nnn,nnn"
    Me.txt_DDV_10.Name = "txt_DDV_10"
    Me.txt_DDV_10.Nullable = True
    Me.txt_DDV_10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_DDV_10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_DDV_10.Size = New System.Drawing.Size(100, 24)
    Me.txt_DDV_10.TabIndex = 19
    '
    'txt_ProdVredBezDDV10
    '
    Me.txt_ProdVredBezDDV10.FormatString = ""
    Me.txt_ProdVredBezDDV10.Location = New System.Drawing.Point(350, 377)
    Me.txt_ProdVredBezDDV10.MaskInput = "-nnn,nnn,nnn"
    Me.txt_ProdVredBezDDV10.Name = "txt_ProdVredBezDDV10"
    Me.txt_ProdVredBezDDV10.Nullable = True
    Me.txt_ProdVredBezDDV10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_ProdVredBezDDV10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_ProdVredBezDDV10.Size = New System.Drawing.Size(119, 24)
    Me.txt_ProdVredBezDDV10.TabIndex = 20
    '
    'UltraLabel34
    '
    Appearance182.TextHAlignAsString = "Right"
    Me.UltraLabel34.Appearance = Appearance182
    Me.UltraLabel34.Location = New System.Drawing.Point(22, 319)
    Me.UltraLabel34.Name = "UltraLabel34"
    Me.UltraLabel34.Size = New System.Drawing.Size(147, 23)
    Me.UltraLabel34.TabIndex = 132
    Me.UltraLabel34.Text = "Износ на  ДДВ  0 % :"
    '
    'UltraLabel35
    '
    Appearance183.TextHAlignAsString = "Center"
    Me.UltraLabel35.Appearance = Appearance183
    Me.UltraLabel35.Location = New System.Drawing.Point(281, 319)
    Me.UltraLabel35.Name = "UltraLabel35"
    Me.UltraLabel35.Size = New System.Drawing.Size(66, 23)
    Me.UltraLabel35.TabIndex = 130
    Me.UltraLabel35.Text = "[ 230000 ]"
    '
    'cmb_7_0
    '
    EditorButton11.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
    EditorButton11.Text = "X"
    Me.cmb_7_0.ButtonsRight.Add(EditorButton11)
    Appearance184.BackColor = System.Drawing.SystemColors.Window
    Appearance184.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Appearance184.TextHAlignAsString = "Right"
    Me.cmb_7_0.DisplayLayout.Appearance = Appearance184
    Me.cmb_7_0.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.cmb_7_0.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance185.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance185.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance185.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance185.BorderColor = System.Drawing.SystemColors.Window
    Appearance185.TextHAlignAsString = "Right"
    Me.cmb_7_0.DisplayLayout.GroupByBox.Appearance = Appearance185
    Appearance186.ForeColor = System.Drawing.SystemColors.GrayText
    Appearance186.TextHAlignAsString = "Right"
    Me.cmb_7_0.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance186
    Me.cmb_7_0.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance187.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance187.BackColor2 = System.Drawing.SystemColors.Control
    Appearance187.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance187.ForeColor = System.Drawing.SystemColors.GrayText
    Me.cmb_7_0.DisplayLayout.GroupByBox.PromptAppearance = Appearance187
    Me.cmb_7_0.DisplayLayout.MaxColScrollRegions = 1
    Me.cmb_7_0.DisplayLayout.MaxRowScrollRegions = 1
    Appearance188.BackColor = System.Drawing.SystemColors.Window
    Appearance188.ForeColor = System.Drawing.SystemColors.ControlText
    Me.cmb_7_0.DisplayLayout.Override.ActiveCellAppearance = Appearance188
    Appearance189.BackColor = System.Drawing.SystemColors.Highlight
    Appearance189.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.cmb_7_0.DisplayLayout.Override.ActiveRowAppearance = Appearance189
    Me.cmb_7_0.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.cmb_7_0.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance190.BackColor = System.Drawing.SystemColors.Window
    Me.cmb_7_0.DisplayLayout.Override.CardAreaAppearance = Appearance190
    Appearance191.BorderColor = System.Drawing.Color.Silver
    Appearance191.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.cmb_7_0.DisplayLayout.Override.CellAppearance = Appearance191
    Me.cmb_7_0.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.cmb_7_0.DisplayLayout.Override.CellPadding = 0
    Appearance192.BackColor = System.Drawing.SystemColors.Control
    Appearance192.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance192.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance192.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance192.BorderColor = System.Drawing.SystemColors.Window
    Me.cmb_7_0.DisplayLayout.Override.GroupByRowAppearance = Appearance192
    Me.cmb_7_0.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.cmb_7_0.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance193.BackColor = System.Drawing.SystemColors.Window
    Appearance193.BorderColor = System.Drawing.Color.Silver
    Me.cmb_7_0.DisplayLayout.Override.RowAppearance = Appearance193
    Me.cmb_7_0.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance194.BackColor = System.Drawing.SystemColors.ControlLight
    Me.cmb_7_0.DisplayLayout.Override.TemplateAddRowAppearance = Appearance194
    Me.cmb_7_0.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.cmb_7_0.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.cmb_7_0.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.cmb_7_0.Location = New System.Drawing.Point(476, 315)
    Me.cmb_7_0.Name = "cmb_7_0"
    Me.cmb_7_0.Size = New System.Drawing.Size(380, 25)
    Me.cmb_7_0.TabIndex = 15
    '
    'txt_DDV_0
    '
    Me.txt_DDV_0.FormatString = ""
    Me.txt_DDV_0.Location = New System.Drawing.Point(175, 316)
    Me.txt_DDV_0.MaskInput = "-nnn,nnn,nnn"
    Me.txt_DDV_0.Name = "txt_DDV_0"
    Me.txt_DDV_0.Nullable = True
    Me.txt_DDV_0.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_DDV_0.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_DDV_0.ReadOnly = True
    Me.txt_DDV_0.Size = New System.Drawing.Size(100, 24)
    Me.txt_DDV_0.TabIndex = 13
    Me.txt_DDV_0.TabStop = False
    '
    'txt_ProdVredBezDDV0
    '
    Me.txt_ProdVredBezDDV0.FormatString = ""
    Me.txt_ProdVredBezDDV0.Location = New System.Drawing.Point(351, 317)
    Me.txt_ProdVredBezDDV0.MaskInput = "-nnn,nnn,nnn"
    Me.txt_ProdVredBezDDV0.Name = "txt_ProdVredBezDDV0"
    Me.txt_ProdVredBezDDV0.Nullable = True
    Me.txt_ProdVredBezDDV0.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.txt_ProdVredBezDDV0.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.txt_ProdVredBezDDV0.Size = New System.Drawing.Size(119, 24)
    Me.txt_ProdVredBezDDV0.TabIndex = 14
    '
    'Mat_Izlezni_Fakturi_Par
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(883, 680)
    Me.ControlBox = False
    Me.Controls.Add(Me.chkbox_clen32)
    Me.Controls.Add(Me.chk_multiOE)
    Me.Controls.Add(Me.UltraLabel30)
    Me.Controls.Add(Me.UltraLabel32)
    Me.Controls.Add(Me.txt_Opis)
    Me.Controls.Add(Me.cmb_analitika)
    Me.Controls.Add(Me.cmb_vrsta_Dok)
    Me.Controls.Add(Me.chk_Usluga)
    Me.Controls.Add(Me.btn_stavki)
    Me.Controls.Add(Me.btn_Kupuvac)
    Me.Controls.Add(Me.btn_otkazi)
    Me.Controls.Add(Me.btn_prodolzi)
    Me.Controls.Add(Me.btn_ProdMesto)
    Me.Controls.Add(Me.txt_ProdVredBezDDV10)
    Me.Controls.Add(Me.txt_ProdVredBezDDV18)
    Me.Controls.Add(Me.txt_ProdVredBezDDV0)
    Me.Controls.Add(Me.txt_ProdVredBezDDV5)
    Me.Controls.Add(Me.txt_DDV_10)
    Me.Controls.Add(Me.grp_Usluga)
    Me.Controls.Add(Me.txt_DDV18)
    Me.Controls.Add(Me.txt_DDV_0)
    Me.Controls.Add(Me.txt_DDV_5)
    Me.Controls.Add(Me.txt_rokplacanje)
    Me.Controls.Add(Me.txt_IznosFaktura)
    Me.Controls.Add(Me.txt_arhiv)
    Me.Controls.Add(Me.txt_BrFakt)
    Me.Controls.Add(Me.txt_brdok)
    Me.Controls.Add(Me.cmb_ProdMesto)
    Me.Controls.Add(Me.UltraLabel18)
    Me.Controls.Add(Me.cmb_DataDo)
    Me.Controls.Add(Me.cmb_7_18)
    Me.Controls.Add(Me.cmb_data)
    Me.Controls.Add(Me.cmb_7_10)
    Me.Controls.Add(Me.cmb_7_0)
    Me.Controls.Add(Me.cmb_7_5)
    Me.Controls.Add(Me.UltraLabel33)
    Me.Controls.Add(Me.cmb_Kupuvac)
    Me.Controls.Add(Me.UltraLabel11)
    Me.Controls.Add(Me.UltraLabel10)
    Me.Controls.Add(Me.UltraLabel16)
    Me.Controls.Add(Me.UltraLabel35)
    Me.Controls.Add(Me.UltraLabel21)
    Me.Controls.Add(Me.UltraLabel34)
    Me.Controls.Add(Me.UltraLabel15)
    Me.Controls.Add(Me.UltraLabel9)
    Me.Controls.Add(Me.UltraLabel8)
    Me.Controls.Add(Me.UltraLabel14)
    Me.Controls.Add(Me.UltraLabel31)
    Me.Controls.Add(Me.UltraLabel7)
    Me.Controls.Add(Me.UltraLabel13)
    Me.Controls.Add(Me.UltraLabel5)
    Me.Controls.Add(Me.UltraLabel6)
    Me.Controls.Add(Me.UltraLabel29)
    Me.Controls.Add(Me.UltraLabel4)
    Me.Controls.Add(Me.UltraLabel25)
    Me.Controls.Add(Me.UltraLabel24)
    Me.Controls.Add(Me.lbl_ProdMesto)
    Me.Controls.Add(Me.UltraLabel22)
    Me.Controls.Add(Me.UltraLabel3)
    Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
    Me.Margin = New System.Windows.Forms.Padding(4)
    Me.Name = "Mat_Izlezni_Fakturi_Par"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Податоци на Излезна Фактура"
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
    CType(Me.cmb_7_10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chk_Usluga, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cmb_analitika, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chk_multiOE, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txt_arhiv, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cmb_7_18, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txt_DDV_10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txt_ProdVredBezDDV10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cmb_7_0, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txt_DDV_0, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txt_ProdVredBezDDV0, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
End Class
