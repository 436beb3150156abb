Partial Class Kooperant_main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kooperant_main))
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim Dejnost_ID As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim Dejnost_Sifra As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim Dejnost_emri As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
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
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab
        Dim valueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem34 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem35 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem36 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim valueListItem37 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem38 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem39 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem40 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem41 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem42 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem43 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem44 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim valueListItem45 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        UltraTab2 = New Infragistics.Win.UltraWinTabControl.UltraTab()
        UltraTab1 = New Infragistics.Win.UltraWinTabControl.UltraTab()
        UltraTab3 = New Infragistics.Win.UltraWinTabControl.UltraTab()
        UltraTab4 = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraButton8 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton7 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton6 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraGroupBox4 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.b_odbitoci = New Infragistics.Win.Misc.UltraButton()
        Me.t_v_h20_vlera = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_v_h2o_perq = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel52 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_v_gjithsejt_pages = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel54 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_v_kompenzim = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel53 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_v_Vlera = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel49 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_v_Cmimi = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel48 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_v_litra = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel47 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.t_id_kooperant = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_emriMbiemri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_id = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel43 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel42 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel41 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel46 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel45 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel44 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.d28 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.d21 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d29 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel51 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel56 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.d22 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d14 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d15 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d7 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d27 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d8 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d20 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d30 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_cena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d23 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d13 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d16 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d26 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d6 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d19 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d31 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d9 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d24 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d12 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d17 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d25 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d11 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.DG2 = New System.Windows.Forms.DataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._M_Isplata = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me._M_Odbitoci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me._M_odb_proc = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me._M_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me._M_Kol = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.v_dg3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraButton5 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton()
        Me.DG3 = New System.Windows.Forms.DataGridView()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me._m4_ZaIsplata = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel57 = New Infragistics.Win.Misc.UltraLabel()
        Me._m4_Vk_Kol = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel58 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.DG4 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ПринтОдбраниотКооперантToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.b_shto_ndales = New Infragistics.Win.Misc.UltraButton()
        Me.b_fshi_zero = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.c_linija_Search = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.c_mesto_search = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_opstina_search = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel50 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_ID_serch = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_emri_Serch = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPanel2 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.c_art = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.t_gjith_pagesa = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_muaji = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_viti = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel55 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPanel3 = New Infragistics.Win.Misc.UltraPanel()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.B_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox4.SuspendLayout()
        CType(Me.t_v_h20_vlera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_v_h2o_perq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_v_gjithsejt_pages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_v_kompenzim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_v_Vlera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_v_Cmimi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_v_litra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        CType(Me.t_id_kooperant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_emriMbiemri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_cena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._M_Isplata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._M_Odbitoci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._M_odb_proc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._M_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._M_Kol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.v_dg3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me._m4_ZaIsplata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._m4_Vk_Kol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.DG4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.c_linija_Search, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_mesto_search, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_opstina_search, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ID_serch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_emri_Serch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel2.ClientArea.SuspendLayout()
        Me.UltraPanel2.SuspendLayout()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_art, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_gjith_pagesa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_muaji, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_viti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel3.ClientArea.SuspendLayout()
        Me.UltraPanel3.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl2
        '
        resources.ApplyResources(Me.UltraTabPageControl2, "UltraTabPageControl2")
        Me.UltraTabPageControl2.Controls.Add(Me.UltraButton8)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraButton7)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraButton6)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox4)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox3)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        '
        'UltraButton8
        '
        resources.ApplyResources(Me.UltraButton8, "UltraButton8")
        Appearance1.Image = My.Resources.Resources.xml_40
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.UltraButton8.Appearance = Appearance1
        Me.UltraButton8.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.UltraButton8.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton8.Name = "UltraButton8"
        Me.UltraButton8.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton7
        '
        resources.ApplyResources(Me.UltraButton7, "UltraButton7")
        Appearance2.Image = My.Resources.Resources.F6_print_24
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.UltraButton7.Appearance = Appearance2
        Me.UltraButton7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.UltraButton7.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton7.Name = "UltraButton7"
        Me.UltraButton7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton6
        '
        resources.ApplyResources(Me.UltraButton6, "UltraButton6")
        Appearance3.Image = My.Resources.Resources.F6_print_24
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.UltraButton6.Appearance = Appearance3
        Me.UltraButton6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.UltraButton6.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton6.Name = "UltraButton6"
        Me.UltraButton6.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraGroupBox4
        '
        resources.ApplyResources(Me.UltraGroupBox4, "UltraGroupBox4")
        Appearance4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraGroupBox4.Appearance = Appearance4
        Me.UltraGroupBox4.Controls.Add(Me.b_odbitoci)
        Me.UltraGroupBox4.Controls.Add(Me.t_v_h20_vlera)
        Me.UltraGroupBox4.Controls.Add(Me.t_v_h2o_perq)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel52)
        Me.UltraGroupBox4.Controls.Add(Me.t_v_gjithsejt_pages)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel54)
        Me.UltraGroupBox4.Controls.Add(Me.t_v_kompenzim)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel53)
        Me.UltraGroupBox4.Controls.Add(Me.t_v_Vlera)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel49)
        Me.UltraGroupBox4.Controls.Add(Me.t_v_Cmimi)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel48)
        Me.UltraGroupBox4.Controls.Add(Me.t_v_litra)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel47)
        Me.UltraGroupBox4.Name = "UltraGroupBox4"
        '
        'b_odbitoci
        '
        resources.ApplyResources(Me.b_odbitoci, "b_odbitoci")
        Me.b_odbitoci.Name = "b_odbitoci"
        '
        't_v_h20_vlera
        '
        resources.ApplyResources(Me.t_v_h20_vlera, "t_v_h20_vlera")
        Me.t_v_h20_vlera.MaskInput = "nnn,nnn,nnn"
        Me.t_v_h20_vlera.Name = "t_v_h20_vlera"
        Me.t_v_h20_vlera.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_v_h20_vlera.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_v_h20_vlera.ReadOnly = True
        Me.t_v_h20_vlera.TabStop = False
        '
        't_v_h2o_perq
        '
        resources.ApplyResources(Me.t_v_h2o_perq, "t_v_h2o_perq")
        Me.t_v_h2o_perq.MaskInput = "nnn"
        Me.t_v_h2o_perq.Name = "t_v_h2o_perq"
        Me.t_v_h2o_perq.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_v_h2o_perq.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel52
        '
        resources.ApplyResources(Me.UltraLabel52, "UltraLabel52")
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.UltraLabel52.Appearance = Appearance5
        Me.UltraLabel52.Name = "UltraLabel52"
        '
        't_v_gjithsejt_pages
        '
        resources.ApplyResources(Me.t_v_gjithsejt_pages, "t_v_gjithsejt_pages")
        Me.t_v_gjithsejt_pages.MaskInput = "-nnn,nnn,nnn"
        Me.t_v_gjithsejt_pages.Name = "t_v_gjithsejt_pages"
        Me.t_v_gjithsejt_pages.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_v_gjithsejt_pages.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_v_gjithsejt_pages.ReadOnly = True
        Me.t_v_gjithsejt_pages.TabStop = False
        '
        'UltraLabel54
        '
        resources.ApplyResources(Me.UltraLabel54, "UltraLabel54")
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.UltraLabel54.Appearance = Appearance6
        Me.UltraLabel54.Name = "UltraLabel54"
        '
        't_v_kompenzim
        '
        resources.ApplyResources(Me.t_v_kompenzim, "t_v_kompenzim")
        Me.t_v_kompenzim.MaskInput = "nnn,nnn,nnn"
        Me.t_v_kompenzim.Name = "t_v_kompenzim"
        Me.t_v_kompenzim.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_v_kompenzim.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_v_kompenzim.ReadOnly = True
        Me.t_v_kompenzim.TabStop = False
        '
        'UltraLabel53
        '
        resources.ApplyResources(Me.UltraLabel53, "UltraLabel53")
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.UltraLabel53.Appearance = Appearance7
        Me.UltraLabel53.Name = "UltraLabel53"
        '
        't_v_Vlera
        '
        resources.ApplyResources(Me.t_v_Vlera, "t_v_Vlera")
        Me.t_v_Vlera.MaskInput = "nnn,nnn,nnn"
        Me.t_v_Vlera.Name = "t_v_Vlera"
        Me.t_v_Vlera.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_v_Vlera.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_v_Vlera.ReadOnly = True
        Me.t_v_Vlera.TabStop = False
        '
        'UltraLabel49
        '
        resources.ApplyResources(Me.UltraLabel49, "UltraLabel49")
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.UltraLabel49.Appearance = Appearance8
        Me.UltraLabel49.Name = "UltraLabel49"
        '
        't_v_Cmimi
        '
        resources.ApplyResources(Me.t_v_Cmimi, "t_v_Cmimi")
        Me.t_v_Cmimi.MaskInput = "nnn,nnn,nnn"
        Me.t_v_Cmimi.Name = "t_v_Cmimi"
        Me.t_v_Cmimi.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_v_Cmimi.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel48
        '
        resources.ApplyResources(Me.UltraLabel48, "UltraLabel48")
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel48.Appearance = Appearance9
        Me.UltraLabel48.Name = "UltraLabel48"
        '
        't_v_litra
        '
        resources.ApplyResources(Me.t_v_litra, "t_v_litra")
        Me.t_v_litra.MaskInput = "nnn,nnn,nnn"
        Me.t_v_litra.Name = "t_v_litra"
        Me.t_v_litra.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_v_litra.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_v_litra.ReadOnly = True
        Me.t_v_litra.TabStop = False
        '
        'UltraLabel47
        '
        resources.ApplyResources(Me.UltraLabel47, "UltraLabel47")
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.UltraLabel47.Appearance = Appearance10
        Me.UltraLabel47.Name = "UltraLabel47"
        '
        'UltraGroupBox3
        '
        resources.ApplyResources(Me.UltraGroupBox3, "UltraGroupBox3")
        Appearance11.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.UltraGroupBox3.Appearance = Appearance11
        Me.UltraGroupBox3.Controls.Add(Me.t_id_kooperant)
        Me.UltraGroupBox3.Controls.Add(Me.t_emriMbiemri)
        Me.UltraGroupBox3.Controls.Add(Me.t_id)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel43)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel36)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel29)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel22)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel42)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel35)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel28)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel21)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel41)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel34)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel27)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel20)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel40)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel33)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel26)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel19)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel46)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel39)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel32)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel25)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel18)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel45)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel38)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel31)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel24)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel17)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel44)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel37)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel30)
        Me.UltraGroupBox3.Controls.Add(Me.d28)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel23)
        Me.UltraGroupBox3.Controls.Add(Me.d21)
        Me.UltraGroupBox3.Controls.Add(Me.d29)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel11)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel51)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel56)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel16)
        Me.UltraGroupBox3.Controls.Add(Me.d22)
        Me.UltraGroupBox3.Controls.Add(Me.d14)
        Me.UltraGroupBox3.Controls.Add(Me.d15)
        Me.UltraGroupBox3.Controls.Add(Me.d7)
        Me.UltraGroupBox3.Controls.Add(Me.d27)
        Me.UltraGroupBox3.Controls.Add(Me.d8)
        Me.UltraGroupBox3.Controls.Add(Me.d20)
        Me.UltraGroupBox3.Controls.Add(Me.d30)
        Me.UltraGroupBox3.Controls.Add(Me.t_cena)
        Me.UltraGroupBox3.Controls.Add(Me.d1)
        Me.UltraGroupBox3.Controls.Add(Me.d23)
        Me.UltraGroupBox3.Controls.Add(Me.d13)
        Me.UltraGroupBox3.Controls.Add(Me.d16)
        Me.UltraGroupBox3.Controls.Add(Me.d26)
        Me.UltraGroupBox3.Controls.Add(Me.d6)
        Me.UltraGroupBox3.Controls.Add(Me.d19)
        Me.UltraGroupBox3.Controls.Add(Me.d31)
        Me.UltraGroupBox3.Controls.Add(Me.d9)
        Me.UltraGroupBox3.Controls.Add(Me.d24)
        Me.UltraGroupBox3.Controls.Add(Me.d12)
        Me.UltraGroupBox3.Controls.Add(Me.d17)
        Me.UltraGroupBox3.Controls.Add(Me.d2)
        Me.UltraGroupBox3.Controls.Add(Me.d25)
        Me.UltraGroupBox3.Controls.Add(Me.d10)
        Me.UltraGroupBox3.Controls.Add(Me.d18)
        Me.UltraGroupBox3.Controls.Add(Me.d5)
        Me.UltraGroupBox3.Controls.Add(Me.d11)
        Me.UltraGroupBox3.Controls.Add(Me.d3)
        Me.UltraGroupBox3.Controls.Add(Me.d4)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        '
        't_id_kooperant
        '
        resources.ApplyResources(Me.t_id_kooperant, "t_id_kooperant")
        Me.t_id_kooperant.Name = "t_id_kooperant"
        Me.t_id_kooperant.ReadOnly = True
        Me.t_id_kooperant.TabStop = False
        '
        't_emriMbiemri
        '
        resources.ApplyResources(Me.t_emriMbiemri, "t_emriMbiemri")
        Me.t_emriMbiemri.Name = "t_emriMbiemri"
        Me.t_emriMbiemri.ReadOnly = True
        Me.t_emriMbiemri.TabStop = False
        '
        't_id
        '
        resources.ApplyResources(Me.t_id, "t_id")
        Me.t_id.Name = "t_id"
        Me.t_id.ReadOnly = True
        Me.t_id.TabStop = False
        '
        'UltraLabel43
        '
        resources.ApplyResources(Me.UltraLabel43, "UltraLabel43")
        Me.UltraLabel43.Name = "UltraLabel43"
        '
        'UltraLabel36
        '
        resources.ApplyResources(Me.UltraLabel36, "UltraLabel36")
        Me.UltraLabel36.Name = "UltraLabel36"
        '
        'UltraLabel29
        '
        resources.ApplyResources(Me.UltraLabel29, "UltraLabel29")
        Me.UltraLabel29.Name = "UltraLabel29"
        '
        'UltraLabel22
        '
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        Me.UltraLabel22.Name = "UltraLabel22"
        '
        'UltraLabel42
        '
        resources.ApplyResources(Me.UltraLabel42, "UltraLabel42")
        Me.UltraLabel42.Name = "UltraLabel42"
        '
        'UltraLabel35
        '
        resources.ApplyResources(Me.UltraLabel35, "UltraLabel35")
        Me.UltraLabel35.Name = "UltraLabel35"
        '
        'UltraLabel28
        '
        resources.ApplyResources(Me.UltraLabel28, "UltraLabel28")
        Me.UltraLabel28.Name = "UltraLabel28"
        '
        'UltraLabel21
        '
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'UltraLabel41
        '
        resources.ApplyResources(Me.UltraLabel41, "UltraLabel41")
        Me.UltraLabel41.Name = "UltraLabel41"
        '
        'UltraLabel34
        '
        resources.ApplyResources(Me.UltraLabel34, "UltraLabel34")
        Me.UltraLabel34.Name = "UltraLabel34"
        '
        'UltraLabel27
        '
        resources.ApplyResources(Me.UltraLabel27, "UltraLabel27")
        Me.UltraLabel27.Name = "UltraLabel27"
        '
        'UltraLabel20
        '
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'UltraLabel40
        '
        resources.ApplyResources(Me.UltraLabel40, "UltraLabel40")
        Me.UltraLabel40.Name = "UltraLabel40"
        '
        'UltraLabel33
        '
        resources.ApplyResources(Me.UltraLabel33, "UltraLabel33")
        Me.UltraLabel33.Name = "UltraLabel33"
        '
        'UltraLabel26
        '
        resources.ApplyResources(Me.UltraLabel26, "UltraLabel26")
        Me.UltraLabel26.Name = "UltraLabel26"
        '
        'UltraLabel19
        '
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'UltraLabel46
        '
        resources.ApplyResources(Me.UltraLabel46, "UltraLabel46")
        Me.UltraLabel46.Name = "UltraLabel46"
        '
        'UltraLabel39
        '
        resources.ApplyResources(Me.UltraLabel39, "UltraLabel39")
        Me.UltraLabel39.Name = "UltraLabel39"
        '
        'UltraLabel32
        '
        resources.ApplyResources(Me.UltraLabel32, "UltraLabel32")
        Me.UltraLabel32.Name = "UltraLabel32"
        '
        'UltraLabel25
        '
        resources.ApplyResources(Me.UltraLabel25, "UltraLabel25")
        Me.UltraLabel25.Name = "UltraLabel25"
        '
        'UltraLabel18
        '
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'UltraLabel45
        '
        resources.ApplyResources(Me.UltraLabel45, "UltraLabel45")
        Me.UltraLabel45.Name = "UltraLabel45"
        '
        'UltraLabel38
        '
        resources.ApplyResources(Me.UltraLabel38, "UltraLabel38")
        Me.UltraLabel38.Name = "UltraLabel38"
        '
        'UltraLabel31
        '
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        Me.UltraLabel31.Name = "UltraLabel31"
        '
        'UltraLabel24
        '
        resources.ApplyResources(Me.UltraLabel24, "UltraLabel24")
        Me.UltraLabel24.Name = "UltraLabel24"
        '
        'UltraLabel17
        '
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'UltraLabel44
        '
        resources.ApplyResources(Me.UltraLabel44, "UltraLabel44")
        Me.UltraLabel44.Name = "UltraLabel44"
        '
        'UltraLabel37
        '
        resources.ApplyResources(Me.UltraLabel37, "UltraLabel37")
        Me.UltraLabel37.Name = "UltraLabel37"
        '
        'UltraLabel30
        '
        resources.ApplyResources(Me.UltraLabel30, "UltraLabel30")
        Me.UltraLabel30.Name = "UltraLabel30"
        '
        'd28
        '
        resources.ApplyResources(Me.d28, "d28")
        Me.d28.MaskInput = "nnnn"
        Me.d28.Name = "d28"
        Me.d28.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel23
        '
        resources.ApplyResources(Me.UltraLabel23, "UltraLabel23")
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'd21
        '
        resources.ApplyResources(Me.d21, "d21")
        Me.d21.MaskInput = "nnnn"
        Me.d21.Name = "d21"
        Me.d21.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd29
        '
        resources.ApplyResources(Me.d29, "d29")
        Me.d29.MaskInput = "nnnn"
        Me.d29.Name = "d29"
        Me.d29.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel11
        '
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'UltraLabel51
        '
        resources.ApplyResources(Me.UltraLabel51, "UltraLabel51")
        Me.UltraLabel51.Name = "UltraLabel51"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel56
        '
        resources.ApplyResources(Me.UltraLabel56, "UltraLabel56")
        Me.UltraLabel56.Name = "UltraLabel56"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'd22
        '
        resources.ApplyResources(Me.d22, "d22")
        Me.d22.MaskInput = "nnnn"
        Me.d22.Name = "d22"
        Me.d22.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd14
        '
        resources.ApplyResources(Me.d14, "d14")
        Me.d14.MaskInput = "nnnn"
        Me.d14.Name = "d14"
        Me.d14.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd15
        '
        resources.ApplyResources(Me.d15, "d15")
        Me.d15.MaskInput = "nnnn"
        Me.d15.Name = "d15"
        Me.d15.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd7
        '
        resources.ApplyResources(Me.d7, "d7")
        Me.d7.MaskInput = "nnnn"
        Me.d7.Name = "d7"
        Me.d7.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd27
        '
        resources.ApplyResources(Me.d27, "d27")
        Me.d27.MaskInput = "nnnn"
        Me.d27.Name = "d27"
        Me.d27.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd8
        '
        resources.ApplyResources(Me.d8, "d8")
        Me.d8.MaskInput = "nnnn"
        Me.d8.Name = "d8"
        Me.d8.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd20
        '
        resources.ApplyResources(Me.d20, "d20")
        Me.d20.MaskInput = "nnnn"
        Me.d20.Name = "d20"
        Me.d20.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd30
        '
        resources.ApplyResources(Me.d30, "d30")
        Me.d30.MaskInput = "nnnn"
        Me.d30.Name = "d30"
        Me.d30.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        't_cena
        '
        resources.ApplyResources(Me.t_cena, "t_cena")
        Me.t_cena.MaskInput = "nnn.nn"
        Me.t_cena.Name = "t_cena"
        Me.t_cena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_cena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_cena.ReadOnly = True
        Me.t_cena.TabStop = False
        '
        'd1
        '
        resources.ApplyResources(Me.d1, "d1")
        Me.d1.MaskInput = "nnnn"
        Me.d1.Name = "d1"
        Me.d1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd23
        '
        resources.ApplyResources(Me.d23, "d23")
        Me.d23.MaskInput = "nnnn"
        Me.d23.Name = "d23"
        Me.d23.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd13
        '
        resources.ApplyResources(Me.d13, "d13")
        Me.d13.MaskInput = "nnnn"
        Me.d13.Name = "d13"
        Me.d13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd16
        '
        resources.ApplyResources(Me.d16, "d16")
        Me.d16.MaskInput = "nnnn"
        Me.d16.Name = "d16"
        Me.d16.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd26
        '
        resources.ApplyResources(Me.d26, "d26")
        Me.d26.MaskInput = "nnnn"
        Me.d26.Name = "d26"
        Me.d26.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd6
        '
        resources.ApplyResources(Me.d6, "d6")
        Me.d6.MaskInput = "nnnn"
        Me.d6.Name = "d6"
        Me.d6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd19
        '
        resources.ApplyResources(Me.d19, "d19")
        Me.d19.MaskInput = "nnnn"
        Me.d19.Name = "d19"
        Me.d19.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd31
        '
        resources.ApplyResources(Me.d31, "d31")
        Me.d31.MaskInput = "nnnn"
        Me.d31.Name = "d31"
        Me.d31.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd9
        '
        resources.ApplyResources(Me.d9, "d9")
        Me.d9.MaskInput = "nnnn"
        Me.d9.Name = "d9"
        Me.d9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd24
        '
        resources.ApplyResources(Me.d24, "d24")
        Me.d24.MaskInput = "nnnn"
        Me.d24.Name = "d24"
        Me.d24.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd12
        '
        resources.ApplyResources(Me.d12, "d12")
        Me.d12.MaskInput = "nnnn"
        Me.d12.Name = "d12"
        Me.d12.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd17
        '
        resources.ApplyResources(Me.d17, "d17")
        Me.d17.MaskInput = "nnnn"
        Me.d17.Name = "d17"
        Me.d17.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd2
        '
        resources.ApplyResources(Me.d2, "d2")
        Me.d2.MaskInput = "nnnn"
        Me.d2.Name = "d2"
        Me.d2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd25
        '
        resources.ApplyResources(Me.d25, "d25")
        Me.d25.MaskInput = "nnnn"
        Me.d25.Name = "d25"
        Me.d25.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd10
        '
        resources.ApplyResources(Me.d10, "d10")
        Me.d10.MaskInput = "nnnn"
        Me.d10.Name = "d10"
        Me.d10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd18
        '
        resources.ApplyResources(Me.d18, "d18")
        Me.d18.MaskInput = "nnnn"
        Me.d18.Name = "d18"
        Me.d18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd5
        '
        resources.ApplyResources(Me.d5, "d5")
        Me.d5.MaskInput = "nnnn"
        Me.d5.Name = "d5"
        Me.d5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd11
        '
        resources.ApplyResources(Me.d11, "d11")
        Me.d11.MaskInput = "nnnn"
        Me.d11.Name = "d11"
        Me.d11.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd3
        '
        resources.ApplyResources(Me.d3, "d3")
        Me.d3.MaskInput = "nnnn"
        Me.d3.Name = "d3"
        Me.d3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'd4
        '
        resources.ApplyResources(Me.d4, "d4")
        Me.d4.MaskInput = "nnnn"
        Me.d4.Name = "d4"
        Me.d4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraTabPageControl1
        '
        resources.ApplyResources(Me.UltraTabPageControl1, "UltraTabPageControl1")
        Me.UltraTabPageControl1.Controls.Add(Me.UltraButton3)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraButton2)
        Me.UltraTabPageControl1.Controls.Add(Me.DG2)
        Me.UltraTabPageControl1.Controls.Add(Me._M_Isplata)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl1.Controls.Add(Me._M_Odbitoci)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl1.Controls.Add(Me._M_odb_proc)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl1.Controls.Add(Me._M_Iznos)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl1.Controls.Add(Me._M_Kol)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        '
        'UltraButton3
        '
        resources.ApplyResources(Me.UltraButton3, "UltraButton3")
        Appearance12.Image = My.Resources.Resources.xml_40
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.UltraButton3.Appearance = Appearance12
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.UltraButton3.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton2
        '
        resources.ApplyResources(Me.UltraButton2, "UltraButton2")
        Appearance13.Image = My.Resources.Resources.F6_print_24
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.UltraButton2.Appearance = Appearance13
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.UltraButton2.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'DG2
        '
        resources.ApplyResources(Me.DG2, "DG2")
        Me.DG2.AllowUserToAddRows = False
        Me.DG2.AllowUserToDeleteRows = False
        Me.DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.Column6, Me.Column5, Me.Column7, Me.Column8, Me.Column9})
        Me.DG2.Name = "DG2"
        Me.DG2.ReadOnly = True
        Me.DG2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Column4
        '
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column6
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column5
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column7
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N0"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column9
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N0"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        '_M_Isplata
        '
        resources.ApplyResources(Me._M_Isplata, "_M_Isplata")
        Me._M_Isplata.MaskInput = "nnn,nnn,nnn"
        Me._M_Isplata.Name = "_M_Isplata"
        Me._M_Isplata.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me._M_Isplata.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me._M_Isplata.ReadOnly = True
        '
        'UltraLabel10
        '
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Appearance14.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.UltraLabel10.Appearance = Appearance14
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        '_M_Odbitoci
        '
        resources.ApplyResources(Me._M_Odbitoci, "_M_Odbitoci")
        Me._M_Odbitoci.MaskInput = "nnn,nnn,nnn"
        Me._M_Odbitoci.Name = "_M_Odbitoci"
        Me._M_Odbitoci.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me._M_Odbitoci.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me._M_Odbitoci.ReadOnly = True
        '
        'UltraLabel9
        '
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Appearance15.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.UltraLabel9.Appearance = Appearance15
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        '_M_odb_proc
        '
        resources.ApplyResources(Me._M_odb_proc, "_M_odb_proc")
        Me._M_odb_proc.MaskInput = "nnn,nnn,nnn"
        Me._M_odb_proc.Name = "_M_odb_proc"
        Me._M_odb_proc.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me._M_odb_proc.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me._M_odb_proc.ReadOnly = True
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Appearance16.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.UltraLabel8.Appearance = Appearance16
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        '_M_Iznos
        '
        resources.ApplyResources(Me._M_Iznos, "_M_Iznos")
        Me._M_Iznos.MaskInput = "nnn,nnn,nnn"
        Me._M_Iznos.Name = "_M_Iznos"
        Me._M_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me._M_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me._M_Iznos.ReadOnly = True
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Appearance17.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.UltraLabel7.Appearance = Appearance17
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        '_M_Kol
        '
        resources.ApplyResources(Me._M_Kol, "_M_Kol")
        Me._M_Kol.MaskInput = "nnn,nnn,nnn"
        Me._M_Kol.Name = "_M_Kol"
        Me._M_Kol.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me._M_Kol.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me._M_Kol.ReadOnly = True
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Appearance18.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.UltraLabel6.Appearance = Appearance18
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraTabPageControl3
        '
        resources.ApplyResources(Me.UltraTabPageControl3, "UltraTabPageControl3")
        Me.UltraTabPageControl3.Controls.Add(Me.v_dg3)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraButton5)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraButton4)
        Me.UltraTabPageControl3.Controls.Add(Me.DG3)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        '
        'v_dg3
        '
        resources.ApplyResources(Me.v_dg3, "v_dg3")
        Me.v_dg3.MaskInput = "nnn,nnn,nnn"
        Me.v_dg3.Name = "v_dg3"
        Me.v_dg3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.v_dg3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraButton5
        '
        resources.ApplyResources(Me.UltraButton5, "UltraButton5")
        Appearance19.Image = My.Resources.Resources.edit
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.UltraButton5.Appearance = Appearance19
        Me.UltraButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.UltraButton5.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton5.Name = "UltraButton5"
        Me.UltraButton5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton4
        '
        resources.ApplyResources(Me.UltraButton4, "UltraButton4")
        Appearance20.Image = My.Resources.Resources.F6_print_24
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.UltraButton4.Appearance = Appearance20
        Me.UltraButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.UltraButton4.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'DG3
        '
        resources.ApplyResources(Me.DG3, "DG3")
        Me.DG3.AllowUserToAddRows = False
        Me.DG3.AllowUserToDeleteRows = False
        Me.DG3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column13, Me.Column11, Me.Column12, Me.Column14})
        Me.DG3.Name = "DG3"
        Me.DG3.ReadOnly = True
        Me.DG3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Column10
        '
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        '
        'Column13
        '
        resources.ApplyResources(Me.Column13, "Column13")
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        '
        'Column11
        '
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        '
        'Column12
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N0"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Column14
        '
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Appearance21.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.UltraLabel4.Appearance = Appearance21
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraTabPageControl4
        '
        resources.ApplyResources(Me.UltraTabPageControl4, "UltraTabPageControl4")
        Me.UltraTabPageControl4.Controls.Add(Me._m4_ZaIsplata)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel57)
        Me.UltraTabPageControl4.Controls.Add(Me._m4_Vk_Kol)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel58)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraGroupBox1)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        '
        '_m4_ZaIsplata
        '
        resources.ApplyResources(Me._m4_ZaIsplata, "_m4_ZaIsplata")
        Me._m4_ZaIsplata.MaskInput = "nnn,nnn,nnn"
        Me._m4_ZaIsplata.Name = "_m4_ZaIsplata"
        Me._m4_ZaIsplata.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me._m4_ZaIsplata.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me._m4_ZaIsplata.ReadOnly = True
        '
        'UltraLabel57
        '
        resources.ApplyResources(Me.UltraLabel57, "UltraLabel57")
        Appearance22.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.UltraLabel57.Appearance = Appearance22
        Me.UltraLabel57.Name = "UltraLabel57"
        '
        '_m4_Vk_Kol
        '
        resources.ApplyResources(Me._m4_Vk_Kol, "_m4_Vk_Kol")
        Me._m4_Vk_Kol.MaskInput = "nnn,nnn,nnn"
        Me._m4_Vk_Kol.Name = "_m4_Vk_Kol"
        Me._m4_Vk_Kol.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me._m4_Vk_Kol.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me._m4_Vk_Kol.ReadOnly = True
        '
        'UltraLabel58
        '
        resources.ApplyResources(Me.UltraLabel58, "UltraLabel58")
        Appearance23.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.UltraLabel58.Appearance = Appearance23
        Me.UltraLabel58.Name = "UltraLabel58"
        '
        'UltraGroupBox1
        '
        resources.ApplyResources(Me.UltraGroupBox1, "UltraGroupBox1")
        Me.UltraGroupBox1.Controls.Add(Me.DG4)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        '
        'DG4
        '
        resources.ApplyResources(Me.DG4, "DG4")
        Me.DG4.AllowUserToAddRows = False
        Me.DG4.AllowUserToDeleteRows = False
        Me.DG4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn21, Me.Column16})
        Me.DG4.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DG4.Name = "DG4"
        Me.DG4.ReadOnly = True
        Me.DG4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn16
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N0"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle19
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N0"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle20
        resources.ApplyResources(Me.DataGridViewTextBoxColumn18, "DataGridViewTextBoxColumn18")
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N0"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle21
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.DataGridViewTextBoxColumn21, "DataGridViewTextBoxColumn21")
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'Column16
        '
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПринтОдбраниотКооперантToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'ПринтОдбраниотКооперантToolStripMenuItem
        '
        resources.ApplyResources(Me.ПринтОдбраниотКооперантToolStripMenuItem, "ПринтОдбраниотКооперантToolStripMenuItem")
        Me.ПринтОдбраниотКооперантToolStripMenuItem.Name = "ПринтОдбраниотКооперантToolStripMenuItem"
        '
        'UltraPanel1
        '
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        '
        'UltraPanel1.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel1.ClientArea, "UltraPanel1.ClientArea")
        Me.UltraPanel1.ClientArea.Controls.Add(Me.b_shto_ndales)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.b_fshi_zero)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.c_linija_Search)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.c_mesto_search)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.DG)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.c_opstina_search)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel50)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_ID_serch)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_emri_Serch)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel15)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel14)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel12)
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'b_shto_ndales
        '
        resources.ApplyResources(Me.b_shto_ndales, "b_shto_ndales")
        Me.b_shto_ndales.Name = "b_shto_ndales"
        '
        'b_fshi_zero
        '
        resources.ApplyResources(Me.b_fshi_zero, "b_fshi_zero")
        Me.b_fshi_zero.Name = "b_fshi_zero"
        '
        'UltraButton1
        '
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Appearance24.Image = My.Resources.Resources._32_plus
        Appearance24.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance24.ImageVAlign = Infragistics.Win.VAlign.Middle
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.UltraButton1.Appearance = Appearance24
        Me.UltraButton1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UltraButton1.Name = "UltraButton1"
        '
        'c_linija_Search
        '
        resources.ApplyResources(Me.c_linija_Search, "c_linija_Search")
        resources.ApplyResources(EditorButton1, "EditorButton1")
        Me.c_linija_Search.ButtonsRight.Add(EditorButton1)
        Me.c_linija_Search.Name = "c_linija_Search"
        '
        'c_mesto_search
        '
        resources.ApplyResources(Me.c_mesto_search, "c_mesto_search")
        resources.ApplyResources(EditorButton2, "EditorButton2")
        Me.c_mesto_search.ButtonsRight.Add(EditorButton2)
        Me.c_mesto_search.Name = "c_mesto_search"
        '
        'DG
        '
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column15})
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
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
        'Column15
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'c_opstina_search
        '
        resources.ApplyResources(Me.c_opstina_search, "c_opstina_search")
        resources.ApplyResources(EditorButton3, "EditorButton3")
        Me.c_opstina_search.ButtonsRight.Add(EditorButton3)
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.c_opstina_search.DisplayLayout.Appearance = Appearance25
        Dejnost_ID.Header.VisiblePosition = 0
        Dejnost_Sifra.Header.VisiblePosition = 1
        Dejnost_emri.Header.VisiblePosition = 2
        UltraGridBand1.Columns.AddRange(New Object() {Dejnost_ID, Dejnost_Sifra, Dejnost_emri})
        Me.c_opstina_search.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.c_opstina_search.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_opstina_search.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.c_opstina_search.DisplayLayout.GroupByBox.Appearance = Appearance26
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.c_opstina_search.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.c_opstina_search.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.c_opstina_search.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Me.c_opstina_search.DisplayLayout.MaxColScrollRegions = 1
        Me.c_opstina_search.DisplayLayout.MaxRowScrollRegions = 1
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.c_opstina_search.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.SystemColors.Highlight
        Appearance30.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance30, "Appearance30")
        Me.c_opstina_search.DisplayLayout.Override.ActiveRowAppearance = Appearance30
        Me.c_opstina_search.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_opstina_search.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance31, "Appearance31")
        Me.c_opstina_search.DisplayLayout.Override.CardAreaAppearance = Appearance31
        Appearance32.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance32, "Appearance32")
        Appearance32.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_opstina_search.DisplayLayout.Override.CellAppearance = Appearance32
        Me.c_opstina_search.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.c_opstina_search.DisplayLayout.Override.CellPadding = 0
        Appearance33.BackColor = System.Drawing.SystemColors.Control
        Appearance33.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance33.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance33.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance33, "Appearance33")
        Me.c_opstina_search.DisplayLayout.Override.GroupByRowAppearance = Appearance33
        Me.c_opstina_search.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_opstina_search.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Appearance34.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance34, "Appearance34")
        Me.c_opstina_search.DisplayLayout.Override.RowAppearance = Appearance34
        Me.c_opstina_search.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance35.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance35, "Appearance35")
        Me.c_opstina_search.DisplayLayout.Override.TemplateAddRowAppearance = Appearance35
        Me.c_opstina_search.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_opstina_search.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_opstina_search.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_opstina_search.Name = "c_opstina_search"
        '
        'UltraLabel50
        '
        resources.ApplyResources(Me.UltraLabel50, "UltraLabel50")
        Appearance36.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.UltraLabel50.Appearance = Appearance36
        Me.UltraLabel50.Name = "UltraLabel50"
        '
        't_ID_serch
        '
        resources.ApplyResources(Me.t_ID_serch, "t_ID_serch")
        resources.ApplyResources(EditorButton4, "EditorButton4")
        Me.t_ID_serch.ButtonsRight.Add(EditorButton4)
        Me.t_ID_serch.MaxLength = 150
        Me.t_ID_serch.Name = "t_ID_serch"
        '
        't_emri_Serch
        '
        resources.ApplyResources(Me.t_emri_Serch, "t_emri_Serch")
        resources.ApplyResources(EditorButton5, "EditorButton5")
        Me.t_emri_Serch.ButtonsRight.Add(EditorButton5)
        Me.t_emri_Serch.MaxLength = 150
        Me.t_emri_Serch.Name = "t_emri_Serch"
        '
        'UltraLabel15
        '
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Appearance37.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance37, "Appearance37")
        Me.UltraLabel15.Appearance = Appearance37
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'UltraLabel14
        '
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Appearance38.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.UltraLabel14.Appearance = Appearance38
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'UltraLabel12
        '
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Appearance39.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.UltraLabel12.Appearance = Appearance39
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'UltraPanel2
        '
        resources.ApplyResources(Me.UltraPanel2, "UltraPanel2")
        '
        'UltraPanel2.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel2.ClientArea, "UltraPanel2.ClientArea")
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel13)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.cmb_ProdMesto)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.c_art)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.t_gjith_pagesa)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.c_muaji)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel3)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.c_viti)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel55)
        Me.UltraPanel2.Name = "UltraPanel2"
        '
        'UltraLabel13
        '
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        resources.ApplyResources(Appearance40, "Appearance40")
        Me.UltraLabel13.Appearance = Appearance40
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'cmb_ProdMesto
        '
        resources.ApplyResources(Me.cmb_ProdMesto, "cmb_ProdMesto")
        Appearance41.BackColor = System.Drawing.SystemColors.Window
        Appearance41.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance41, "Appearance41")
        Me.cmb_ProdMesto.DisplayLayout.Appearance = Appearance41
        Me.cmb_ProdMesto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_ProdMesto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance42.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance42.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance42.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance42, "Appearance42")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.Appearance = Appearance42
        Appearance43.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance43, "Appearance43")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance43
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance44.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance44.BackColor2 = System.Drawing.SystemColors.Control
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance44.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance44, "Appearance44")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.PromptAppearance = Appearance44
        Me.cmb_ProdMesto.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_ProdMesto.DisplayLayout.MaxRowScrollRegions = 1
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Appearance45.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance45, "Appearance45")
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveCellAppearance = Appearance45
        Appearance46.BackColor = System.Drawing.SystemColors.Highlight
        Appearance46.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance46, "Appearance46")
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveRowAppearance = Appearance46
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance47, "Appearance47")
        Me.cmb_ProdMesto.DisplayLayout.Override.CardAreaAppearance = Appearance47
        Appearance48.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance48, "Appearance48")
        Appearance48.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_ProdMesto.DisplayLayout.Override.CellAppearance = Appearance48
        Me.cmb_ProdMesto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_ProdMesto.DisplayLayout.Override.CellPadding = 0
        Appearance49.BackColor = System.Drawing.SystemColors.Control
        Appearance49.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance49.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance49.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance49, "Appearance49")
        Me.cmb_ProdMesto.DisplayLayout.Override.GroupByRowAppearance = Appearance49
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance50, "Appearance50")
        Me.cmb_ProdMesto.DisplayLayout.Override.RowAppearance = Appearance50
        Me.cmb_ProdMesto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance51.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance51, "Appearance51")
        Me.cmb_ProdMesto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance51
        Me.cmb_ProdMesto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_ProdMesto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_ProdMesto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        '
        'c_art
        '
        resources.ApplyResources(Me.c_art, "c_art")
        Appearance52.BackColor = System.Drawing.SystemColors.Window
        Appearance52.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance52, "Appearance52")
        Me.c_art.DisplayLayout.Appearance = Appearance52
        Me.c_art.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_art.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance53.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance53.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance53.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance53.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance53, "Appearance53")
        Me.c_art.DisplayLayout.GroupByBox.Appearance = Appearance53
        Appearance54.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance54, "Appearance54")
        Me.c_art.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance54
        Me.c_art.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance55.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance55.BackColor2 = System.Drawing.SystemColors.Control
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance55.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance55, "Appearance55")
        Me.c_art.DisplayLayout.GroupByBox.PromptAppearance = Appearance55
        Me.c_art.DisplayLayout.MaxColScrollRegions = 1
        Me.c_art.DisplayLayout.MaxRowScrollRegions = 1
        Appearance56.BackColor = System.Drawing.SystemColors.Window
        Appearance56.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance56, "Appearance56")
        Me.c_art.DisplayLayout.Override.ActiveCellAppearance = Appearance56
        Appearance57.BackColor = System.Drawing.SystemColors.Highlight
        Appearance57.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance57, "Appearance57")
        Me.c_art.DisplayLayout.Override.ActiveRowAppearance = Appearance57
        Me.c_art.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_art.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance58, "Appearance58")
        Me.c_art.DisplayLayout.Override.CardAreaAppearance = Appearance58
        Appearance59.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance59, "Appearance59")
        Appearance59.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_art.DisplayLayout.Override.CellAppearance = Appearance59
        Me.c_art.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.c_art.DisplayLayout.Override.CellPadding = 0
        Appearance60.BackColor = System.Drawing.SystemColors.Control
        Appearance60.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance60.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance60.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance60.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance60, "Appearance60")
        Me.c_art.DisplayLayout.Override.GroupByRowAppearance = Appearance60
        Me.c_art.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_art.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance61.BackColor = System.Drawing.SystemColors.Window
        Appearance61.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance61, "Appearance61")
        Me.c_art.DisplayLayout.Override.RowAppearance = Appearance61
        Me.c_art.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance62.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance62, "Appearance62")
        Me.c_art.DisplayLayout.Override.TemplateAddRowAppearance = Appearance62
        Me.c_art.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_art.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_art.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_art.Name = "c_art"
        '
        't_gjith_pagesa
        '
        resources.ApplyResources(Me.t_gjith_pagesa, "t_gjith_pagesa")
        Me.t_gjith_pagesa.MaskInput = "nn,nnn,nnn"
        Me.t_gjith_pagesa.Name = "t_gjith_pagesa"
        Me.t_gjith_pagesa.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_gjith_pagesa.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_gjith_pagesa.ReadOnly = True
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        resources.ApplyResources(Appearance63, "Appearance63")
        Me.UltraLabel1.Appearance = Appearance63
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'c_muaji
        '
        resources.ApplyResources(Me.c_muaji, "c_muaji")
        valueListItem25.DataValue = CType(1, Short)
        valueListItem26.DataValue = CType(2, Short)
        valueListItem27.DataValue = CType(3, Short)
        valueListItem28.DataValue = CType(4, Short)
        valueListItem29.DataValue = CType(5, Short)
        valueListItem30.DataValue = CType(6, Short)
        valueListItem31.DataValue = CType(7, Short)
        valueListItem32.DataValue = CType(8, Short)
        valueListItem33.DataValue = CType(9, Short)
        valueListItem34.DataValue = CType(10, Short)
        valueListItem35.DataValue = CType(11, Short)
        valueListItem36.DataValue = CType(12, Short)
        Me.c_muaji.Items.AddRange(New Infragistics.Win.ValueListItem() {valueListItem25, valueListItem26, valueListItem27, valueListItem28, valueListItem29, valueListItem30, valueListItem31, valueListItem32, valueListItem33, valueListItem34, valueListItem35, valueListItem36})
        Me.c_muaji.Name = "c_muaji"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        resources.ApplyResources(Appearance64, "Appearance64")
        Me.UltraLabel2.Appearance = Appearance64
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        resources.ApplyResources(Appearance65, "Appearance65")
        Me.UltraLabel3.Appearance = Appearance65
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'c_viti
        '
        resources.ApplyResources(Me.c_viti, "c_viti")
        valueListItem37.DataValue = CType(2022, Short)
        valueListItem38.DataValue = CType(2023, Short)
        valueListItem39.DataValue = CType(2024, Short)
        valueListItem40.DataValue = CType(2025, Short)
        valueListItem41.DataValue = CType(2026, Short)
        valueListItem42.DataValue = CType(2027, Short)
        valueListItem43.DataValue = CType(2028, Short)
        valueListItem44.DataValue = CType(2029, Short)
        valueListItem45.DataValue = CType(2030, Short)
        Me.c_viti.Items.AddRange(New Infragistics.Win.ValueListItem() {valueListItem37, valueListItem38, valueListItem39, valueListItem40, valueListItem41, valueListItem42, valueListItem43, valueListItem44, valueListItem45})
        Me.c_viti.Name = "c_viti"
        '
        'UltraLabel55
        '
        resources.ApplyResources(Me.UltraLabel55, "UltraLabel55")
        resources.ApplyResources(Appearance66, "Appearance66")
        Me.UltraLabel55.Appearance = Appearance66
        Me.UltraLabel55.Name = "UltraLabel55"
        '
        'UltraPanel3
        '
        resources.ApplyResources(Me.UltraPanel3, "UltraPanel3")
        '
        'UltraPanel3.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel3.ClientArea, "UltraPanel3.ClientArea")
        Me.UltraPanel3.ClientArea.Controls.Add(Me.btn_Otkazi)
        Me.UltraPanel3.ClientArea.Controls.Add(Me.B_Snimi)
        Me.UltraPanel3.Name = "UltraPanel3"
        '
        'btn_Otkazi
        '
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Appearance67.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance67, "Appearance67")
        Me.btn_Otkazi.Appearance = Appearance67
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'B_Snimi
        '
        resources.ApplyResources(Me.B_Snimi, "B_Snimi")
        Appearance68.Image = My.Resources.Resources.F9_incizo_24
        resources.ApplyResources(Appearance68, "Appearance68")
        Me.B_Snimi.Appearance = Appearance68
        Me.B_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Me.B_Snimi.ImageSize = New System.Drawing.Size(24, 24)
        Me.B_Snimi.Name = "B_Snimi"
        Me.B_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabControl1
        '
        resources.ApplyResources(Me.UltraTabControl1, "UltraTabControl1")
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        UltraTab2.TabPage = Me.UltraTabPageControl2
        resources.ApplyResources(UltraTab2, "UltraTab2")
        UltraTab2.ForceApplyResources = ""
        UltraTab1.TabPage = Me.UltraTabPageControl1
        resources.ApplyResources(UltraTab1, "UltraTab1")
        UltraTab1.ForceApplyResources = ""
        UltraTab3.TabPage = Me.UltraTabPageControl3
        resources.ApplyResources(UltraTab3, "UltraTab3")
        UltraTab3.ForceApplyResources = ""
        UltraTab4.TabPage = Me.UltraTabPageControl4
        resources.ApplyResources(UltraTab4, "UltraTab4")
        UltraTab4.ForceApplyResources = ""
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab1, UltraTab3, UltraTab4})
        '
        'UltraTabSharedControlsPage1
        '
        resources.ApplyResources(Me.UltraTabSharedControlsPage1, "UltraTabSharedControlsPage1")
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N0"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'Kooperant_main
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UltraPanel3)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.UltraPanel2)
        Me.KeyPreview = True
        Me.Name = "Kooperant_main"
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox4.ResumeLayout(False)
        Me.UltraGroupBox4.PerformLayout()
        CType(Me.t_v_h20_vlera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_v_h2o_perq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_v_gjithsejt_pages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_v_kompenzim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_v_Vlera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_v_Cmimi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_v_litra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        Me.UltraGroupBox3.PerformLayout()
        CType(Me.t_id_kooperant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_emriMbiemri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_cena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._M_Isplata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._M_Odbitoci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._M_odb_proc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._M_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._M_Kol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.v_dg3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me._m4_ZaIsplata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._m4_Vk_Kol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        CType(Me.DG4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.c_linija_Search, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_mesto_search, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_opstina_search, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ID_serch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_emri_Serch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel2.ClientArea.ResumeLayout(False)
        Me.UltraPanel2.ClientArea.PerformLayout()
        Me.UltraPanel2.ResumeLayout(False)
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_art, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_gjith_pagesa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_muaji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_viti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel3.ClientArea.ResumeLayout(False)
        Me.UltraPanel3.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
