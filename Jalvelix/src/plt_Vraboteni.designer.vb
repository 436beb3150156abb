<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plt_Vraboteni
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.C_firma = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.T_sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_deled = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Ime = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_prezime = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_embg = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_adresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.T_Mesto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_RabZadaca = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Tel = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_email = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Smetka = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_deponent = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.C_opstina = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.c_DataVrabot = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.c_dataPrest = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_VidStaz = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_VidRabOdnosDO = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.lbl_proc = New Infragistics.Win.Misc.UltraLabel()
        Me.c_VrstaDejnost = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Neto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_Bruto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_Hranarina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_Odbitoci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Drugo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_pddDatumDo = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.c_pddOrgan = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_BolDataOD = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.c_BolDataDO = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel()
        Me.C_BolOrgan = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.btn_Brisi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_NovUpis = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.C_funkcija = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.C_pol = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.C_Skola = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.C_vidRabOdnos = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.c_nacional = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.t_stazGod = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_StazMeseci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_procent = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.c_oznakaZO = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_copy = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.cmb_embg = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.DG = New Jalvelix.EnterAsTabDataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chk_Pres_OD_Bruto = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_konto_vrab = New Infragistics.Win.UltraWinGrid.UltraCombo()
        CType(Me.C_firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_deled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Ime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_prezime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_embg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_adresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_Mesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_RabZadaca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_email, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.C_funkcija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_pol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Skola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_vidRabOdnos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_nacional, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_stazGod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_StazMeseci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_procent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_oznakaZO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_embg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Pres_OD_Bruto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_konto_vrab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 77)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(297, 23)
        Me.UltraLabel1.TabIndex = 1
        Me.UltraLabel1.Text = "Одбери правен субјект"
        '
        'C_firma
        '
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPButton
        EditorButton1.Text = "X"
        Me.C_firma.ButtonsRight.Add(EditorButton1)
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.C_firma.DisplayLayout.Appearance = Appearance2
        Me.C_firma.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C_firma.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.C_firma.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_firma.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.C_firma.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_firma.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.C_firma.DisplayLayout.MaxColScrollRegions = 1
        Me.C_firma.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_firma.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.C_firma.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.C_firma.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.C_firma.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.C_firma.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.C_firma.DisplayLayout.Override.CellAppearance = Appearance9
        Me.C_firma.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.C_firma.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.C_firma.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        Appearance11.TextHAlignAsString = "Left"
        Me.C_firma.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.C_firma.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.C_firma.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.C_firma.DisplayLayout.Override.RowAppearance = Appearance12
        Me.C_firma.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.C_firma.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.C_firma.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.C_firma.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.C_firma.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.C_firma.Location = New System.Drawing.Point(12, 106)
        Me.C_firma.Name = "C_firma"
        Me.C_firma.Size = New System.Drawing.Size(297, 25)
        Me.C_firma.TabIndex = 0
        '
        'UltraLabel3
        '
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance14
        Me.UltraLabel3.Location = New System.Drawing.Point(315, 12)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel3.TabIndex = 1
        Me.UltraLabel3.Text = "Шифра :"
        '
        'T_sifra
        '
        Me.T_sifra.Location = New System.Drawing.Point(448, 12)
        Me.T_sifra.Name = "T_sifra"
        Me.T_sifra.ReadOnly = True
        Me.T_sifra.Size = New System.Drawing.Size(80, 24)
        Me.T_sifra.TabIndex = 3
        Me.T_sifra.TabStop = False
        '
        'UltraLabel2
        '
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance15
        Me.UltraLabel2.Location = New System.Drawing.Point(544, 12)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(112, 24)
        Me.UltraLabel2.TabIndex = 1
        Me.UltraLabel2.Text = "Дел. Единица :"
        '
        't_deled
        '
        Me.t_deled.Location = New System.Drawing.Point(662, 12)
        Me.t_deled.MaxLength = 3
        Me.t_deled.Name = "t_deled"
        Me.t_deled.Size = New System.Drawing.Size(49, 24)
        Me.t_deled.TabIndex = 1
        Me.t_deled.Text = "00"
        '
        'UltraLabel4
        '
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance16
        Me.UltraLabel4.Location = New System.Drawing.Point(315, 42)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel4.TabIndex = 1
        Me.UltraLabel4.Text = "Име :"
        '
        't_Ime
        '
        Me.t_Ime.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_Ime.Location = New System.Drawing.Point(448, 42)
        Me.t_Ime.MaxLength = 30
        Me.t_Ime.Name = "t_Ime"
        Me.t_Ime.Size = New System.Drawing.Size(155, 24)
        Me.t_Ime.TabIndex = 2
        '
        'UltraLabel5
        '
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance17
        Me.UltraLabel5.Location = New System.Drawing.Point(641, 42)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel5.TabIndex = 1
        Me.UltraLabel5.Text = "Презиме :"
        '
        't_prezime
        '
        Me.t_prezime.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_prezime.Location = New System.Drawing.Point(774, 42)
        Me.t_prezime.MaxLength = 30
        Me.t_prezime.Name = "t_prezime"
        Me.t_prezime.Size = New System.Drawing.Size(155, 24)
        Me.t_prezime.TabIndex = 3
        '
        'UltraLabel6
        '
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance18
        Me.UltraLabel6.Location = New System.Drawing.Point(315, 72)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel6.TabIndex = 1
        Me.UltraLabel6.Text = "ЕМБГ :"
        '
        't_embg
        '
        Me.t_embg.Location = New System.Drawing.Point(448, 72)
        Me.t_embg.MaxLength = 13
        Me.t_embg.Name = "t_embg"
        Me.t_embg.Size = New System.Drawing.Size(155, 24)
        Me.t_embg.TabIndex = 4
        '
        'UltraLabel8
        '
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance19
        Me.UltraLabel8.Location = New System.Drawing.Point(316, 102)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel8.TabIndex = 1
        Me.UltraLabel8.Text = "Адреса :"
        '
        't_adresa
        '
        Me.t_adresa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_adresa.Location = New System.Drawing.Point(449, 102)
        Me.t_adresa.Name = "t_adresa"
        Me.t_adresa.Size = New System.Drawing.Size(201, 24)
        Me.t_adresa.TabIndex = 8
        '
        'UltraLabel10
        '
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance20
        Me.UltraLabel10.Location = New System.Drawing.Point(315, 162)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel10.TabIndex = 1
        Me.UltraLabel10.Text = "Место :"
        '
        'UltraLabel11
        '
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance21
        Me.UltraLabel11.Location = New System.Drawing.Point(641, 162)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel11.TabIndex = 1
        Me.UltraLabel11.Text = "Општина :"
        '
        'T_Mesto
        '
        Me.T_Mesto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.T_Mesto.Location = New System.Drawing.Point(448, 162)
        Me.T_Mesto.Name = "T_Mesto"
        Me.T_Mesto.Size = New System.Drawing.Size(155, 24)
        Me.T_Mesto.TabIndex = 9
        '
        'UltraLabel12
        '
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance22
        Me.UltraLabel12.Location = New System.Drawing.Point(315, 192)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel12.TabIndex = 1
        Me.UltraLabel12.Text = "Школска спрема :"
        '
        'UltraLabel14
        '
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance23
        Me.UltraLabel14.Location = New System.Drawing.Point(642, 193)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel14.TabIndex = 1
        Me.UltraLabel14.Text = "Работна задача :"
        '
        't_RabZadaca
        '
        Me.t_RabZadaca.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_RabZadaca.Location = New System.Drawing.Point(775, 193)
        Me.t_RabZadaca.Name = "t_RabZadaca"
        Me.t_RabZadaca.Size = New System.Drawing.Size(155, 24)
        Me.t_RabZadaca.TabIndex = 12
        '
        'UltraLabel16
        '
        Appearance24.TextHAlignAsString = "Right"
        Appearance24.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance24
        Me.UltraLabel16.Location = New System.Drawing.Point(315, 225)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel16.TabIndex = 1
        Me.UltraLabel16.Text = "Датум на Вработ. :"
        '
        'UltraLabel17
        '
        Appearance25.TextHAlignAsString = "Right"
        Appearance25.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance25
        Me.UltraLabel17.Location = New System.Drawing.Point(678, 225)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(149, 24)
        Me.UltraLabel17.TabIndex = 1
        Me.UltraLabel17.Text = "Датум на престанок :"
        '
        'UltraLabel18
        '
        Appearance26.TextHAlignAsString = "Right"
        Appearance26.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance26
        Me.UltraLabel18.Location = New System.Drawing.Point(315, 255)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel18.TabIndex = 1
        Me.UltraLabel18.Text = "Вид на стаж :"
        '
        'UltraLabel20
        '
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance27
        Me.UltraLabel20.Location = New System.Drawing.Point(315, 285)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel20.TabIndex = 1
        Me.UltraLabel20.Text = "Стаж Години :"
        '
        'UltraLabel21
        '
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance28
        Me.UltraLabel21.Location = New System.Drawing.Point(508, 285)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(99, 24)
        Me.UltraLabel21.TabIndex = 1
        Me.UltraLabel21.Text = "Стаж Месеци :"
        '
        'UltraLabel22
        '
        Appearance29.TextHAlignAsString = "Right"
        Appearance29.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance29
        Me.UltraLabel22.Location = New System.Drawing.Point(315, 315)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel22.TabIndex = 1
        Me.UltraLabel22.Text = "Телефон :"
        '
        'UltraLabel23
        '
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Middle"
        Me.UltraLabel23.Appearance = Appearance30
        Me.UltraLabel23.Location = New System.Drawing.Point(641, 315)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel23.TabIndex = 1
        Me.UltraLabel23.Text = "Е-маил :"
        '
        't_Tel
        '
        Me.t_Tel.Location = New System.Drawing.Point(448, 315)
        Me.t_Tel.Name = "t_Tel"
        Me.t_Tel.Size = New System.Drawing.Size(155, 24)
        Me.t_Tel.TabIndex = 19
        '
        't_email
        '
        Me.t_email.Location = New System.Drawing.Point(774, 315)
        Me.t_email.Name = "t_email"
        Me.t_email.Size = New System.Drawing.Size(155, 24)
        Me.t_email.TabIndex = 20
        '
        'UltraLabel24
        '
        Appearance31.TextHAlignAsString = "Right"
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance31
        Me.UltraLabel24.Location = New System.Drawing.Point(315, 345)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel24.TabIndex = 1
        Me.UltraLabel24.Text = "Транс. сметка :"
        '
        'UltraLabel25
        '
        Appearance32.TextHAlignAsString = "Right"
        Appearance32.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance32
        Me.UltraLabel25.Location = New System.Drawing.Point(678, 345)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(90, 24)
        Me.UltraLabel25.TabIndex = 1
        Me.UltraLabel25.Text = "Депонент :"
        '
        't_Smetka
        '
        Me.t_Smetka.Location = New System.Drawing.Point(448, 345)
        Me.t_Smetka.MaxLength = 15
        Me.t_Smetka.Name = "t_Smetka"
        Me.t_Smetka.Size = New System.Drawing.Size(224, 24)
        Me.t_Smetka.TabIndex = 21
        '
        't_deponent
        '
        Me.t_deponent.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_deponent.Location = New System.Drawing.Point(774, 345)
        Me.t_deponent.Name = "t_deponent"
        Me.t_deponent.Size = New System.Drawing.Size(155, 24)
        Me.t_deponent.TabIndex = 22
        '
        'C_opstina
        '
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.C_opstina.DisplayLayout.Appearance = Appearance33
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3})
        Me.C_opstina.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.C_opstina.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C_opstina.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance34.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance34.BorderColor = System.Drawing.SystemColors.Window
        Me.C_opstina.DisplayLayout.GroupByBox.Appearance = Appearance34
        Appearance35.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_opstina.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance35
        Me.C_opstina.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance36.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance36.BackColor2 = System.Drawing.SystemColors.Control
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance36.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_opstina.DisplayLayout.GroupByBox.PromptAppearance = Appearance36
        Me.C_opstina.DisplayLayout.MaxColScrollRegions = 1
        Me.C_opstina.DisplayLayout.MaxRowScrollRegions = 1
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_opstina.DisplayLayout.Override.ActiveCellAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.SystemColors.Highlight
        Appearance38.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.C_opstina.DisplayLayout.Override.ActiveRowAppearance = Appearance38
        Me.C_opstina.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.C_opstina.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Me.C_opstina.DisplayLayout.Override.CardAreaAppearance = Appearance39
        Appearance40.BorderColor = System.Drawing.Color.Silver
        Appearance40.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.C_opstina.DisplayLayout.Override.CellAppearance = Appearance40
        Me.C_opstina.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.C_opstina.DisplayLayout.Override.CellPadding = 0
        Appearance41.BackColor = System.Drawing.SystemColors.Control
        Appearance41.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance41.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance41.BorderColor = System.Drawing.SystemColors.Window
        Me.C_opstina.DisplayLayout.Override.GroupByRowAppearance = Appearance41
        Appearance42.TextHAlignAsString = "Left"
        Me.C_opstina.DisplayLayout.Override.HeaderAppearance = Appearance42
        Me.C_opstina.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.C_opstina.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.BorderColor = System.Drawing.Color.Silver
        Me.C_opstina.DisplayLayout.Override.RowAppearance = Appearance43
        Me.C_opstina.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance44.BackColor = System.Drawing.SystemColors.ControlLight
        Me.C_opstina.DisplayLayout.Override.TemplateAddRowAppearance = Appearance44
        Me.C_opstina.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.C_opstina.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.C_opstina.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.C_opstina.Location = New System.Drawing.Point(775, 161)
        Me.C_opstina.Margin = New System.Windows.Forms.Padding(4)
        Me.C_opstina.Name = "C_opstina"
        Me.C_opstina.Size = New System.Drawing.Size(154, 25)
        Me.C_opstina.TabIndex = 10
        '
        'c_DataVrabot
        '
        Me.c_DataVrabot.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date
        Me.c_DataVrabot.InputMask = "{date}"
        Me.c_DataVrabot.Location = New System.Drawing.Point(449, 225)
        Me.c_DataVrabot.Name = "c_DataVrabot"
        Me.c_DataVrabot.Size = New System.Drawing.Size(95, 22)
        Me.c_DataVrabot.TabIndex = 13
        Me.c_DataVrabot.Text = ".."
        '
        'c_dataPrest
        '
        Me.c_dataPrest.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date
        Me.c_dataPrest.InputMask = "{date}"
        Me.c_dataPrest.Location = New System.Drawing.Point(834, 227)
        Me.c_dataPrest.Name = "c_dataPrest"
        Me.c_dataPrest.Size = New System.Drawing.Size(95, 22)
        Me.c_dataPrest.TabIndex = 14
        Me.c_dataPrest.Text = ".."
        '
        'UltraLabel7
        '
        Appearance45.TextHAlignAsString = "Right"
        Appearance45.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance45
        Me.UltraLabel7.Location = New System.Drawing.Point(641, 72)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel7.TabIndex = 1
        Me.UltraLabel7.Text = "Националност :"
        '
        'UltraLabel9
        '
        Appearance46.TextHAlignAsString = "Right"
        Appearance46.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance46
        Me.UltraLabel9.Location = New System.Drawing.Point(717, 13)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(54, 24)
        Me.UltraLabel9.TabIndex = 1
        Me.UltraLabel9.Text = "Пол :"
        '
        'UltraLabel13
        '
        Appearance47.TextHAlignAsString = "Right"
        Appearance47.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance47
        Me.UltraLabel13.Location = New System.Drawing.Point(641, 102)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel13.TabIndex = 1
        Me.UltraLabel13.Text = "Функција :"
        '
        'c_VidStaz
        '
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_VidStaz.DisplayLayout.Appearance = Appearance48
        UltraGridColumn4.Header.VisiblePosition = 0
        UltraGridColumn5.Header.VisiblePosition = 1
        UltraGridColumn6.Header.VisiblePosition = 2
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.c_VidStaz.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.c_VidStaz.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_VidStaz.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance49.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance49.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance49.BorderColor = System.Drawing.SystemColors.Window
        Me.c_VidStaz.DisplayLayout.GroupByBox.Appearance = Appearance49
        Appearance50.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_VidStaz.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance50
        Me.c_VidStaz.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance51.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance51.BackColor2 = System.Drawing.SystemColors.Control
        Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance51.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_VidStaz.DisplayLayout.GroupByBox.PromptAppearance = Appearance51
        Me.c_VidStaz.DisplayLayout.MaxColScrollRegions = 1
        Me.c_VidStaz.DisplayLayout.MaxRowScrollRegions = 1
        Appearance52.BackColor = System.Drawing.SystemColors.Window
        Appearance52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_VidStaz.DisplayLayout.Override.ActiveCellAppearance = Appearance52
        Appearance53.BackColor = System.Drawing.SystemColors.Highlight
        Appearance53.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_VidStaz.DisplayLayout.Override.ActiveRowAppearance = Appearance53
        Me.c_VidStaz.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_VidStaz.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Me.c_VidStaz.DisplayLayout.Override.CardAreaAppearance = Appearance54
        Appearance55.BorderColor = System.Drawing.Color.Silver
        Appearance55.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_VidStaz.DisplayLayout.Override.CellAppearance = Appearance55
        Me.c_VidStaz.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_VidStaz.DisplayLayout.Override.CellPadding = 0
        Appearance56.BackColor = System.Drawing.SystemColors.Control
        Appearance56.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance56.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance56.BorderColor = System.Drawing.SystemColors.Window
        Me.c_VidStaz.DisplayLayout.Override.GroupByRowAppearance = Appearance56
        Appearance57.TextHAlignAsString = "Left"
        Me.c_VidStaz.DisplayLayout.Override.HeaderAppearance = Appearance57
        Me.c_VidStaz.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_VidStaz.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        Appearance58.BorderColor = System.Drawing.Color.Silver
        Me.c_VidStaz.DisplayLayout.Override.RowAppearance = Appearance58
        Me.c_VidStaz.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance59.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_VidStaz.DisplayLayout.Override.TemplateAddRowAppearance = Appearance59
        Me.c_VidStaz.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_VidStaz.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_VidStaz.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_VidStaz.Location = New System.Drawing.Point(448, 254)
        Me.c_VidStaz.Margin = New System.Windows.Forms.Padding(4)
        Me.c_VidStaz.Name = "c_VidStaz"
        Me.c_VidStaz.Size = New System.Drawing.Size(374, 25)
        Me.c_VidStaz.TabIndex = 15
        '
        'UltraLabel15
        '
        Appearance60.TextHAlignAsString = "Right"
        Appearance60.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance60
        Me.UltraLabel15.Location = New System.Drawing.Point(315, 375)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel15.TabIndex = 1
        Me.UltraLabel15.Text = "Вид на раб. однос :"
        '
        'UltraLabel19
        '
        Appearance61.TextHAlignAsString = "Right"
        Appearance61.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance61
        Me.UltraLabel19.Location = New System.Drawing.Point(757, 375)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(71, 24)
        Me.UltraLabel19.TabIndex = 1
        Me.UltraLabel19.Text = "Датум до :"
        '
        'UltraLabel26
        '
        Appearance62.TextHAlignAsString = "Right"
        Appearance62.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance62
        Me.UltraLabel26.Location = New System.Drawing.Point(315, 405)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel26.TabIndex = 1
        Me.UltraLabel26.Text = "Врста на дејност :"
        '
        'UltraLabel28
        '
        Appearance63.TextHAlignAsString = "Right"
        Appearance63.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance63
        Me.UltraLabel28.Location = New System.Drawing.Point(315, 435)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel28.TabIndex = 1
        Me.UltraLabel28.Text = "Нето плата :"
        '
        'UltraLabel29
        '
        Appearance64.TextHAlignAsString = "Right"
        Appearance64.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance64
        Me.UltraLabel29.Location = New System.Drawing.Point(732, 436)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(91, 24)
        Me.UltraLabel29.TabIndex = 1
        Me.UltraLabel29.Text = "Бруто плата :"
        '
        'c_VidRabOdnosDO
        '
        Me.c_VidRabOdnosDO.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date
        Me.c_VidRabOdnosDO.InputMask = "{date}"
        Me.c_VidRabOdnosDO.Location = New System.Drawing.Point(835, 377)
        Me.c_VidRabOdnosDO.Name = "c_VidRabOdnosDO"
        Me.c_VidRabOdnosDO.Size = New System.Drawing.Size(95, 22)
        Me.c_VidRabOdnosDO.TabIndex = 24
        Me.c_VidRabOdnosDO.Text = ".."
        '
        'lbl_proc
        '
        Appearance65.TextHAlignAsString = "Right"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lbl_proc.Appearance = Appearance65
        Me.lbl_proc.Location = New System.Drawing.Point(887, 255)
        Me.lbl_proc.Name = "lbl_proc"
        Me.lbl_proc.Size = New System.Drawing.Size(43, 24)
        Me.lbl_proc.TabIndex = 1
        Me.lbl_proc.Text = "%"
        '
        'c_VrstaDejnost
        '
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPButton
        EditorButton2.Text = "X"
        Me.c_VrstaDejnost.ButtonsRight.Add(EditorButton2)
        Appearance66.BackColor = System.Drawing.SystemColors.Window
        Appearance66.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_VrstaDejnost.DisplayLayout.Appearance = Appearance66
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.c_VrstaDejnost.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.c_VrstaDejnost.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_VrstaDejnost.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance67.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance67.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance67.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance67.BorderColor = System.Drawing.SystemColors.Window
        Me.c_VrstaDejnost.DisplayLayout.GroupByBox.Appearance = Appearance67
        Appearance68.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_VrstaDejnost.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance68
        Me.c_VrstaDejnost.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance69.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance69.BackColor2 = System.Drawing.SystemColors.Control
        Appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance69.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_VrstaDejnost.DisplayLayout.GroupByBox.PromptAppearance = Appearance69
        Me.c_VrstaDejnost.DisplayLayout.MaxColScrollRegions = 1
        Me.c_VrstaDejnost.DisplayLayout.MaxRowScrollRegions = 1
        Appearance70.BackColor = System.Drawing.SystemColors.Window
        Appearance70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_VrstaDejnost.DisplayLayout.Override.ActiveCellAppearance = Appearance70
        Appearance71.BackColor = System.Drawing.SystemColors.Highlight
        Appearance71.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_VrstaDejnost.DisplayLayout.Override.ActiveRowAppearance = Appearance71
        Me.c_VrstaDejnost.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_VrstaDejnost.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance72.BackColor = System.Drawing.SystemColors.Window
        Me.c_VrstaDejnost.DisplayLayout.Override.CardAreaAppearance = Appearance72
        Appearance73.BorderColor = System.Drawing.Color.Silver
        Appearance73.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_VrstaDejnost.DisplayLayout.Override.CellAppearance = Appearance73
        Me.c_VrstaDejnost.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_VrstaDejnost.DisplayLayout.Override.CellPadding = 0
        Appearance74.BackColor = System.Drawing.SystemColors.Control
        Appearance74.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance74.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance74.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance74.BorderColor = System.Drawing.SystemColors.Window
        Me.c_VrstaDejnost.DisplayLayout.Override.GroupByRowAppearance = Appearance74
        Appearance75.TextHAlignAsString = "Left"
        Me.c_VrstaDejnost.DisplayLayout.Override.HeaderAppearance = Appearance75
        Me.c_VrstaDejnost.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_VrstaDejnost.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance76.BackColor = System.Drawing.SystemColors.Window
        Appearance76.BorderColor = System.Drawing.Color.Silver
        Me.c_VrstaDejnost.DisplayLayout.Override.RowAppearance = Appearance76
        Me.c_VrstaDejnost.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance77.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_VrstaDejnost.DisplayLayout.Override.TemplateAddRowAppearance = Appearance77
        Me.c_VrstaDejnost.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_VrstaDejnost.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_VrstaDejnost.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_VrstaDejnost.Location = New System.Drawing.Point(448, 404)
        Me.c_VrstaDejnost.Margin = New System.Windows.Forms.Padding(4)
        Me.c_VrstaDejnost.Name = "c_VrstaDejnost"
        Me.c_VrstaDejnost.Size = New System.Drawing.Size(481, 25)
        Me.c_VrstaDejnost.TabIndex = 25
        '
        'UltraLabel27
        '
        Appearance78.TextHAlignAsString = "Right"
        Appearance78.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance78
        Me.UltraLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel27.Location = New System.Drawing.Point(559, 466)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(90, 24)
        Me.UltraLabel27.TabIndex = 1
        Me.UltraLabel27.Text = "Бонус :"
        '
        'UltraLabel31
        '
        Appearance79.TextHAlignAsString = "Right"
        Appearance79.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance79
        Me.UltraLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel31.Location = New System.Drawing.Point(377, 466)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(65, 24)
        Me.UltraLabel31.TabIndex = 1
        Me.UltraLabel31.Text = "Одбитоци :"
        '
        't_Neto
        '
        Me.t_Neto.Location = New System.Drawing.Point(449, 436)
        Me.t_Neto.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_Neto.Name = "t_Neto"
        Me.t_Neto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Neto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Neto.Size = New System.Drawing.Size(102, 24)
        Me.t_Neto.TabIndex = 26
        '
        't_Bruto
        '
        Me.t_Bruto.Location = New System.Drawing.Point(829, 436)
        Me.t_Bruto.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_Bruto.Name = "t_Bruto"
        Me.t_Bruto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Bruto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Bruto.Size = New System.Drawing.Size(102, 24)
        Me.t_Bruto.TabIndex = 27
        '
        't_Hranarina
        '
        Me.t_Hranarina.Location = New System.Drawing.Point(656, 466)
        Me.t_Hranarina.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_Hranarina.Name = "t_Hranarina"
        Me.t_Hranarina.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Hranarina.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Hranarina.Size = New System.Drawing.Size(102, 24)
        Me.t_Hranarina.TabIndex = 29
        '
        't_Odbitoci
        '
        Me.t_Odbitoci.Location = New System.Drawing.Point(448, 465)
        Me.t_Odbitoci.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_Odbitoci.Name = "t_Odbitoci"
        Me.t_Odbitoci.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Odbitoci.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Odbitoci.Size = New System.Drawing.Size(102, 24)
        Me.t_Odbitoci.TabIndex = 28
        '
        'UltraLabel34
        '
        Appearance80.TextHAlignAsString = "Right"
        Appearance80.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance80
        Me.UltraLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(771, 467)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(51, 24)
        Me.UltraLabel34.TabIndex = 1
        Me.UltraLabel34.Text = "Друго :"
        '
        't_Drugo
        '
        Me.t_Drugo.Location = New System.Drawing.Point(828, 466)
        Me.t_Drugo.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_Drugo.Name = "t_Drugo"
        Me.t_Drugo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_Drugo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Drugo.Size = New System.Drawing.Size(102, 24)
        Me.t_Drugo.TabIndex = 31
        '
        'UltraLabel36
        '
        Appearance81.TextHAlignAsString = "Right"
        Appearance81.TextVAlignAsString = "Middle"
        Me.UltraLabel36.Appearance = Appearance81
        Me.UltraLabel36.Location = New System.Drawing.Point(315, 495)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel36.TabIndex = 1
        Me.UltraLabel36.Text = "Осл. од ПДД до :"
        '
        'c_pddDatumDo
        '
        Me.c_pddDatumDo.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date
        Me.c_pddDatumDo.InputMask = "{date}"
        Me.c_pddDatumDo.Location = New System.Drawing.Point(449, 495)
        Me.c_pddDatumDo.Name = "c_pddDatumDo"
        Me.c_pddDatumDo.Size = New System.Drawing.Size(79, 22)
        Me.c_pddDatumDo.TabIndex = 32
        Me.c_pddDatumDo.Text = ".."
        '
        'c_pddOrgan
        '
        EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPButton
        EditorButton3.Text = "X"
        Me.c_pddOrgan.ButtonsRight.Add(EditorButton3)
        Appearance82.BackColor = System.Drawing.SystemColors.Window
        Appearance82.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_pddOrgan.DisplayLayout.Appearance = Appearance82
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn11.Header.VisiblePosition = 1
        UltraGridColumn12.Header.VisiblePosition = 2
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn10, UltraGridColumn11, UltraGridColumn12})
        Me.c_pddOrgan.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.c_pddOrgan.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_pddOrgan.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance83.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance83.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance83.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance83.BorderColor = System.Drawing.SystemColors.Window
        Me.c_pddOrgan.DisplayLayout.GroupByBox.Appearance = Appearance83
        Appearance84.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_pddOrgan.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance84
        Me.c_pddOrgan.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance85.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance85.BackColor2 = System.Drawing.SystemColors.Control
        Appearance85.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance85.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_pddOrgan.DisplayLayout.GroupByBox.PromptAppearance = Appearance85
        Me.c_pddOrgan.DisplayLayout.MaxColScrollRegions = 1
        Me.c_pddOrgan.DisplayLayout.MaxRowScrollRegions = 1
        Appearance86.BackColor = System.Drawing.SystemColors.Window
        Appearance86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_pddOrgan.DisplayLayout.Override.ActiveCellAppearance = Appearance86
        Appearance87.BackColor = System.Drawing.SystemColors.Highlight
        Appearance87.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_pddOrgan.DisplayLayout.Override.ActiveRowAppearance = Appearance87
        Me.c_pddOrgan.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_pddOrgan.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance88.BackColor = System.Drawing.SystemColors.Window
        Me.c_pddOrgan.DisplayLayout.Override.CardAreaAppearance = Appearance88
        Appearance89.BorderColor = System.Drawing.Color.Silver
        Appearance89.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_pddOrgan.DisplayLayout.Override.CellAppearance = Appearance89
        Me.c_pddOrgan.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_pddOrgan.DisplayLayout.Override.CellPadding = 0
        Appearance90.BackColor = System.Drawing.SystemColors.Control
        Appearance90.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance90.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance90.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance90.BorderColor = System.Drawing.SystemColors.Window
        Me.c_pddOrgan.DisplayLayout.Override.GroupByRowAppearance = Appearance90
        Appearance91.TextHAlignAsString = "Left"
        Me.c_pddOrgan.DisplayLayout.Override.HeaderAppearance = Appearance91
        Me.c_pddOrgan.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_pddOrgan.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance92.BackColor = System.Drawing.SystemColors.Window
        Appearance92.BorderColor = System.Drawing.Color.Silver
        Me.c_pddOrgan.DisplayLayout.Override.RowAppearance = Appearance92
        Me.c_pddOrgan.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance93.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_pddOrgan.DisplayLayout.Override.TemplateAddRowAppearance = Appearance93
        Me.c_pddOrgan.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_pddOrgan.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_pddOrgan.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_pddOrgan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.c_pddOrgan.Location = New System.Drawing.Point(656, 495)
        Me.c_pddOrgan.Margin = New System.Windows.Forms.Padding(4)
        Me.c_pddOrgan.Name = "c_pddOrgan"
        Me.c_pddOrgan.Size = New System.Drawing.Size(274, 24)
        Me.c_pddOrgan.TabIndex = 33
        '
        'UltraLabel37
        '
        Appearance94.TextHAlignAsString = "Right"
        Appearance94.TextVAlignAsString = "Middle"
        Me.UltraLabel37.Appearance = Appearance94
        Me.UltraLabel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel37.Location = New System.Drawing.Point(544, 495)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(106, 24)
        Me.UltraLabel37.TabIndex = 1
        Me.UltraLabel37.Text = "Надлежен орган :"
        '
        'UltraLabel38
        '
        Appearance95.TextHAlignAsString = "Right"
        Appearance95.TextVAlignAsString = "Middle"
        Me.UltraLabel38.Appearance = Appearance95
        Me.UltraLabel38.Location = New System.Drawing.Point(315, 525)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel38.TabIndex = 1
        Me.UltraLabel38.Text = "Боледување до :"
        '
        'c_BolDataOD
        '
        Me.c_BolDataOD.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[String]
        Me.c_BolDataOD.InputMask = "{date}"
        Me.c_BolDataOD.Location = New System.Drawing.Point(449, 525)
        Me.c_BolDataOD.Name = "c_BolDataOD"
        Me.c_BolDataOD.Size = New System.Drawing.Size(79, 22)
        Me.c_BolDataOD.TabIndex = 34
        Me.c_BolDataOD.Text = ".."
        '
        'c_BolDataDO
        '
        Me.c_BolDataDO.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date
        Me.c_BolDataDO.InputMask = "{date}"
        Me.c_BolDataDO.Location = New System.Drawing.Point(573, 526)
        Me.c_BolDataDO.Name = "c_BolDataDO"
        Me.c_BolDataDO.Size = New System.Drawing.Size(77, 22)
        Me.c_BolDataDO.TabIndex = 35
        Me.c_BolDataDO.Text = ".."
        '
        'UltraLabel39
        '
        Appearance96.TextHAlignAsString = "Right"
        Appearance96.TextVAlignAsString = "Middle"
        Me.UltraLabel39.Appearance = Appearance96
        Me.UltraLabel39.Location = New System.Drawing.Point(534, 525)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(33, 24)
        Me.UltraLabel39.TabIndex = 1
        Me.UltraLabel39.Text = "до :"
        '
        'C_BolOrgan
        '
        EditorButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPButton
        EditorButton4.Text = "X"
        Me.C_BolOrgan.ButtonsRight.Add(EditorButton4)
        Appearance97.BackColor = System.Drawing.SystemColors.Window
        Appearance97.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.C_BolOrgan.DisplayLayout.Appearance = Appearance97
        UltraGridColumn13.Header.VisiblePosition = 0
        UltraGridColumn14.Header.VisiblePosition = 1
        UltraGridColumn15.Header.VisiblePosition = 2
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
        Me.C_BolOrgan.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.C_BolOrgan.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C_BolOrgan.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance98.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance98.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance98.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance98.BorderColor = System.Drawing.SystemColors.Window
        Me.C_BolOrgan.DisplayLayout.GroupByBox.Appearance = Appearance98
        Appearance99.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_BolOrgan.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance99
        Me.C_BolOrgan.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance100.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance100.BackColor2 = System.Drawing.SystemColors.Control
        Appearance100.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance100.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_BolOrgan.DisplayLayout.GroupByBox.PromptAppearance = Appearance100
        Me.C_BolOrgan.DisplayLayout.MaxColScrollRegions = 1
        Me.C_BolOrgan.DisplayLayout.MaxRowScrollRegions = 1
        Appearance101.BackColor = System.Drawing.SystemColors.Window
        Appearance101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_BolOrgan.DisplayLayout.Override.ActiveCellAppearance = Appearance101
        Appearance102.BackColor = System.Drawing.SystemColors.Highlight
        Appearance102.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.C_BolOrgan.DisplayLayout.Override.ActiveRowAppearance = Appearance102
        Me.C_BolOrgan.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.C_BolOrgan.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance103.BackColor = System.Drawing.SystemColors.Window
        Me.C_BolOrgan.DisplayLayout.Override.CardAreaAppearance = Appearance103
        Appearance104.BorderColor = System.Drawing.Color.Silver
        Appearance104.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.C_BolOrgan.DisplayLayout.Override.CellAppearance = Appearance104
        Me.C_BolOrgan.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.C_BolOrgan.DisplayLayout.Override.CellPadding = 0
        Appearance105.BackColor = System.Drawing.SystemColors.Control
        Appearance105.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance105.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance105.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance105.BorderColor = System.Drawing.SystemColors.Window
        Me.C_BolOrgan.DisplayLayout.Override.GroupByRowAppearance = Appearance105
        Appearance106.TextHAlignAsString = "Left"
        Me.C_BolOrgan.DisplayLayout.Override.HeaderAppearance = Appearance106
        Me.C_BolOrgan.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.C_BolOrgan.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance107.BackColor = System.Drawing.SystemColors.Window
        Appearance107.BorderColor = System.Drawing.Color.Silver
        Me.C_BolOrgan.DisplayLayout.Override.RowAppearance = Appearance107
        Me.C_BolOrgan.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance108.BackColor = System.Drawing.SystemColors.ControlLight
        Me.C_BolOrgan.DisplayLayout.Override.TemplateAddRowAppearance = Appearance108
        Me.C_BolOrgan.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.C_BolOrgan.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.C_BolOrgan.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.C_BolOrgan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_BolOrgan.Location = New System.Drawing.Point(657, 523)
        Me.C_BolOrgan.Margin = New System.Windows.Forms.Padding(4)
        Me.C_BolOrgan.Name = "C_BolOrgan"
        Me.C_BolOrgan.Size = New System.Drawing.Size(273, 24)
        Me.C_BolOrgan.TabIndex = 36
        '
        'btn_Brisi
        '
        Me.btn_Brisi.Location = New System.Drawing.Point(823, 561)
        Me.btn_Brisi.Name = "btn_Brisi"
        Me.btn_Brisi.Size = New System.Drawing.Size(106, 43)
        Me.btn_Brisi.TabIndex = 41
        Me.btn_Brisi.Text = "Бриши"
        '
        'btn_NovUpis
        '
        Me.btn_NovUpis.Location = New System.Drawing.Point(696, 561)
        Me.btn_NovUpis.Name = "btn_NovUpis"
        Me.btn_NovUpis.Size = New System.Drawing.Size(106, 43)
        Me.btn_NovUpis.TabIndex = 40
        Me.btn_NovUpis.Text = "Нов Упис"
        '
        'btn_izlez
        '
        Appearance109.Image = Global.Jalvelix.My.Resources.Resources.Close_24
        Me.btn_izlez.Appearance = Appearance109
        Me.btn_izlez.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_izlez.Location = New System.Drawing.Point(315, 561)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(106, 43)
        Me.btn_izlez.TabIndex = 42
        Me.btn_izlez.Text = "Излез"
        '
        'btn_Snimi
        '
        Appearance110.Image = Global.Jalvelix.My.Resources.Resources.F9_incizo_24
        Me.btn_Snimi.Appearance = Appearance110
        Me.btn_Snimi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_Snimi.Location = New System.Drawing.Point(569, 561)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(106, 43)
        Me.btn_Snimi.TabIndex = 38
        Me.btn_Snimi.Text = "Сними"
        '
        'C_funkcija
        '
        ValueListItem1.DataValue = "R"
        ValueListItem1.DisplayText = "Работник"
        ValueListItem2.DataValue = "F"
        ValueListItem2.DisplayText = "Функионер"
        Me.C_funkcija.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.C_funkcija.Location = New System.Drawing.Point(775, 102)
        Me.C_funkcija.Name = "C_funkcija"
        Me.C_funkcija.Size = New System.Drawing.Size(154, 24)
        Me.C_funkcija.TabIndex = 7
        '
        'C_pol
        '
        ValueListItem3.DataValue = CType(1, Byte)
        ValueListItem3.DisplayText = "Машки"
        ValueListItem4.DataValue = CType(2, Byte)
        ValueListItem4.DisplayText = "Женски"
        Me.C_pol.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.C_pol.Location = New System.Drawing.Point(777, 12)
        Me.C_pol.Name = "C_pol"
        Me.C_pol.Size = New System.Drawing.Size(154, 24)
        Me.C_pol.TabIndex = 6
        '
        'C_Skola
        '
        ValueListItem5.DataValue = CType(1, Byte)
        ValueListItem5.DisplayText = "НКВ - Ниско квалификувани"
        ValueListItem6.DataValue = CType(2, Byte)
        ValueListItem6.DisplayText = "ПКВ - Полу квалификувани"
        ValueListItem7.DataValue = CType(3, Byte)
        ValueListItem7.DisplayText = "КВ - Квалификувани"
        ValueListItem8.DataValue = CType(4, Byte)
        ValueListItem8.DisplayText = "Основно"
        ValueListItem9.DataValue = CType(5, Byte)
        ValueListItem9.DisplayText = "Средно"
        ValueListItem10.DataValue = CType(6, Byte)
        ValueListItem10.DisplayText = "ВКВ - Високо квалификувани"
        ValueListItem11.DataValue = CType(7, Byte)
        ValueListItem11.DisplayText = "Више"
        ValueListItem12.DataValue = CType(8, Byte)
        ValueListItem12.DisplayText = "Високо"
        ValueListItem13.DataValue = CType(9, Byte)
        ValueListItem13.DisplayText = "Магистер"
        ValueListItem14.DataValue = CType(10, Byte)
        ValueListItem14.DisplayText = "Доктор"
        Me.C_Skola.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem13, ValueListItem14})
        Me.C_Skola.Location = New System.Drawing.Point(448, 192)
        Me.C_Skola.Name = "C_Skola"
        Me.C_Skola.Size = New System.Drawing.Size(202, 24)
        Me.C_Skola.TabIndex = 11
        '
        'C_vidRabOdnos
        '
        ValueListItem15.DataValue = CType(1, Byte)
        ValueListItem15.DisplayText = "1 Определено работно време"
        ValueListItem16.DataValue = CType(2, Byte)
        ValueListItem16.DisplayText = "2 Неопределено работно време"
        ValueListItem17.DataValue = CType(3, Byte)
        ValueListItem17.DisplayText = "3 Апанажа"
        ValueListItem18.DataValue = "4"
        ValueListItem18.DisplayText = "4 Враб. по договор на дело"
        Me.C_vidRabOdnos.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem15, ValueListItem16, ValueListItem17, ValueListItem18})
        Me.C_vidRabOdnos.Location = New System.Drawing.Point(448, 374)
        Me.C_vidRabOdnos.Name = "C_vidRabOdnos"
        Me.C_vidRabOdnos.Size = New System.Drawing.Size(303, 24)
        Me.C_vidRabOdnos.TabIndex = 23
        '
        'c_nacional
        '
        ValueListItem19.DataValue = "M"
        ValueListItem19.DisplayText = "Македонци"
        ValueListItem20.DataValue = "A"
        ValueListItem20.DisplayText = "Албанци"
        ValueListItem21.DataValue = "T"
        ValueListItem21.DisplayText = "Турци"
        ValueListItem22.DataValue = "V"
        ValueListItem22.DisplayText = "Власи"
        ValueListItem23.DataValue = "S"
        ValueListItem23.DisplayText = "Срби"
        ValueListItem24.DataValue = "R"
        ValueListItem24.DisplayText = "Роми"
        ValueListItem25.DataValue = "B"
        ValueListItem25.DisplayText = "Бошњаци"
        ValueListItem26.DataValue = "D"
        ValueListItem26.DisplayText = "Други"
        Me.c_nacional.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem19, ValueListItem20, ValueListItem21, ValueListItem22, ValueListItem23, ValueListItem24, ValueListItem25, ValueListItem26})
        Me.c_nacional.Location = New System.Drawing.Point(774, 71)
        Me.c_nacional.Name = "c_nacional"
        Me.c_nacional.Size = New System.Drawing.Size(154, 24)
        Me.c_nacional.TabIndex = 5
        '
        't_stazGod
        '
        Me.t_stazGod.Location = New System.Drawing.Point(448, 286)
        Me.t_stazGod.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_stazGod.Name = "t_stazGod"
        Me.t_stazGod.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_stazGod.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_stazGod.Size = New System.Drawing.Size(54, 24)
        Me.t_stazGod.TabIndex = 17
        '
        't_StazMeseci
        '
        Me.t_StazMeseci.Location = New System.Drawing.Point(609, 286)
        Me.t_StazMeseci.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_StazMeseci.Name = "t_StazMeseci"
        Me.t_StazMeseci.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_StazMeseci.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_StazMeseci.Size = New System.Drawing.Size(54, 24)
        Me.t_StazMeseci.TabIndex = 18
        '
        't_procent
        '
        Me.t_procent.Location = New System.Drawing.Point(829, 255)
        Me.t_procent.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.t_procent.Name = "t_procent"
        Me.t_procent.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_procent.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_procent.Size = New System.Drawing.Size(64, 24)
        Me.t_procent.TabIndex = 16
        Me.t_procent.Value = 100.0R
        '
        'c_oznakaZO
        '
        Appearance111.BackColor = System.Drawing.SystemColors.Window
        Appearance111.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_oznakaZO.DisplayLayout.Appearance = Appearance111
        UltraGridColumn16.Header.VisiblePosition = 0
        UltraGridColumn17.Header.VisiblePosition = 1
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        Me.c_oznakaZO.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.c_oznakaZO.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_oznakaZO.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance112.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance112.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance112.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance112.BorderColor = System.Drawing.SystemColors.Window
        Me.c_oznakaZO.DisplayLayout.GroupByBox.Appearance = Appearance112
        Appearance113.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_oznakaZO.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance113
        Me.c_oznakaZO.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance114.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance114.BackColor2 = System.Drawing.SystemColors.Control
        Appearance114.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance114.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_oznakaZO.DisplayLayout.GroupByBox.PromptAppearance = Appearance114
        Me.c_oznakaZO.DisplayLayout.MaxColScrollRegions = 1
        Me.c_oznakaZO.DisplayLayout.MaxRowScrollRegions = 1
        Appearance115.BackColor = System.Drawing.SystemColors.Window
        Appearance115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_oznakaZO.DisplayLayout.Override.ActiveCellAppearance = Appearance115
        Appearance116.BackColor = System.Drawing.SystemColors.Highlight
        Appearance116.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_oznakaZO.DisplayLayout.Override.ActiveRowAppearance = Appearance116
        Me.c_oznakaZO.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_oznakaZO.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance117.BackColor = System.Drawing.SystemColors.Window
        Me.c_oznakaZO.DisplayLayout.Override.CardAreaAppearance = Appearance117
        Appearance118.BorderColor = System.Drawing.Color.Silver
        Appearance118.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_oznakaZO.DisplayLayout.Override.CellAppearance = Appearance118
        Me.c_oznakaZO.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_oznakaZO.DisplayLayout.Override.CellPadding = 0
        Appearance119.BackColor = System.Drawing.SystemColors.Control
        Appearance119.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance119.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance119.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance119.BorderColor = System.Drawing.SystemColors.Window
        Me.c_oznakaZO.DisplayLayout.Override.GroupByRowAppearance = Appearance119
        Appearance120.TextHAlignAsString = "Left"
        Me.c_oznakaZO.DisplayLayout.Override.HeaderAppearance = Appearance120
        Me.c_oznakaZO.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_oznakaZO.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance121.BackColor = System.Drawing.SystemColors.Window
        Appearance121.BorderColor = System.Drawing.Color.Silver
        Me.c_oznakaZO.DisplayLayout.Override.RowAppearance = Appearance121
        Me.c_oznakaZO.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance122.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_oznakaZO.DisplayLayout.Override.TemplateAddRowAppearance = Appearance122
        Me.c_oznakaZO.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_oznakaZO.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_oznakaZO.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_oznakaZO.Location = New System.Drawing.Point(757, 285)
        Me.c_oznakaZO.Margin = New System.Windows.Forms.Padding(4)
        Me.c_oznakaZO.Name = "c_oznakaZO"
        Me.c_oznakaZO.Size = New System.Drawing.Size(173, 25)
        Me.c_oznakaZO.TabIndex = 10
        '
        'UltraLabel35
        '
        Appearance123.TextHAlignAsString = "Right"
        Appearance123.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance123
        Me.UltraLabel35.Location = New System.Drawing.Point(669, 285)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(82, 24)
        Me.UltraLabel35.TabIndex = 1
        Me.UltraLabel35.Text = "Ознака  :"
        '
        'btn_copy
        '
        Me.btn_copy.Location = New System.Drawing.Point(442, 561)
        Me.btn_copy.Name = "btn_copy"
        Me.btn_copy.Size = New System.Drawing.Size(106, 43)
        Me.btn_copy.TabIndex = 42
        Me.btn_copy.Text = "Копирај Вработен"
        '
        'UltraLabel30
        '
        Appearance124.TextHAlignAsString = "Center"
        Appearance124.TextVAlignAsString = "Middle"
        Me.UltraLabel30.Appearance = Appearance124
        Me.UltraLabel30.Location = New System.Drawing.Point(12, 12)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(275, 21)
        Me.UltraLabel30.TabIndex = 1
        Me.UltraLabel30.Text = "ЕМБГ на вработен :"
        '
        'UltraButton1
        '
        Appearance125.Image = Global.Jalvelix.My.Resources.Res_Fotos._Search
        Me.UltraButton1.Appearance = Appearance125
        Me.UltraButton1.Location = New System.Drawing.Point(293, 39)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(26, 26)
        Me.UltraButton1.TabIndex = 44
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_embg
        '
        EditorButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPButton
        EditorButton5.Text = "X"
        Me.cmb_embg.ButtonsRight.Add(EditorButton5)
        Appearance126.BackColor = System.Drawing.SystemColors.Window
        Appearance126.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_embg.DisplayLayout.Appearance = Appearance126
        Me.cmb_embg.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_embg.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance127.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance127.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance127.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance127.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_embg.DisplayLayout.GroupByBox.Appearance = Appearance127
        Appearance128.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_embg.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance128
        Me.cmb_embg.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance129.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance129.BackColor2 = System.Drawing.SystemColors.Control
        Appearance129.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance129.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_embg.DisplayLayout.GroupByBox.PromptAppearance = Appearance129
        Me.cmb_embg.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_embg.DisplayLayout.MaxRowScrollRegions = 1
        Appearance130.BackColor = System.Drawing.SystemColors.Window
        Appearance130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_embg.DisplayLayout.Override.ActiveCellAppearance = Appearance130
        Appearance131.BackColor = System.Drawing.SystemColors.Highlight
        Appearance131.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_embg.DisplayLayout.Override.ActiveRowAppearance = Appearance131
        Me.cmb_embg.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_embg.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance132.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_embg.DisplayLayout.Override.CardAreaAppearance = Appearance132
        Appearance133.BorderColor = System.Drawing.Color.Silver
        Appearance133.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_embg.DisplayLayout.Override.CellAppearance = Appearance133
        Me.cmb_embg.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_embg.DisplayLayout.Override.CellPadding = 0
        Appearance134.BackColor = System.Drawing.SystemColors.Control
        Appearance134.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance134.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance134.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance134.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_embg.DisplayLayout.Override.GroupByRowAppearance = Appearance134
        Appearance135.TextHAlignAsString = "Left"
        Me.cmb_embg.DisplayLayout.Override.HeaderAppearance = Appearance135
        Me.cmb_embg.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_embg.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance136.BackColor = System.Drawing.SystemColors.Window
        Appearance136.BorderColor = System.Drawing.Color.Silver
        Me.cmb_embg.DisplayLayout.Override.RowAppearance = Appearance136
        Me.cmb_embg.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance137.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_embg.DisplayLayout.Override.TemplateAddRowAppearance = Appearance137
        Me.cmb_embg.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_embg.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_embg.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_embg.Location = New System.Drawing.Point(12, 40)
        Me.cmb_embg.Name = "cmb_embg"
        Me.cmb_embg.Size = New System.Drawing.Size(275, 25)
        Me.cmb_embg.TabIndex = 0
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.DG.Location = New System.Drawing.Point(12, 143)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(297, 461)
        Me.DG.TabIndex = 37
        '
        'Column1
        '
        Me.Column1.HeaderText = "ИД"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 40
        '
        'Column2
        '
        Me.Column2.HeaderText = "Име"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 120
        '
        'Column3
        '
        Me.Column3.HeaderText = "Презиме"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 120
        '
        'chk_Pres_OD_Bruto
        '
        Me.chk_Pres_OD_Bruto.Location = New System.Drawing.Point(559, 440)
        Me.chk_Pres_OD_Bruto.Name = "chk_Pres_OD_Bruto"
        Me.chk_Pres_OD_Bruto.Size = New System.Drawing.Size(167, 20)
        Me.chk_Pres_OD_Bruto.TabIndex = 45
        Me.chk_Pres_OD_Bruto.Text = "Прес. Плата од Бруто"
        '
        'UltraLabel32
        '
        Appearance138.TextHAlignAsString = "Right"
        Appearance138.TextVAlignAsString = "Middle"
        Me.UltraLabel32.Appearance = Appearance138
        Me.UltraLabel32.Location = New System.Drawing.Point(315, 132)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel32.TabIndex = 1
        Me.UltraLabel32.Text = "Конто :"
        '
        'cmb_konto_vrab
        '
        UltraGridColumn19.Header.VisiblePosition = 0
        UltraGridColumn20.Header.VisiblePosition = 1
        UltraGridColumn21.Header.VisiblePosition = 2
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn19, UltraGridColumn20, UltraGridColumn21})
        Me.cmb_konto_vrab.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.cmb_konto_vrab.Location = New System.Drawing.Point(448, 131)
        Me.cmb_konto_vrab.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb_konto_vrab.Name = "cmb_konto_vrab"
        Me.cmb_konto_vrab.Size = New System.Drawing.Size(483, 25)
        Me.cmb_konto_vrab.TabIndex = 15
        '
        'plt_Vraboteni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 616)
        Me.Controls.Add(Me.chk_Pres_OD_Bruto)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.cmb_embg)
        Me.Controls.Add(Me.C_firma)
        Me.Controls.Add(Me.c_nacional)
        Me.Controls.Add(Me.C_pol)
        Me.Controls.Add(Me.C_vidRabOdnos)
        Me.Controls.Add(Me.C_Skola)
        Me.Controls.Add(Me.C_funkcija)
        Me.Controls.Add(Me.btn_Brisi)
        Me.Controls.Add(Me.btn_NovUpis)
        Me.Controls.Add(Me.btn_copy)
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
        Me.Controls.Add(Me.cmb_konto_vrab)
        Me.Controls.Add(Me.c_VidStaz)
        Me.Controls.Add(Me.c_oznakaZO)
        Me.Controls.Add(Me.C_opstina)
        Me.Controls.Add(Me.t_deled)
        Me.Controls.Add(Me.t_deponent)
        Me.Controls.Add(Me.t_email)
        Me.Controls.Add(Me.t_prezime)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.UltraLabel29)
        Me.Controls.Add(Me.t_Smetka)
        Me.Controls.Add(Me.UltraLabel19)
        Me.Controls.Add(Me.t_Tel)
        Me.Controls.Add(Me.UltraLabel25)
        Me.Controls.Add(Me.UltraLabel34)
        Me.Controls.Add(Me.UltraLabel37)
        Me.Controls.Add(Me.UltraLabel23)
        Me.Controls.Add(Me.UltraLabel27)
        Me.Controls.Add(Me.UltraLabel35)
        Me.Controls.Add(Me.UltraLabel21)
        Me.Controls.Add(Me.UltraLabel39)
        Me.Controls.Add(Me.UltraLabel38)
        Me.Controls.Add(Me.UltraLabel36)
        Me.Controls.Add(Me.UltraLabel28)
        Me.Controls.Add(Me.t_RabZadaca)
        Me.Controls.Add(Me.UltraLabel26)
        Me.Controls.Add(Me.UltraLabel17)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.T_Mesto)
        Me.Controls.Add(Me.UltraLabel24)
        Me.Controls.Add(Me.UltraLabel22)
        Me.Controls.Add(Me.t_adresa)
        Me.Controls.Add(Me.UltraLabel20)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.UltraLabel32)
        Me.Controls.Add(Me.lbl_proc)
        Me.Controls.Add(Me.UltraLabel18)
        Me.Controls.Add(Me.t_embg)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.t_Ime)
        Me.Controls.Add(Me.UltraLabel12)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.T_sifra)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel30)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.DG)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "plt_Vraboteni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Вработени"
        CType(Me.C_firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_deled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Ime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_prezime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_embg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_adresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Mesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_RabZadaca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_email, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.C_funkcija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_pol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Skola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_vidRabOdnos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_nacional, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_stazGod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_StazMeseci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_procent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_oznakaZO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_embg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Pres_OD_Bruto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_konto_vrab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
