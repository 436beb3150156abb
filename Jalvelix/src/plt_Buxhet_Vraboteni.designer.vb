<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plt_Buxhet_Vraboteni
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem89 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem92 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem93 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem96 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem97 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem98 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem99 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem43 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem44 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim ValueListItem36 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem37 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem38 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem39 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem40 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem41 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem42 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem45 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem46 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem47 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem48 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem49 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem50 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem51 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem52 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.c_nacional = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.C_pol = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.C_vidRabOdnos = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.C_Skola = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.C_funkcija = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.btn_Brisi = New Infragistics.Win.Misc.UltraButton
        Me.btn_NovUpis = New Infragistics.Win.Misc.UltraButton
        Me.btn_copy = New Infragistics.Win.Misc.UltraButton
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton
        Me.t_stazGod = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.c_dataPrest = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.c_BolDataDO = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.c_BolDataOD = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.t_StazMeseci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.c_DataVrabot = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.c_pddOrgan = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.c_VidStaz = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.c_oznakaZO = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.C_opstina = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.t_deled = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.t_deponent = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.t_email = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.t_prezime = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.t_Smetka = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.t_Tel = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel
        Me.t_RabZadaca = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.T_Mesto = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel
        Me.t_adresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.t_embg = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.t_Ime = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.T_sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.C_firma = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.C_koeficient = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.t_Uslovirab = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.t_Klasen = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.t_KomParalel = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.t_Procent = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.c_Vred_Koef = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.t_nocRabCas = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.t_nocRabotaIznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lbl_casa = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel43 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel41 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.t_odbDrugi = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.t_osiguruvanje = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.t_sudzab = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.T_sindikat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.t_Sponzorstva = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel
        Me.Btn_Drugi_Odbitoci = New Infragistics.Win.Misc.UltraButton
        Me.btn_Izmeni = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel42 = New Infragistics.Win.Misc.UltraLabel
        Me.t_casa = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel45 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel
        Me.DG = New Jalvelix.EnterAsTabDataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UltraPanel3 = New Infragistics.Win.Misc.UltraPanel
        Me.f_Cmb_Koeficient = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.f_Aktivni = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.f_prezime = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.f_Ime = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel46 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel44 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraPanel2 = New Infragistics.Win.Misc.UltraPanel
        Me.C_Vid_PromenaF1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.c_F1Datum = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        CType(Me.c_nacional, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_pol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_vidRabOdnos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Skola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_funkcija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_stazGod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_StazMeseci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_pddOrgan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_VidStaz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_oznakaZO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_opstina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_deled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_deponent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_email, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_prezime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Smetka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_RabZadaca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Mesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_adresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_embg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Ime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_koeficient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Uslovirab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Klasen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_KomParalel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Procent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.c_Vred_Koef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_nocRabCas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_nocRabotaIznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.t_odbDrugi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_osiguruvanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_sudzab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_sindikat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Sponzorstva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_casa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel3.ClientArea.SuspendLayout()
        Me.UltraPanel3.SuspendLayout()
        CType(Me.f_Cmb_Koeficient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f_Aktivni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f_prezime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f_Ime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel2.ClientArea.SuspendLayout()
        Me.UltraPanel2.SuspendLayout()
        CType(Me.C_Vid_PromenaF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'c_nacional
        '
        ValueListItem3.DataValue = "M"
        ValueListItem3.DisplayText = "Македонци"
        ValueListItem4.DataValue = "A"
        ValueListItem4.DisplayText = "Албанци"
        ValueListItem5.DataValue = "T"
        ValueListItem5.DisplayText = "Турци"
        ValueListItem6.DataValue = "V"
        ValueListItem6.DisplayText = "Власи"
        ValueListItem7.DataValue = "S"
        ValueListItem7.DisplayText = "Срби"
        ValueListItem8.DataValue = "R"
        ValueListItem8.DisplayText = "Роми"
        ValueListItem9.DataValue = "B"
        ValueListItem9.DisplayText = "Бошњаци"
        ValueListItem10.DataValue = "D"
        ValueListItem10.DisplayText = "Други"
        Me.c_nacional.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10})
        Me.c_nacional.Location = New System.Drawing.Point(857, 35)
        Me.c_nacional.Name = "c_nacional"
        Me.c_nacional.Size = New System.Drawing.Size(155, 24)
        Me.c_nacional.TabIndex = 5
        '
        'C_pol
        '
        ValueListItem25.DataValue = CType(1, Byte)
        ValueListItem25.DisplayText = "Машки"
        ValueListItem26.DataValue = CType(2, Byte)
        ValueListItem26.DisplayText = "Женски"
        Me.C_pol.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem25, ValueListItem26})
        Me.C_pol.Location = New System.Drawing.Point(856, 5)
        Me.C_pol.Name = "C_pol"
        Me.C_pol.Size = New System.Drawing.Size(154, 24)
        Me.C_pol.TabIndex = 1
        '
        'C_vidRabOdnos
        '
        ValueListItem27.DataValue = CType(1, Byte)
        ValueListItem27.DisplayText = "1 Определено работно време"
        ValueListItem28.DataValue = CType(2, Byte)
        ValueListItem28.DisplayText = "2 Неопределено работно време"
        ValueListItem89.DataValue = CType(3, Byte)
        ValueListItem89.DisplayText = "3 Апанажа"
        Me.C_vidRabOdnos.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem27, ValueListItem28, ValueListItem89})
        Me.C_vidRabOdnos.Location = New System.Drawing.Point(803, 97)
        Me.C_vidRabOdnos.Name = "C_vidRabOdnos"
        Me.C_vidRabOdnos.Size = New System.Drawing.Size(208, 24)
        Me.C_vidRabOdnos.TabIndex = 11
        '
        'C_Skola
        '
        ValueListItem92.DataValue = CType(1, Byte)
        ValueListItem92.DisplayText = "НКВ - Ниско квалификувани"
        ValueListItem93.DataValue = CType(2, Byte)
        ValueListItem93.DisplayText = "ПКВ - Полу квалификувани"
        ValueListItem96.DataValue = CType(4, Byte)
        ValueListItem96.DisplayText = "КВ - Квалификувани"
        ValueListItem97.DataValue = CType(5, Byte)
        ValueListItem97.DisplayText = "Средно"
        ValueListItem98.DataValue = CType(6, Byte)
        ValueListItem98.DisplayText = "ВКВ - Високо квалификувани"
        ValueListItem99.DataValue = CType(7, Byte)
        ValueListItem99.DisplayText = "Више"
        ValueListItem43.DataValue = CType(8, Byte)
        ValueListItem43.DisplayText = "Високо"
        ValueListItem44.DataValue = CType(9, Byte)
        ValueListItem44.DisplayText = "Магистер"
        ValueListItem29.DataValue = CType(10, Byte)
        ValueListItem29.DisplayText = "Доктор"
        Me.C_Skola.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem92, ValueListItem93, ValueListItem96, ValueListItem97, ValueListItem98, ValueListItem99, ValueListItem43, ValueListItem44, ValueListItem29})
        Me.C_Skola.Location = New System.Drawing.Point(509, 95)
        Me.C_Skola.Name = "C_Skola"
        Me.C_Skola.Size = New System.Drawing.Size(182, 24)
        Me.C_Skola.TabIndex = 10
        '
        'C_funkcija
        '
        ValueListItem30.DataValue = "R"
        ValueListItem30.DisplayText = "Работник"
        ValueListItem31.DataValue = "F"
        ValueListItem31.DisplayText = "Функионер"
        Me.C_funkcija.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem30, ValueListItem31})
        Me.C_funkcija.Location = New System.Drawing.Point(610, 5)
        Me.C_funkcija.Name = "C_funkcija"
        Me.C_funkcija.Size = New System.Drawing.Size(155, 24)
        Me.C_funkcija.TabIndex = 0
        '
        'btn_Brisi
        '
        Me.btn_Brisi.Location = New System.Drawing.Point(787, 421)
        Me.btn_Brisi.Name = "btn_Brisi"
        Me.btn_Brisi.Size = New System.Drawing.Size(92, 43)
        Me.btn_Brisi.TabIndex = 36
        Me.btn_Brisi.Text = "Бриши"
        '
        'btn_NovUpis
        '
        Me.btn_NovUpis.Location = New System.Drawing.Point(674, 421)
        Me.btn_NovUpis.Name = "btn_NovUpis"
        Me.btn_NovUpis.Size = New System.Drawing.Size(92, 43)
        Me.btn_NovUpis.TabIndex = 35
        Me.btn_NovUpis.Text = "Нов Упис"
        '
        'btn_copy
        '
        Me.btn_copy.Location = New System.Drawing.Point(561, 421)
        Me.btn_copy.Name = "btn_copy"
        Me.btn_copy.Size = New System.Drawing.Size(92, 43)
        Me.btn_copy.TabIndex = 33
        Me.btn_copy.Text = "Копирај Вработен"
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(900, 421)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(92, 43)
        Me.btn_izlez.TabIndex = 32
        Me.btn_izlez.Text = "Излез"
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(335, 421)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(92, 43)
        Me.btn_Snimi.TabIndex = 31
        Me.btn_Snimi.Text = "Сними"
        '
        't_stazGod
        '
        Me.t_stazGod.Location = New System.Drawing.Point(651, 158)
        Me.t_stazGod.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_stazGod.Name = "t_stazGod"
        Me.t_stazGod.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_stazGod.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_stazGod.Size = New System.Drawing.Size(54, 24)
        Me.t_stazGod.TabIndex = 17
        '
        'c_dataPrest
        '
        Me.c_dataPrest.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.c_dataPrest.InputMask = "{date}"
        Me.c_dataPrest.Location = New System.Drawing.Point(406, 157)
        Me.c_dataPrest.Name = "c_dataPrest"
        Me.c_dataPrest.Size = New System.Drawing.Size(95, 22)
        Me.c_dataPrest.TabIndex = 16
        Me.c_dataPrest.Text = ".."
        '
        'c_BolDataDO
        '
        Me.c_BolDataDO.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.c_BolDataDO.InputMask = "{date}"
        Me.c_BolDataDO.Location = New System.Drawing.Point(281, 336)
        Me.c_BolDataDO.Name = "c_BolDataDO"
        Me.c_BolDataDO.Size = New System.Drawing.Size(77, 22)
        Me.c_BolDataDO.TabIndex = 26
        Me.c_BolDataDO.Text = ".."
        '
        'c_BolDataOD
        '
        Me.c_BolDataOD.EditAs = CType(3, Infragistics.Win.UltraWinMaskedEdit.EditAsType)
        Me.c_BolDataOD.InputMask = "{date}"
        Me.c_BolDataOD.Location = New System.Drawing.Point(149, 336)
        Me.c_BolDataOD.Name = "c_BolDataOD"
        Me.c_BolDataOD.Size = New System.Drawing.Size(76, 22)
        Me.c_BolDataOD.TabIndex = 25
        Me.c_BolDataOD.Text = ".."
        '
        't_StazMeseci
        '
        Me.t_StazMeseci.Location = New System.Drawing.Point(837, 158)
        Me.t_StazMeseci.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_StazMeseci.Name = "t_StazMeseci"
        Me.t_StazMeseci.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_StazMeseci.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_StazMeseci.Size = New System.Drawing.Size(54, 24)
        Me.t_StazMeseci.TabIndex = 18
        '
        'c_DataVrabot
        '
        Me.c_DataVrabot.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.c_DataVrabot.InputMask = "{date}"
        Me.c_DataVrabot.Location = New System.Drawing.Point(149, 155)
        Me.c_DataVrabot.Name = "c_DataVrabot"
        Me.c_DataVrabot.Size = New System.Drawing.Size(95, 22)
        Me.c_DataVrabot.TabIndex = 15
        Me.c_DataVrabot.Text = ".."
        '
        'c_pddOrgan
        '
        EditorButton1.Text = "X"
        Me.c_pddOrgan.ButtonsRight.Add(EditorButton1)
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_pddOrgan.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.c_pddOrgan.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.c_pddOrgan.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_pddOrgan.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.c_pddOrgan.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_pddOrgan.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.c_pddOrgan.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_pddOrgan.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.c_pddOrgan.DisplayLayout.MaxColScrollRegions = 1
        Me.c_pddOrgan.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_pddOrgan.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_pddOrgan.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.c_pddOrgan.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_pddOrgan.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.c_pddOrgan.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_pddOrgan.DisplayLayout.Override.CellAppearance = Appearance8
        Me.c_pddOrgan.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_pddOrgan.DisplayLayout.Override.CellPadding = 0
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.c_pddOrgan.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance10.TextHAlignAsString = "Left"
        Me.c_pddOrgan.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.c_pddOrgan.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_pddOrgan.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.c_pddOrgan.DisplayLayout.Override.RowAppearance = Appearance11
        Me.c_pddOrgan.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_pddOrgan.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.c_pddOrgan.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_pddOrgan.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_pddOrgan.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_pddOrgan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_pddOrgan.Location = New System.Drawing.Point(149, 364)
        Me.c_pddOrgan.Margin = New System.Windows.Forms.Padding(4)
        Me.c_pddOrgan.Name = "c_pddOrgan"
        Me.c_pddOrgan.Size = New System.Drawing.Size(343, 24)
        Me.c_pddOrgan.TabIndex = 27
        '
        'c_VidStaz
        '
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_VidStaz.DisplayLayout.Appearance = Appearance13
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.c_VidStaz.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.c_VidStaz.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_VidStaz.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.c_VidStaz.DisplayLayout.GroupByBox.Appearance = Appearance14
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_VidStaz.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance15
        Me.c_VidStaz.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance16.BackColor2 = System.Drawing.SystemColors.Control
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_VidStaz.DisplayLayout.GroupByBox.PromptAppearance = Appearance16
        Me.c_VidStaz.DisplayLayout.MaxColScrollRegions = 1
        Me.c_VidStaz.DisplayLayout.MaxRowScrollRegions = 1
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_VidStaz.DisplayLayout.Override.ActiveCellAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.SystemColors.Highlight
        Appearance18.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_VidStaz.DisplayLayout.Override.ActiveRowAppearance = Appearance18
        Me.c_VidStaz.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_VidStaz.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Me.c_VidStaz.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Appearance20.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_VidStaz.DisplayLayout.Override.CellAppearance = Appearance20
        Me.c_VidStaz.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_VidStaz.DisplayLayout.Override.CellPadding = 0
        Appearance21.BackColor = System.Drawing.SystemColors.Control
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.c_VidStaz.DisplayLayout.Override.GroupByRowAppearance = Appearance21
        Appearance22.TextHAlignAsString = "Left"
        Me.c_VidStaz.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.c_VidStaz.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_VidStaz.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Me.c_VidStaz.DisplayLayout.Override.RowAppearance = Appearance23
        Me.c_VidStaz.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_VidStaz.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me.c_VidStaz.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_VidStaz.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_VidStaz.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_VidStaz.Location = New System.Drawing.Point(149, 123)
        Me.c_VidStaz.Margin = New System.Windows.Forms.Padding(4)
        Me.c_VidStaz.Name = "c_VidStaz"
        Me.c_VidStaz.Size = New System.Drawing.Size(373, 25)
        Me.c_VidStaz.TabIndex = 12
        '
        'c_oznakaZO
        '
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_oznakaZO.DisplayLayout.Appearance = Appearance25
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.c_oznakaZO.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.c_oznakaZO.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_oznakaZO.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.c_oznakaZO.DisplayLayout.GroupByBox.Appearance = Appearance26
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_oznakaZO.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.c_oznakaZO.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_oznakaZO.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Me.c_oznakaZO.DisplayLayout.MaxColScrollRegions = 1
        Me.c_oznakaZO.DisplayLayout.MaxRowScrollRegions = 1
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_oznakaZO.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.SystemColors.Highlight
        Appearance30.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_oznakaZO.DisplayLayout.Override.ActiveRowAppearance = Appearance30
        Me.c_oznakaZO.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_oznakaZO.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Me.c_oznakaZO.DisplayLayout.Override.CardAreaAppearance = Appearance31
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Appearance32.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_oznakaZO.DisplayLayout.Override.CellAppearance = Appearance32
        Me.c_oznakaZO.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_oznakaZO.DisplayLayout.Override.CellPadding = 0
        Appearance33.BackColor = System.Drawing.SystemColors.Control
        Appearance33.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance33.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance33.BorderColor = System.Drawing.SystemColors.Window
        Me.c_oznakaZO.DisplayLayout.Override.GroupByRowAppearance = Appearance33
        Appearance34.TextHAlignAsString = "Left"
        Me.c_oznakaZO.DisplayLayout.Override.HeaderAppearance = Appearance34
        Me.c_oznakaZO.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_oznakaZO.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.BorderColor = System.Drawing.Color.Silver
        Me.c_oznakaZO.DisplayLayout.Override.RowAppearance = Appearance35
        Me.c_oznakaZO.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance36.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_oznakaZO.DisplayLayout.Override.TemplateAddRowAppearance = Appearance36
        Me.c_oznakaZO.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_oznakaZO.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_oznakaZO.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_oznakaZO.Location = New System.Drawing.Point(803, 124)
        Me.c_oznakaZO.Margin = New System.Windows.Forms.Padding(4)
        Me.c_oznakaZO.Name = "c_oznakaZO"
        Me.c_oznakaZO.Size = New System.Drawing.Size(145, 25)
        Me.c_oznakaZO.TabIndex = 14
        '
        'C_opstina
        '
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.C_opstina.DisplayLayout.Appearance = Appearance37
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn12.Header.VisiblePosition = 2
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.C_opstina.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.C_opstina.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C_opstina.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance38.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance38.BorderColor = System.Drawing.SystemColors.Window
        Me.C_opstina.DisplayLayout.GroupByBox.Appearance = Appearance38
        Appearance39.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_opstina.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance39
        Me.C_opstina.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance40.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance40.BackColor2 = System.Drawing.SystemColors.Control
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance40.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_opstina.DisplayLayout.GroupByBox.PromptAppearance = Appearance40
        Me.C_opstina.DisplayLayout.MaxColScrollRegions = 1
        Me.C_opstina.DisplayLayout.MaxRowScrollRegions = 1
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Appearance41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_opstina.DisplayLayout.Override.ActiveCellAppearance = Appearance41
        Appearance42.BackColor = System.Drawing.SystemColors.Highlight
        Appearance42.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.C_opstina.DisplayLayout.Override.ActiveRowAppearance = Appearance42
        Me.C_opstina.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.C_opstina.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Me.C_opstina.DisplayLayout.Override.CardAreaAppearance = Appearance43
        Appearance44.BorderColor = System.Drawing.Color.Silver
        Appearance44.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.C_opstina.DisplayLayout.Override.CellAppearance = Appearance44
        Me.C_opstina.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.C_opstina.DisplayLayout.Override.CellPadding = 0
        Appearance45.BackColor = System.Drawing.SystemColors.Control
        Appearance45.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance45.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance45.BorderColor = System.Drawing.SystemColors.Window
        Me.C_opstina.DisplayLayout.Override.GroupByRowAppearance = Appearance45
        Appearance46.TextHAlignAsString = "Left"
        Me.C_opstina.DisplayLayout.Override.HeaderAppearance = Appearance46
        Me.C_opstina.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.C_opstina.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.BorderColor = System.Drawing.Color.Silver
        Me.C_opstina.DisplayLayout.Override.RowAppearance = Appearance47
        Me.C_opstina.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance48.BackColor = System.Drawing.SystemColors.ControlLight
        Me.C_opstina.DisplayLayout.Override.TemplateAddRowAppearance = Appearance48
        Me.C_opstina.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.C_opstina.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.C_opstina.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.C_opstina.Location = New System.Drawing.Point(857, 65)
        Me.C_opstina.Margin = New System.Windows.Forms.Padding(4)
        Me.C_opstina.Name = "C_opstina"
        Me.C_opstina.Size = New System.Drawing.Size(154, 25)
        Me.C_opstina.TabIndex = 8
        '
        't_deled
        '
        Me.t_deled.Location = New System.Drawing.Point(378, 6)
        Me.t_deled.MaxLength = 3
        Me.t_deled.Name = "t_deled"
        Me.t_deled.Size = New System.Drawing.Size(49, 24)
        Me.t_deled.TabIndex = 1
        Me.t_deled.Text = "00"
        '
        't_deponent
        '
        Me.t_deponent.Location = New System.Drawing.Point(149, 216)
        Me.t_deponent.Name = "t_deponent"
        Me.t_deponent.Size = New System.Drawing.Size(154, 24)
        Me.t_deponent.TabIndex = 20
        '
        't_email
        '
        Me.t_email.Location = New System.Drawing.Point(149, 273)
        Me.t_email.Name = "t_email"
        Me.t_email.Size = New System.Drawing.Size(155, 24)
        Me.t_email.TabIndex = 22
        '
        't_prezime
        '
        Me.t_prezime.Location = New System.Drawing.Point(387, 35)
        Me.t_prezime.MaxLength = 30
        Me.t_prezime.Name = "t_prezime"
        Me.t_prezime.Size = New System.Drawing.Size(155, 24)
        Me.t_prezime.TabIndex = 3
        '
        't_Smetka
        '
        Me.t_Smetka.Location = New System.Drawing.Point(149, 186)
        Me.t_Smetka.MaxLength = 15
        Me.t_Smetka.Name = "t_Smetka"
        Me.t_Smetka.Size = New System.Drawing.Size(155, 24)
        Me.t_Smetka.TabIndex = 19
        '
        't_Tel
        '
        Me.t_Tel.Location = New System.Drawing.Point(149, 243)
        Me.t_Tel.Name = "t_Tel"
        Me.t_Tel.Size = New System.Drawing.Size(155, 24)
        Me.t_Tel.TabIndex = 21
        '
        'UltraLabel25
        '
        Appearance49.TextHAlignAsString = "Right"
        Appearance49.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance49
        Me.UltraLabel25.Location = New System.Drawing.Point(53, 217)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(90, 24)
        Me.UltraLabel25.TabIndex = 56
        Me.UltraLabel25.Text = "Депонент :"
        '
        'UltraLabel37
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.UltraLabel37.Appearance = Appearance50
        Me.UltraLabel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.UltraLabel37.Location = New System.Drawing.Point(16, 365)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(128, 24)
        Me.UltraLabel37.TabIndex = 57
        Me.UltraLabel37.Text = "Надлежен орган :"
        '
        'UltraLabel21
        '
        Appearance51.TextHAlignAsString = "Right"
        Appearance51.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance51
        Me.UltraLabel21.Location = New System.Drawing.Point(736, 157)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(99, 24)
        Me.UltraLabel21.TabIndex = 58
        Me.UltraLabel21.Text = "Стаж Месеци :"
        '
        'UltraLabel39
        '
        Appearance52.TextHAlignAsString = "Right"
        Appearance52.TextVAlignAsString = "Middle"
        Me.UltraLabel39.Appearance = Appearance52
        Me.UltraLabel39.Location = New System.Drawing.Point(242, 335)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(33, 24)
        Me.UltraLabel39.TabIndex = 55
        Me.UltraLabel39.Text = "до :"
        '
        'UltraLabel38
        '
        Appearance53.TextHAlignAsString = "Right"
        Appearance53.TextVAlignAsString = "Middle"
        Me.UltraLabel38.Appearance = Appearance53
        Me.UltraLabel38.Location = New System.Drawing.Point(16, 336)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel38.TabIndex = 63
        Me.UltraLabel38.Text = "Боледување од :"
        '
        'UltraLabel23
        '
        Appearance54.TextHAlignAsString = "Right"
        Appearance54.TextVAlignAsString = "Middle"
        Me.UltraLabel23.Appearance = Appearance54
        Me.UltraLabel23.Location = New System.Drawing.Point(56, 274)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(83, 24)
        Me.UltraLabel23.TabIndex = 62
        Me.UltraLabel23.Text = "Е-маил :"
        '
        'UltraLabel35
        '
        Appearance55.TextHAlignAsString = "Right"
        Appearance55.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance55
        Me.UltraLabel35.Location = New System.Drawing.Point(714, 123)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(82, 24)
        Me.UltraLabel35.TabIndex = 46
        Me.UltraLabel35.Text = "Ознака ЗО :"
        '
        't_RabZadaca
        '
        Me.t_RabZadaca.Location = New System.Drawing.Point(149, 93)
        Me.t_RabZadaca.Name = "t_RabZadaca"
        Me.t_RabZadaca.Size = New System.Drawing.Size(155, 24)
        Me.t_RabZadaca.TabIndex = 9
        '
        'UltraLabel17
        '
        Appearance56.TextHAlignAsString = "Right"
        Appearance56.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance56
        Me.UltraLabel17.Location = New System.Drawing.Point(251, 155)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(149, 24)
        Me.UltraLabel17.TabIndex = 52
        Me.UltraLabel17.Text = "Датум на престанок :"
        '
        'UltraLabel15
        '
        Appearance57.TextHAlignAsString = "Right"
        Appearance57.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance57
        Me.UltraLabel15.Location = New System.Drawing.Point(708, 98)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(94, 24)
        Me.UltraLabel15.TabIndex = 53
        Me.UltraLabel15.Text = "Раб. однос :"
        '
        'T_Mesto
        '
        Me.T_Mesto.Location = New System.Drawing.Point(508, 65)
        Me.T_Mesto.Name = "T_Mesto"
        Me.T_Mesto.Size = New System.Drawing.Size(182, 24)
        Me.T_Mesto.TabIndex = 7
        '
        'UltraLabel24
        '
        Appearance58.TextHAlignAsString = "Right"
        Appearance58.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance58
        Me.UltraLabel24.Location = New System.Drawing.Point(17, 186)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel24.TabIndex = 51
        Me.UltraLabel24.Text = "Транс. сметка :"
        '
        'UltraLabel22
        '
        Appearance59.TextHAlignAsString = "Right"
        Appearance59.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance59
        Me.UltraLabel22.Location = New System.Drawing.Point(17, 243)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel22.TabIndex = 49
        Me.UltraLabel22.Text = "Телефон :"
        '
        't_adresa
        '
        Me.t_adresa.Location = New System.Drawing.Point(149, 65)
        Me.t_adresa.Name = "t_adresa"
        Me.t_adresa.Size = New System.Drawing.Size(288, 24)
        Me.t_adresa.TabIndex = 6
        '
        'UltraLabel20
        '
        Appearance60.TextHAlignAsString = "Right"
        Appearance60.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance60
        Me.UltraLabel20.Location = New System.Drawing.Point(531, 157)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(114, 24)
        Me.UltraLabel20.TabIndex = 50
        Me.UltraLabel20.Text = "Стаж Години :"
        '
        'UltraLabel11
        '
        Appearance61.TextHAlignAsString = "Right"
        Appearance61.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance61
        Me.UltraLabel11.Location = New System.Drawing.Point(762, 65)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(88, 24)
        Me.UltraLabel11.TabIndex = 65
        Me.UltraLabel11.Text = "Општина :"
        '
        'UltraLabel18
        '
        Appearance62.TextHAlignAsString = "Right"
        Appearance62.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance62
        Me.UltraLabel18.Location = New System.Drawing.Point(17, 124)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel18.TabIndex = 82
        Me.UltraLabel18.Text = "Вид на стаж :"
        '
        't_embg
        '
        Me.t_embg.Location = New System.Drawing.Point(610, 35)
        Me.t_embg.MaxLength = 13
        Me.t_embg.Name = "t_embg"
        Me.t_embg.Size = New System.Drawing.Size(155, 24)
        Me.t_embg.TabIndex = 4
        '
        'UltraLabel16
        '
        Appearance63.TextHAlignAsString = "Right"
        Appearance63.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance63
        Me.UltraLabel16.Location = New System.Drawing.Point(16, 155)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel16.TabIndex = 78
        Me.UltraLabel16.Text = "Датум на Вработ. :"
        '
        'UltraLabel14
        '
        Appearance64.TextHAlignAsString = "Right"
        Appearance64.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance64
        Me.UltraLabel14.Location = New System.Drawing.Point(17, 93)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel14.TabIndex = 79
        Me.UltraLabel14.Text = "Работна задача :"
        '
        't_Ime
        '
        Me.t_Ime.Location = New System.Drawing.Point(149, 35)
        Me.t_Ime.MaxLength = 30
        Me.t_Ime.Name = "t_Ime"
        Me.t_Ime.Size = New System.Drawing.Size(155, 24)
        Me.t_Ime.TabIndex = 2
        '
        'UltraLabel12
        '
        Appearance65.TextHAlignAsString = "Right"
        Appearance65.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance65
        Me.UltraLabel12.Location = New System.Drawing.Point(374, 93)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel12.TabIndex = 77
        Me.UltraLabel12.Text = "Школска спрема :"
        '
        'UltraLabel10
        '
        Appearance66.TextHAlignAsString = "Right"
        Appearance66.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance66
        Me.UltraLabel10.Location = New System.Drawing.Point(442, 65)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(60, 24)
        Me.UltraLabel10.TabIndex = 80
        Me.UltraLabel10.Text = "Место :"
        '
        'UltraLabel13
        '
        Appearance67.TextHAlignAsString = "Right"
        Appearance67.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance67
        Me.UltraLabel13.Location = New System.Drawing.Point(520, 5)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(80, 24)
        Me.UltraLabel13.TabIndex = 83
        Me.UltraLabel13.Text = "Функција :"
        '
        'T_sifra
        '
        Me.T_sifra.Location = New System.Drawing.Point(149, 5)
        Me.T_sifra.Name = "T_sifra"
        Me.T_sifra.ReadOnly = True
        Me.T_sifra.Size = New System.Drawing.Size(56, 24)
        Me.T_sifra.TabIndex = 0
        Me.T_sifra.TabStop = False
        '
        'UltraLabel7
        '
        Appearance68.TextHAlignAsString = "Right"
        Appearance68.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance68
        Me.UltraLabel7.Location = New System.Drawing.Point(771, 35)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(80, 24)
        Me.UltraLabel7.TabIndex = 76
        Me.UltraLabel7.Text = "Нацио. :"
        '
        'UltraLabel8
        '
        Appearance69.TextHAlignAsString = "Right"
        Appearance69.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance69
        Me.UltraLabel8.Location = New System.Drawing.Point(16, 65)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel8.TabIndex = 69
        Me.UltraLabel8.Text = "Адреса :"
        '
        'UltraLabel9
        '
        Appearance70.TextHAlignAsString = "Right"
        Appearance70.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance70
        Me.UltraLabel9.Location = New System.Drawing.Point(806, 5)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(44, 24)
        Me.UltraLabel9.TabIndex = 70
        Me.UltraLabel9.Text = "Пол :"
        '
        'UltraLabel5
        '
        Appearance71.TextHAlignAsString = "Right"
        Appearance71.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance71
        Me.UltraLabel5.Location = New System.Drawing.Point(310, 35)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel5.TabIndex = 68
        Me.UltraLabel5.Text = "Презиме :"
        '
        'UltraLabel6
        '
        Appearance72.TextHAlignAsString = "Right"
        Appearance72.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance72
        Me.UltraLabel6.Location = New System.Drawing.Point(548, 35)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(52, 24)
        Me.UltraLabel6.TabIndex = 66
        Me.UltraLabel6.Text = "ЕМБГ :"
        '
        'UltraLabel33
        '
        Appearance73.TextHAlignAsString = "Left"
        Appearance73.TextVAlignAsString = "Middle"
        Me.UltraLabel33.Appearance = Appearance73
        Me.UltraLabel33.Location = New System.Drawing.Point(433, 6)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(90, 24)
        Me.UltraLabel33.TabIndex = 67
        Me.UltraLabel33.Text = "Според ЦРМ"
        '
        'UltraLabel2
        '
        Appearance74.TextHAlignAsString = "Right"
        Appearance74.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance74
        Me.UltraLabel2.Location = New System.Drawing.Point(260, 6)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(111, 24)
        Me.UltraLabel2.TabIndex = 74
        Me.UltraLabel2.Text = "Дел. Единица :"
        '
        'UltraLabel4
        '
        Appearance75.TextHAlignAsString = "Right"
        Appearance75.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance75
        Me.UltraLabel4.Location = New System.Drawing.Point(16, 35)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel4.TabIndex = 75
        Me.UltraLabel4.Text = "Име :"
        '
        'C_firma
        '
        Appearance76.BackColor = System.Drawing.SystemColors.Window
        Appearance76.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.C_firma.DisplayLayout.Appearance = Appearance76
        Me.C_firma.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C_firma.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance77.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance77.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance77.BorderColor = System.Drawing.SystemColors.Window
        Me.C_firma.DisplayLayout.GroupByBox.Appearance = Appearance77
        Appearance78.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_firma.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance78
        Me.C_firma.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance79.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance79.BackColor2 = System.Drawing.SystemColors.Control
        Appearance79.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance79.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_firma.DisplayLayout.GroupByBox.PromptAppearance = Appearance79
        Me.C_firma.DisplayLayout.MaxColScrollRegions = 1
        Me.C_firma.DisplayLayout.MaxRowScrollRegions = 1
        Appearance80.BackColor = System.Drawing.SystemColors.Window
        Appearance80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_firma.DisplayLayout.Override.ActiveCellAppearance = Appearance80
        Appearance81.BackColor = System.Drawing.SystemColors.Highlight
        Appearance81.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.C_firma.DisplayLayout.Override.ActiveRowAppearance = Appearance81
        Me.C_firma.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.C_firma.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance82.BackColor = System.Drawing.SystemColors.Window
        Me.C_firma.DisplayLayout.Override.CardAreaAppearance = Appearance82
        Appearance83.BorderColor = System.Drawing.Color.Silver
        Appearance83.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.C_firma.DisplayLayout.Override.CellAppearance = Appearance83
        Me.C_firma.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.C_firma.DisplayLayout.Override.CellPadding = 0
        Appearance84.BackColor = System.Drawing.SystemColors.Control
        Appearance84.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance84.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance84.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance84.BorderColor = System.Drawing.SystemColors.Window
        Me.C_firma.DisplayLayout.Override.GroupByRowAppearance = Appearance84
        Appearance85.TextHAlignAsString = "Left"
        Me.C_firma.DisplayLayout.Override.HeaderAppearance = Appearance85
        Me.C_firma.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.C_firma.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance86.BackColor = System.Drawing.SystemColors.Window
        Appearance86.BorderColor = System.Drawing.Color.Silver
        Me.C_firma.DisplayLayout.Override.RowAppearance = Appearance86
        Me.C_firma.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance87.BackColor = System.Drawing.SystemColors.ControlLight
        Me.C_firma.DisplayLayout.Override.TemplateAddRowAppearance = Appearance87
        Me.C_firma.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.C_firma.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.C_firma.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.C_firma.Location = New System.Drawing.Point(16, 433)
        Me.C_firma.Name = "C_firma"
        Me.C_firma.Size = New System.Drawing.Size(297, 25)
        Me.C_firma.TabIndex = 38
        '
        'UltraLabel3
        '
        Appearance88.TextHAlignAsString = "Right"
        Appearance88.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance88
        Me.UltraLabel3.Location = New System.Drawing.Point(16, 5)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel3.TabIndex = 73
        Me.UltraLabel3.Text = "Шифра :"
        '
        'UltraLabel1
        '
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance89
        Me.UltraLabel1.Location = New System.Drawing.Point(16, 404)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(297, 23)
        Me.UltraLabel1.TabIndex = 71
        Me.UltraLabel1.Text = "Одбери правен субјект"
        '
        'C_koeficient
        '
        Appearance90.BackColor = System.Drawing.SystemColors.Window
        Appearance90.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.C_koeficient.DisplayLayout.Appearance = Appearance90
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn15.Header.VisiblePosition = 2
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        Me.C_koeficient.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.C_koeficient.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C_koeficient.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance91.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance91.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance91.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance91.BorderColor = System.Drawing.SystemColors.Window
        Me.C_koeficient.DisplayLayout.GroupByBox.Appearance = Appearance91
        Appearance92.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_koeficient.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance92
        Me.C_koeficient.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance93.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance93.BackColor2 = System.Drawing.SystemColors.Control
        Appearance93.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance93.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_koeficient.DisplayLayout.GroupByBox.PromptAppearance = Appearance93
        Me.C_koeficient.DisplayLayout.MaxColScrollRegions = 1
        Me.C_koeficient.DisplayLayout.MaxRowScrollRegions = 1
        Appearance94.BackColor = System.Drawing.SystemColors.Window
        Appearance94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_koeficient.DisplayLayout.Override.ActiveCellAppearance = Appearance94
        Appearance95.BackColor = System.Drawing.SystemColors.Highlight
        Appearance95.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.C_koeficient.DisplayLayout.Override.ActiveRowAppearance = Appearance95
        Me.C_koeficient.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.C_koeficient.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance96.BackColor = System.Drawing.SystemColors.Window
        Me.C_koeficient.DisplayLayout.Override.CardAreaAppearance = Appearance96
        Appearance97.BorderColor = System.Drawing.Color.Silver
        Appearance97.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.C_koeficient.DisplayLayout.Override.CellAppearance = Appearance97
        Me.C_koeficient.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.C_koeficient.DisplayLayout.Override.CellPadding = 0
        Appearance98.BackColor = System.Drawing.SystemColors.Control
        Appearance98.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance98.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance98.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance98.BorderColor = System.Drawing.SystemColors.Window
        Me.C_koeficient.DisplayLayout.Override.GroupByRowAppearance = Appearance98
        Appearance99.TextHAlignAsString = "Left"
        Me.C_koeficient.DisplayLayout.Override.HeaderAppearance = Appearance99
        Me.C_koeficient.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.C_koeficient.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance100.BackColor = System.Drawing.SystemColors.Window
        Appearance100.BorderColor = System.Drawing.Color.Silver
        Me.C_koeficient.DisplayLayout.Override.RowAppearance = Appearance100
        Me.C_koeficient.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance101.BackColor = System.Drawing.SystemColors.ControlLight
        Me.C_koeficient.DisplayLayout.Override.TemplateAddRowAppearance = Appearance101
        Me.C_koeficient.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.C_koeficient.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.C_koeficient.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.C_koeficient.Location = New System.Drawing.Point(9, 22)
        Me.C_koeficient.Margin = New System.Windows.Forms.Padding(4)
        Me.C_koeficient.Name = "C_koeficient"
        Me.C_koeficient.Size = New System.Drawing.Size(246, 25)
        Me.C_koeficient.TabIndex = 0
        '
        'UltraLabel26
        '
        Appearance102.TextHAlignAsString = "Right"
        Appearance102.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance102
        Me.UltraLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel26.Location = New System.Drawing.Point(7, 77)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel26.TabIndex = 65
        Me.UltraLabel26.Text = "Услови на раб.:"
        '
        't_Uslovirab
        '
        Me.t_Uslovirab.Location = New System.Drawing.Point(149, 76)
        Me.t_Uslovirab.MaskInput = "nnn.nnnnnn"
        Me.t_Uslovirab.Name = "t_Uslovirab"
        Me.t_Uslovirab.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Uslovirab.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Uslovirab.Size = New System.Drawing.Size(106, 24)
        Me.t_Uslovirab.TabIndex = 1
        '
        'UltraLabel27
        '
        Appearance103.TextHAlignAsString = "Right"
        Appearance103.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance103
        Me.UltraLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel27.Location = New System.Drawing.Point(6, 107)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(137, 24)
        Me.UltraLabel27.TabIndex = 65
        Me.UltraLabel27.Text = "Кл. Рак. :"
        '
        't_Klasen
        '
        Me.t_Klasen.Location = New System.Drawing.Point(150, 106)
        Me.t_Klasen.MaskInput = "nnn,nnn.nnnnn"
        Me.t_Klasen.Name = "t_Klasen"
        Me.t_Klasen.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Klasen.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Klasen.Size = New System.Drawing.Size(106, 24)
        Me.t_Klasen.TabIndex = 2
        '
        'UltraLabel28
        '
        Appearance104.TextHAlignAsString = "Right"
        Appearance104.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance104
        Me.UltraLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel28.Location = New System.Drawing.Point(9, 168)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel28.TabIndex = 65
        Me.UltraLabel28.Text = "Комбин.:"
        '
        't_KomParalel
        '
        Me.t_KomParalel.Location = New System.Drawing.Point(151, 167)
        Me.t_KomParalel.MaskInput = "nnn,nnn.nnnnn"
        Me.t_KomParalel.Name = "t_KomParalel"
        Me.t_KomParalel.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_KomParalel.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_KomParalel.Size = New System.Drawing.Size(106, 24)
        Me.t_KomParalel.TabIndex = 5
        '
        'UltraLabel29
        '
        Appearance105.TextHAlignAsString = "Right"
        Appearance105.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance105
        Me.UltraLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel29.Location = New System.Drawing.Point(9, 198)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(136, 24)
        Me.UltraLabel29.TabIndex = 65
        Me.UltraLabel29.Text = "Процент на плаќање :"
        '
        't_Procent
        '
        Me.t_Procent.Location = New System.Drawing.Point(153, 196)
        Me.t_Procent.MaskInput = "nnn.nn"
        Me.t_Procent.MaxValue = 999.0R
        Me.t_Procent.MinValue = 0.0R
        Me.t_Procent.Name = "t_Procent"
        Me.t_Procent.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Procent.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Procent.Size = New System.Drawing.Size(63, 24)
        Me.t_Procent.TabIndex = 6
        Me.t_Procent.Value = 100.0R
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.c_Vred_Koef)
        Me.UltraGroupBox1.Controls.Add(Me.t_Procent)
        Me.UltraGroupBox1.Controls.Add(Me.t_nocRabCas)
        Me.UltraGroupBox1.Controls.Add(Me.t_nocRabotaIznos)
        Me.UltraGroupBox1.Controls.Add(Me.t_KomParalel)
        Me.UltraGroupBox1.Controls.Add(Me.t_Klasen)
        Me.UltraGroupBox1.Controls.Add(Me.t_Uslovirab)
        Me.UltraGroupBox1.Controls.Add(Me.C_koeficient)
        Me.UltraGroupBox1.Controls.Add(Me.lbl_casa)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel43)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel41)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel29)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel28)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel27)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel26)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(500, 188)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(265, 226)
        Me.UltraGroupBox1.TabIndex = 28
        Me.UltraGroupBox1.Text = "Коефициенти и други примања"
        '
        'c_Vred_Koef
        '
        Appearance106.BackColor = System.Drawing.SystemColors.Window
        Appearance106.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_Vred_Koef.DisplayLayout.Appearance = Appearance106
        UltraGridColumn16.Header.VisiblePosition = 0
        UltraGridColumn17.Header.VisiblePosition = 1
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        Me.c_Vred_Koef.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.c_Vred_Koef.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_Vred_Koef.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance107.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance107.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance107.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance107.BorderColor = System.Drawing.SystemColors.Window
        Me.c_Vred_Koef.DisplayLayout.GroupByBox.Appearance = Appearance107
        Appearance108.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_Vred_Koef.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance108
        Me.c_Vred_Koef.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance109.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance109.BackColor2 = System.Drawing.SystemColors.Control
        Appearance109.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance109.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_Vred_Koef.DisplayLayout.GroupByBox.PromptAppearance = Appearance109
        Me.c_Vred_Koef.DisplayLayout.MaxColScrollRegions = 1
        Me.c_Vred_Koef.DisplayLayout.MaxRowScrollRegions = 1
        Appearance110.BackColor = System.Drawing.SystemColors.Window
        Appearance110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_Vred_Koef.DisplayLayout.Override.ActiveCellAppearance = Appearance110
        Appearance111.BackColor = System.Drawing.SystemColors.Highlight
        Appearance111.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_Vred_Koef.DisplayLayout.Override.ActiveRowAppearance = Appearance111
        Me.c_Vred_Koef.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_Vred_Koef.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance112.BackColor = System.Drawing.SystemColors.Window
        Me.c_Vred_Koef.DisplayLayout.Override.CardAreaAppearance = Appearance112
        Appearance113.BorderColor = System.Drawing.Color.Silver
        Appearance113.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_Vred_Koef.DisplayLayout.Override.CellAppearance = Appearance113
        Me.c_Vred_Koef.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_Vred_Koef.DisplayLayout.Override.CellPadding = 0
        Appearance114.BackColor = System.Drawing.SystemColors.Control
        Appearance114.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance114.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance114.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance114.BorderColor = System.Drawing.SystemColors.Window
        Me.c_Vred_Koef.DisplayLayout.Override.GroupByRowAppearance = Appearance114
        Appearance115.TextHAlignAsString = "Left"
        Me.c_Vred_Koef.DisplayLayout.Override.HeaderAppearance = Appearance115
        Me.c_Vred_Koef.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_Vred_Koef.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance116.BackColor = System.Drawing.SystemColors.Window
        Appearance116.BorderColor = System.Drawing.Color.Silver
        Me.c_Vred_Koef.DisplayLayout.Override.RowAppearance = Appearance116
        Me.c_Vred_Koef.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance117.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_Vred_Koef.DisplayLayout.Override.TemplateAddRowAppearance = Appearance117
        Me.c_Vred_Koef.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_Vred_Koef.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_Vred_Koef.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_Vred_Koef.Location = New System.Drawing.Point(9, 49)
        Me.c_Vred_Koef.Margin = New System.Windows.Forms.Padding(4)
        Me.c_Vred_Koef.Name = "c_Vred_Koef"
        Me.c_Vred_Koef.Size = New System.Drawing.Size(246, 25)
        Me.c_Vred_Koef.TabIndex = 66
        '
        't_nocRabCas
        '
        Me.t_nocRabCas.Location = New System.Drawing.Point(106, 139)
        Me.t_nocRabCas.MaskInput = "nnn"
        Me.t_nocRabCas.Name = "t_nocRabCas"
        Me.t_nocRabCas.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_nocRabCas.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_nocRabCas.Size = New System.Drawing.Size(51, 24)
        Me.t_nocRabCas.TabIndex = 3
        '
        't_nocRabotaIznos
        '
        Me.t_nocRabotaIznos.Location = New System.Drawing.Point(183, 138)
        Me.t_nocRabotaIznos.MaskInput = "nnn.nn"
        Me.t_nocRabotaIznos.Name = "t_nocRabotaIznos"
        Me.t_nocRabotaIznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_nocRabotaIznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_nocRabotaIznos.Size = New System.Drawing.Size(73, 24)
        Me.t_nocRabotaIznos.TabIndex = 4
        '
        'lbl_casa
        '
        Appearance118.TextHAlignAsString = "Right"
        Appearance118.TextVAlignAsString = "Middle"
        Me.lbl_casa.Appearance = Appearance118
        Me.lbl_casa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_casa.Location = New System.Drawing.Point(222, 197)
        Me.lbl_casa.Name = "lbl_casa"
        Me.lbl_casa.Size = New System.Drawing.Size(35, 24)
        Me.lbl_casa.TabIndex = 65
        Me.lbl_casa.Text = "%"
        '
        'UltraLabel43
        '
        Appearance119.TextHAlignAsString = "Right"
        Appearance119.TextVAlignAsString = "Middle"
        Me.UltraLabel43.Appearance = Appearance119
        Me.UltraLabel43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel43.Location = New System.Drawing.Point(151, 140)
        Me.UltraLabel43.Name = "UltraLabel43"
        Me.UltraLabel43.Size = New System.Drawing.Size(26, 24)
        Me.UltraLabel43.TabIndex = 65
        Me.UltraLabel43.Text = "%"
        '
        'UltraLabel41
        '
        Appearance120.TextHAlignAsString = "Right"
        Appearance120.TextVAlignAsString = "Middle"
        Me.UltraLabel41.Appearance = Appearance120
        Me.UltraLabel41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel41.Location = New System.Drawing.Point(6, 139)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(94, 24)
        Me.UltraLabel41.TabIndex = 65
        Me.UltraLabel41.Text = "Ноќ.Раб. час :"
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.t_odbDrugi)
        Me.UltraGroupBox2.Controls.Add(Me.t_osiguruvanje)
        Me.UltraGroupBox2.Controls.Add(Me.t_sudzab)
        Me.UltraGroupBox2.Controls.Add(Me.T_sindikat)
        Me.UltraGroupBox2.Controls.Add(Me.t_Sponzorstva)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel19)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel30)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel31)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel32)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel34)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel40)
        Me.UltraGroupBox2.Controls.Add(Me.Btn_Drugi_Odbitoci)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(786, 188)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(224, 226)
        Me.UltraGroupBox2.TabIndex = 30
        Me.UltraGroupBox2.Text = "Одбитоци :"
        '
        't_odbDrugi
        '
        Me.t_odbDrugi.Location = New System.Drawing.Point(106, 143)
        Me.t_odbDrugi.MaskInput = "nnn,nnn,nnn"
        Me.t_odbDrugi.Name = "t_odbDrugi"
        Me.t_odbDrugi.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_odbDrugi.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_odbDrugi.Size = New System.Drawing.Size(78, 24)
        Me.t_odbDrugi.TabIndex = 4
        '
        't_osiguruvanje
        '
        Me.t_osiguruvanje.Location = New System.Drawing.Point(106, 114)
        Me.t_osiguruvanje.MaskInput = "nnn,nnn,nnn"
        Me.t_osiguruvanje.Name = "t_osiguruvanje"
        Me.t_osiguruvanje.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_osiguruvanje.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_osiguruvanje.Size = New System.Drawing.Size(78, 24)
        Me.t_osiguruvanje.TabIndex = 3
        '
        't_sudzab
        '
        Me.t_sudzab.Location = New System.Drawing.Point(106, 84)
        Me.t_sudzab.MaskInput = "nnn,nnn,nnn"
        Me.t_sudzab.Name = "t_sudzab"
        Me.t_sudzab.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_sudzab.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_sudzab.Size = New System.Drawing.Size(78, 24)
        Me.t_sudzab.TabIndex = 2
        '
        'T_sindikat
        '
        Me.T_sindikat.Location = New System.Drawing.Point(106, 24)
        Me.T_sindikat.MaskInput = "nnn,nnn,nnn.nnn"
        Me.T_sindikat.Name = "T_sindikat"
        Me.T_sindikat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.T_sindikat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.T_sindikat.Size = New System.Drawing.Size(78, 24)
        Me.T_sindikat.TabIndex = 0
        '
        't_Sponzorstva
        '
        Me.t_Sponzorstva.Location = New System.Drawing.Point(106, 54)
        Me.t_Sponzorstva.MaskInput = "nnn,nnn,nnn"
        Me.t_Sponzorstva.Name = "t_Sponzorstva"
        Me.t_Sponzorstva.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Sponzorstva.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Sponzorstva.Size = New System.Drawing.Size(78, 24)
        Me.t_Sponzorstva.TabIndex = 1
        '
        'UltraLabel19
        '
        Appearance121.TextHAlignAsString = "Right"
        Appearance121.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance121
        Me.UltraLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel19.Location = New System.Drawing.Point(9, 179)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel19.TabIndex = 65
        Me.UltraLabel19.Text = "Други :"
        '
        'UltraLabel30
        '
        Appearance122.TextHAlignAsString = "Right"
        Appearance122.TextVAlignAsString = "Middle"
        Me.UltraLabel30.Appearance = Appearance122
        Me.UltraLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel30.Location = New System.Drawing.Point(9, 145)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel30.TabIndex = 65
        Me.UltraLabel30.Text = "Други :"
        '
        'UltraLabel31
        '
        Appearance123.TextHAlignAsString = "Right"
        Appearance123.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance123
        Me.UltraLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel31.Location = New System.Drawing.Point(9, 115)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel31.TabIndex = 65
        Me.UltraLabel31.Text = "Осигурување :"
        '
        'UltraLabel32
        '
        Appearance124.TextHAlignAsString = "Right"
        Appearance124.TextVAlignAsString = "Middle"
        Me.UltraLabel32.Appearance = Appearance124
        Me.UltraLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel32.Location = New System.Drawing.Point(8, 85)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(92, 24)
        Me.UltraLabel32.TabIndex = 65
        Me.UltraLabel32.Text = "Суд.Забр,:"
        '
        'UltraLabel34
        '
        Appearance125.TextHAlignAsString = "Right"
        Appearance125.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance125
        Me.UltraLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(9, 55)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel34.TabIndex = 65
        Me.UltraLabel34.Text = "Спонзорства :"
        '
        'UltraLabel40
        '
        Appearance126.TextHAlignAsString = "Right"
        Appearance126.TextVAlignAsString = "Middle"
        Me.UltraLabel40.Appearance = Appearance126
        Me.UltraLabel40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel40.Location = New System.Drawing.Point(8, 22)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel40.TabIndex = 65
        Me.UltraLabel40.Text = "Синдикат % :"
        '
        'Btn_Drugi_Odbitoci
        '
        Me.Btn_Drugi_Odbitoci.Location = New System.Drawing.Point(106, 173)
        Me.Btn_Drugi_Odbitoci.Name = "Btn_Drugi_Odbitoci"
        Me.Btn_Drugi_Odbitoci.Size = New System.Drawing.Size(78, 37)
        Me.Btn_Drugi_Odbitoci.TabIndex = 6
        Me.Btn_Drugi_Odbitoci.Text = "Одбитоци"
        '
        'btn_Izmeni
        '
        Me.btn_Izmeni.Location = New System.Drawing.Point(448, 421)
        Me.btn_Izmeni.Name = "btn_Izmeni"
        Me.btn_Izmeni.Size = New System.Drawing.Size(92, 43)
        Me.btn_Izmeni.TabIndex = 34
        Me.btn_Izmeni.Text = "Измени"
        '
        'UltraLabel42
        '
        Appearance127.TextHAlignAsString = "Right"
        Appearance127.TextVAlignAsString = "Middle"
        Me.UltraLabel42.Appearance = Appearance127
        Me.UltraLabel42.Location = New System.Drawing.Point(520, 124)
        Me.UltraLabel42.Name = "UltraLabel42"
        Me.UltraLabel42.Size = New System.Drawing.Size(114, 24)
        Me.UltraLabel42.TabIndex = 50
        Me.UltraLabel42.Text = "Часа неделно :"
        '
        't_casa
        '
        Me.t_casa.Location = New System.Drawing.Point(637, 122)
        Me.t_casa.MaskInput = "nnn"
        Me.t_casa.Name = "t_casa"
        Me.t_casa.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_casa.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_casa.Size = New System.Drawing.Size(54, 24)
        Me.t_casa.TabIndex = 13
        '
        'UltraLabel45
        '
        Appearance128.TextHAlignAsString = "Right"
        Appearance128.TextVAlignAsString = "Middle"
        Me.UltraLabel45.Appearance = Appearance128
        Me.UltraLabel45.Location = New System.Drawing.Point(17, 307)
        Me.UltraLabel45.Name = "UltraLabel45"
        Me.UltraLabel45.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel45.TabIndex = 48
        Me.UltraLabel45.Text = "Ф1 Образ.датум :"
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.DG)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraPanel3)
        Me.UltraPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(1044, 199)
        Me.UltraPanel1.TabIndex = 85
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.DG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DG.Location = New System.Drawing.Point(0, 44)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1044, 155)
        Me.DG.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "ИД"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 60
        '
        'Column2
        '
        Me.Column2.HeaderText = "Име"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 150
        '
        'Column3
        '
        Me.Column3.HeaderText = "Презиме"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 150
        '
        'Column4
        '
        Me.Column4.HeaderText = "ЕМБГ"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N6"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column5.HeaderText = "Коефициент"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N3"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column6.HeaderText = "Клас. Рак."
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column7
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N3"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column7.HeaderText = "Усл. Работа"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        Me.Column8.HeaderText = "Трансакциска сметка"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 180
        '
        'Column9
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column9.HeaderText = "Одбитоци"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Column10
        '
        Me.Column10.HeaderText = "Бр на Враб."
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 50
        '
        'UltraPanel3
        '
        '
        'UltraPanel3.ClientArea
        '
        Me.UltraPanel3.ClientArea.Controls.Add(Me.f_Cmb_Koeficient)
        Me.UltraPanel3.ClientArea.Controls.Add(Me.f_Aktivni)
        Me.UltraPanel3.ClientArea.Controls.Add(Me.f_prezime)
        Me.UltraPanel3.ClientArea.Controls.Add(Me.f_Ime)
        Me.UltraPanel3.ClientArea.Controls.Add(Me.UltraLabel36)
        Me.UltraPanel3.ClientArea.Controls.Add(Me.UltraLabel46)
        Me.UltraPanel3.ClientArea.Controls.Add(Me.UltraLabel44)
        Me.UltraPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraPanel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraPanel3.Name = "UltraPanel3"
        Me.UltraPanel3.Size = New System.Drawing.Size(1044, 44)
        Me.UltraPanel3.TabIndex = 1
        '
        'f_Cmb_Koeficient
        '
        EditorButton2.Text = "X"
        Me.f_Cmb_Koeficient.ButtonsRight.Add(EditorButton2)
        Appearance129.BackColor = System.Drawing.SystemColors.Window
        Appearance129.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.f_Cmb_Koeficient.DisplayLayout.Appearance = Appearance129
        UltraGridColumn19.Header.VisiblePosition = 0
        UltraGridColumn20.Header.VisiblePosition = 1
        UltraGridColumn21.Header.VisiblePosition = 2
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn19, UltraGridColumn20, UltraGridColumn21})
        Me.f_Cmb_Koeficient.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.f_Cmb_Koeficient.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.f_Cmb_Koeficient.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance130.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance130.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance130.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance130.BorderColor = System.Drawing.SystemColors.Window
        Me.f_Cmb_Koeficient.DisplayLayout.GroupByBox.Appearance = Appearance130
        Appearance131.ForeColor = System.Drawing.SystemColors.GrayText
        Me.f_Cmb_Koeficient.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance131
        Me.f_Cmb_Koeficient.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance132.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance132.BackColor2 = System.Drawing.SystemColors.Control
        Appearance132.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance132.ForeColor = System.Drawing.SystemColors.GrayText
        Me.f_Cmb_Koeficient.DisplayLayout.GroupByBox.PromptAppearance = Appearance132
        Me.f_Cmb_Koeficient.DisplayLayout.MaxColScrollRegions = 1
        Me.f_Cmb_Koeficient.DisplayLayout.MaxRowScrollRegions = 1
        Appearance133.BackColor = System.Drawing.SystemColors.Window
        Appearance133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.f_Cmb_Koeficient.DisplayLayout.Override.ActiveCellAppearance = Appearance133
        Appearance134.BackColor = System.Drawing.SystemColors.Highlight
        Appearance134.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.f_Cmb_Koeficient.DisplayLayout.Override.ActiveRowAppearance = Appearance134
        Me.f_Cmb_Koeficient.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.f_Cmb_Koeficient.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance135.BackColor = System.Drawing.SystemColors.Window
        Me.f_Cmb_Koeficient.DisplayLayout.Override.CardAreaAppearance = Appearance135
        Appearance136.BorderColor = System.Drawing.Color.Silver
        Appearance136.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.f_Cmb_Koeficient.DisplayLayout.Override.CellAppearance = Appearance136
        Me.f_Cmb_Koeficient.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.f_Cmb_Koeficient.DisplayLayout.Override.CellPadding = 0
        Appearance137.BackColor = System.Drawing.SystemColors.Control
        Appearance137.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance137.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance137.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance137.BorderColor = System.Drawing.SystemColors.Window
        Me.f_Cmb_Koeficient.DisplayLayout.Override.GroupByRowAppearance = Appearance137
        Appearance138.TextHAlignAsString = "Left"
        Me.f_Cmb_Koeficient.DisplayLayout.Override.HeaderAppearance = Appearance138
        Me.f_Cmb_Koeficient.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.f_Cmb_Koeficient.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance139.BackColor = System.Drawing.SystemColors.Window
        Appearance139.BorderColor = System.Drawing.Color.Silver
        Me.f_Cmb_Koeficient.DisplayLayout.Override.RowAppearance = Appearance139
        Me.f_Cmb_Koeficient.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance140.BackColor = System.Drawing.SystemColors.ControlLight
        Me.f_Cmb_Koeficient.DisplayLayout.Override.TemplateAddRowAppearance = Appearance140
        Me.f_Cmb_Koeficient.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.f_Cmb_Koeficient.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.f_Cmb_Koeficient.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.f_Cmb_Koeficient.Location = New System.Drawing.Point(837, 11)
        Me.f_Cmb_Koeficient.Margin = New System.Windows.Forms.Padding(4)
        Me.f_Cmb_Koeficient.Name = "f_Cmb_Koeficient"
        Me.f_Cmb_Koeficient.Size = New System.Drawing.Size(194, 25)
        Me.f_Cmb_Koeficient.TabIndex = 77
        '
        'f_Aktivni
        '
        Me.f_Aktivni.Location = New System.Drawing.Point(548, 12)
        Me.f_Aktivni.Name = "f_Aktivni"
        Me.f_Aktivni.Size = New System.Drawing.Size(157, 20)
        Me.f_Aktivni.TabIndex = 76
        Me.f_Aktivni.Text = "Акт. Вработени"
        '
        'f_prezime
        '
        EditorButton3.Text = "X"
        Me.f_prezime.ButtonsRight.Add(EditorButton3)
        Me.f_prezime.Location = New System.Drawing.Point(387, 12)
        Me.f_prezime.Name = "f_prezime"
        Me.f_prezime.Size = New System.Drawing.Size(155, 24)
        Me.f_prezime.TabIndex = 0
        '
        'f_Ime
        '
        EditorButton4.Text = "X"
        Me.f_Ime.ButtonsRight.Add(EditorButton4)
        Me.f_Ime.Location = New System.Drawing.Point(149, 12)
        Me.f_Ime.Name = "f_Ime"
        Me.f_Ime.Size = New System.Drawing.Size(155, 24)
        Me.f_Ime.TabIndex = 0
        '
        'UltraLabel36
        '
        Appearance141.TextHAlignAsString = "Right"
        Appearance141.TextVAlignAsString = "Middle"
        Me.UltraLabel36.Appearance = Appearance141
        Me.UltraLabel36.Location = New System.Drawing.Point(17, 12)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel36.TabIndex = 75
        Me.UltraLabel36.Text = "Име :"
        '
        'UltraLabel46
        '
        Appearance142.TextHAlignAsString = "Right"
        Appearance142.TextVAlignAsString = "Middle"
        Me.UltraLabel46.Appearance = Appearance142
        Me.UltraLabel46.Location = New System.Drawing.Point(708, 10)
        Me.UltraLabel46.Name = "UltraLabel46"
        Me.UltraLabel46.Size = New System.Drawing.Size(122, 24)
        Me.UltraLabel46.TabIndex = 68
        Me.UltraLabel46.Text = "По Коефициент :"
        '
        'UltraLabel44
        '
        Appearance143.TextHAlignAsString = "Right"
        Appearance143.TextVAlignAsString = "Middle"
        Me.UltraLabel44.Appearance = Appearance143
        Me.UltraLabel44.Location = New System.Drawing.Point(311, 13)
        Me.UltraLabel44.Name = "UltraLabel44"
        Me.UltraLabel44.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel44.TabIndex = 68
        Me.UltraLabel44.Text = "Презиме :"
        '
        'UltraPanel2
        '
        '
        'UltraPanel2.ClientArea
        '
        Me.UltraPanel2.ClientArea.Controls.Add(Me.c_nacional)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.C_Vid_PromenaF1)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraGroupBox2)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel3)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraGroupBox1)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.C_firma)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel4)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.C_pol)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel33)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.C_vidRabOdnos)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.btn_izlez)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.C_Skola)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.C_funkcija)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel9)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.btn_Brisi)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.btn_NovUpis)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.T_sifra)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.btn_copy)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel13)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel10)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.btn_Izmeni)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel12)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.btn_Snimi)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_Ime)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_casa)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel14)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_stazGod)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel16)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.c_dataPrest)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_embg)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.c_BolDataDO)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel18)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.c_BolDataOD)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel11)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.c_F1Datum)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel20)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_adresa)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_StazMeseci)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel42)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.c_DataVrabot)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel22)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.c_pddOrgan)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel24)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.c_VidStaz)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.T_Mesto)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.c_oznakaZO)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel15)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.C_opstina)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel17)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_deled)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_RabZadaca)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_deponent)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_email)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel35)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_prezime)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel45)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_Smetka)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel23)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_Tel)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel38)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel25)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel39)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel37)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel21)
        Me.UltraPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraPanel2.Location = New System.Drawing.Point(0, 199)
        Me.UltraPanel2.Name = "UltraPanel2"
        Me.UltraPanel2.Size = New System.Drawing.Size(1044, 480)
        Me.UltraPanel2.TabIndex = 86
        '
        'C_Vid_PromenaF1
        '
        EditorButton5.Text = "X"
        Me.C_Vid_PromenaF1.ButtonsRight.Add(EditorButton5)
        ValueListItem36.DataValue = "1"
        ValueListItem36.DisplayText = "За редовно пензионирање"
        ValueListItem37.DataValue = "2"
        ValueListItem37.DisplayText = "За предвремено пензионирање"
        ValueListItem38.DataValue = "3"
        ValueListItem38.DisplayText = "За технолошки вишок"
        ValueListItem39.DataValue = "4"
        ValueListItem39.DisplayText = "За отказ"
        ValueListItem40.DataValue = "5"
        ValueListItem40.DisplayText = "Заминување со спогодба"
        ValueListItem41.DataValue = "6"
        ValueListItem41.DisplayText = "Отказ по друг основ"
        ValueListItem42.DataValue = "7"
        ValueListItem42.DisplayText = "Ново Вработување"
        ValueListItem45.DataValue = "8"
        ValueListItem45.DisplayText = "Вработување со превземање"
        ValueListItem46.DataValue = "10"
        ValueListItem46.DisplayText = "Именување на функсионер"
        ValueListItem47.DataValue = "11"
        ValueListItem47.DisplayText = "Боледување"
        ValueListItem48.DataValue = "12"
        ValueListItem48.DisplayText = "Боледување на терет на фондот"
        ValueListItem49.DataValue = "13"
        ValueListItem49.DisplayText = "Породилно"
        ValueListItem50.DataValue = "14"
        ValueListItem50.DisplayText = "Неплатено"
        ValueListItem51.DataValue = "16"
        ValueListItem51.DisplayText = "Мирување"
        ValueListItem52.DataValue = "66"
        ValueListItem52.DisplayText = "Вратени со судско решение"
        Me.C_Vid_PromenaF1.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem36, ValueListItem37, ValueListItem38, ValueListItem39, ValueListItem40, ValueListItem41, ValueListItem42, ValueListItem45, ValueListItem46, ValueListItem47, ValueListItem48, ValueListItem49, ValueListItem50, ValueListItem51, ValueListItem52})
        Me.C_Vid_PromenaF1.Location = New System.Drawing.Point(232, 305)
        Me.C_Vid_PromenaF1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.C_Vid_PromenaF1.Name = "C_Vid_PromenaF1"
        Me.C_Vid_PromenaF1.Size = New System.Drawing.Size(261, 24)
        Me.C_Vid_PromenaF1.TabIndex = 24
        '
        'c_F1Datum
        '
        Me.c_F1Datum.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.c_F1Datum.InputMask = "{date}"
        Me.c_F1Datum.Location = New System.Drawing.Point(149, 306)
        Me.c_F1Datum.Name = "c_F1Datum"
        Me.c_F1Datum.Size = New System.Drawing.Size(76, 22)
        Me.c_F1Datum.TabIndex = 23
        Me.c_F1Datum.Text = ".."
        '
        'plt_Buxhet_Vraboteni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1044, 679)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.UltraPanel2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "plt_Buxhet_Vraboteni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Вработени"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.c_nacional, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_pol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_vidRabOdnos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Skola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_funkcija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_stazGod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_StazMeseci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_pddOrgan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_VidStaz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_oznakaZO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_opstina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_deled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_deponent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_email, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_prezime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Smetka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_RabZadaca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Mesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_adresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_embg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Ime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_koeficient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Uslovirab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Klasen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_KomParalel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Procent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.c_Vred_Koef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_nocRabCas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_nocRabotaIznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.t_odbDrugi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_osiguruvanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_sudzab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_sindikat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Sponzorstva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_casa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel3.ClientArea.ResumeLayout(False)
        Me.UltraPanel3.ClientArea.PerformLayout()
        Me.UltraPanel3.ResumeLayout(False)
        CType(Me.f_Cmb_Koeficient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f_Aktivni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f_prezime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f_Ime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel2.ClientArea.ResumeLayout(False)
        Me.UltraPanel2.ClientArea.PerformLayout()
        Me.UltraPanel2.ResumeLayout(False)
        CType(Me.C_Vid_PromenaF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
