<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plt_Buxhet_elkNalozi
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem51 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem52 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem53 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem59 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem64 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.v_Baranjebr = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.v_Datum = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.v_DatumValuta = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.v_VidObrazec = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.p_SmetkaPrimac = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.t_Konto = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.c_Datadospevanost = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
        Me.l_t_celDozn = New Infragistics.Win.Misc.UltraLabel
        Me.t_celdoznaka = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.l_t_naziv = New Infragistics.Win.Misc.UltraLabel
        Me.t_naziv = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.l_t_Smetka = New Infragistics.Win.Misc.UltraLabel
        Me.l_t_rashkonto = New Infragistics.Win.Misc.UltraLabel
        Me.l_t_datados = New Infragistics.Win.Misc.UltraLabel
        Me.C_Smetka = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.l_t_Podprogram = New Infragistics.Win.Misc.UltraLabel
        Me.t_podprograma = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.l_t_EDB = New Infragistics.Win.Misc.UltraLabel
        Me.t_RBR = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.t_danocenProj = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.btn_PNazivPrimac = New Infragistics.Win.Misc.UltraButton
        Me.p_Povikuvanje = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.p_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.l_P_nacin = New Infragistics.Win.Misc.UltraLabel
        Me.l_P_PodPrograma = New Infragistics.Win.Misc.UltraLabel
        Me.p_Podprogram = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.l_P_prihodsmetka = New Infragistics.Win.Misc.UltraLabel
        Me.p_Prihodnasmetka = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.l_P_uplatsmet = New Infragistics.Win.Misc.UltraLabel
        Me.p_UplatSmetka = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.p_nacin = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.l_P_LicKart = New Infragistics.Win.Misc.UltraLabel
        Me.l_P_EDB = New Infragistics.Win.Misc.UltraLabel
        Me.p_LicnaKarta = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.p_DanBroj = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.l_P_naziv = New Infragistics.Win.Misc.UltraLabel
        Me.p_NazivPrimac = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.l_P_Banka = New Infragistics.Win.Misc.UltraLabel
        Me.p_BankaPrimac = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.l_P_smetka = New Infragistics.Win.Misc.UltraLabel
        Me.l_P_Povikuvanje = New Infragistics.Win.Misc.UltraLabel
        Me.btn_NovUpis = New Infragistics.Win.Misc.UltraButton
        Me.v_KontrolnaSuma = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.btn_smimi = New Infragistics.Win.Misc.UltraButton
        Me.btn_brishi = New Infragistics.Win.Misc.UltraButton
        Me.btn_snimidiskte = New Infragistics.Win.Misc.UltraButton
        Me.btn_stampaj = New Infragistics.Win.Misc.UltraButton
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.btn_Izmeni = New Infragistics.Win.Misc.UltraButton
        Me.L_TRZ_ID = New Infragistics.Win.Misc.UltraLabel
        Me.l_Int_tip = New Infragistics.Win.Misc.UltraLabel
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.DG = New Jalvelix.EnterAsTabDataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.v_Baranjebr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v_Datum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v_DatumValuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v_VidObrazec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p_SmetkaPrimac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.t_Konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_celdoznaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_naziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_Smetka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_podprograma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_RBR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_danocenProj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.p_Povikuvanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p_Podprogram, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p_Prihodnasmetka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p_UplatSmetka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p_nacin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p_LicnaKarta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p_DanBroj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p_NazivPrimac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p_BankaPrimac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.v_KontrolnaSuma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'v_Baranjebr
        '
        Me.v_Baranjebr.Location = New System.Drawing.Point(74, 12)
        Me.v_Baranjebr.MaskInput = "nnn"
        Me.v_Baranjebr.MaxValue = 999
        Me.v_Baranjebr.MinValue = 0
        Me.v_Baranjebr.Name = "v_Baranjebr"
        Me.v_Baranjebr.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.v_Baranjebr.ReadOnly = True
        Me.v_Baranjebr.Size = New System.Drawing.Size(42, 24)
        Me.v_Baranjebr.TabIndex = 0
        Me.v_Baranjebr.TabStop = False
        '
        'UltraLabel1
        '
        Appearance73.TextHAlignAsString = "Right"
        Appearance73.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance73
        Me.UltraLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(13, 12)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(55, 24)
        Me.UltraLabel1.TabIndex = 1
        Me.UltraLabel1.Text = "Барање  бр.:"
        '
        'v_Datum
        '
        Me.v_Datum.DateTime = New Date(2014, 7, 15, 0, 0, 0, 0)
        Me.v_Datum.Location = New System.Drawing.Point(168, 11)
        Me.v_Datum.Name = "v_Datum"
        Me.v_Datum.Size = New System.Drawing.Size(108, 24)
        Me.v_Datum.TabIndex = 0
        Me.v_Datum.TabStop = False
        Me.v_Datum.Value = New Date(2014, 7, 15, 0, 0, 0, 0)
        '
        'v_DatumValuta
        '
        Me.v_DatumValuta.DateTime = New Date(2014, 7, 15, 0, 0, 0, 0)
        Me.v_DatumValuta.Location = New System.Drawing.Point(352, 12)
        Me.v_DatumValuta.Name = "v_DatumValuta"
        Me.v_DatumValuta.Size = New System.Drawing.Size(108, 24)
        Me.v_DatumValuta.TabIndex = 1
        Me.v_DatumValuta.TabStop = False
        Me.v_DatumValuta.Value = New Date(2014, 7, 15, 0, 0, 0, 0)
        '
        'UltraLabel2
        '
        Appearance155.TextHAlignAsString = "Center"
        Appearance155.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance155
        Me.UltraLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(122, 12)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(40, 24)
        Me.UltraLabel2.TabIndex = 1
        Me.UltraLabel2.Text = "Датум"
        '
        'UltraLabel3
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance74
        Me.UltraLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(282, 11)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(64, 24)
        Me.UltraLabel3.TabIndex = 1
        Me.UltraLabel3.Text = "Датум на валута"
        '
        'v_VidObrazec
        '
        ValueListItem51.DataValue = "60"
        ValueListItem51.DisplayText = "60 - Образец"
        ValueListItem52.DataValue = "62"
        ValueListItem52.DisplayText = "62 - Образец"
        ValueListItem53.DataValue = "70"
        ValueListItem53.DisplayText = "70 - Образец"
        ValueListItem59.DataValue = "80"
        ValueListItem59.DisplayText = "80 - Образец"
        ValueListItem64.DataValue = "76"
        ValueListItem64.DisplayText = "76 - Образец"
        Me.v_VidObrazec.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem51, ValueListItem52, ValueListItem53, ValueListItem59, ValueListItem64})
        Me.v_VidObrazec.Location = New System.Drawing.Point(530, 12)
        Me.v_VidObrazec.Name = "v_VidObrazec"
        Me.v_VidObrazec.Size = New System.Drawing.Size(135, 24)
        Me.v_VidObrazec.TabIndex = 2
        Me.v_VidObrazec.TabStop = False
        '
        'UltraLabel4
        '
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance86
        Me.UltraLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(466, 12)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(75, 24)
        Me.UltraLabel4.TabIndex = 1
        Me.UltraLabel4.Text = "Вид на образец"
        '
        'p_SmetkaPrimac
        '
        Me.p_SmetkaPrimac.Location = New System.Drawing.Point(133, 22)
        Me.p_SmetkaPrimac.Name = "p_SmetkaPrimac"
        Me.p_SmetkaPrimac.Size = New System.Drawing.Size(236, 24)
        Me.p_SmetkaPrimac.TabIndex = 0
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.t_Konto)
        Me.UltraGroupBox1.Controls.Add(Me.c_Datadospevanost)
        Me.UltraGroupBox1.Controls.Add(Me.l_t_celDozn)
        Me.UltraGroupBox1.Controls.Add(Me.t_celdoznaka)
        Me.UltraGroupBox1.Controls.Add(Me.l_t_naziv)
        Me.UltraGroupBox1.Controls.Add(Me.t_naziv)
        Me.UltraGroupBox1.Controls.Add(Me.l_t_Smetka)
        Me.UltraGroupBox1.Controls.Add(Me.l_t_rashkonto)
        Me.UltraGroupBox1.Controls.Add(Me.l_t_datados)
        Me.UltraGroupBox1.Controls.Add(Me.C_Smetka)
        Me.UltraGroupBox1.Controls.Add(Me.l_t_Podprogram)
        Me.UltraGroupBox1.Controls.Add(Me.t_podprograma)
        Me.UltraGroupBox1.Controls.Add(Me.l_t_EDB)
        Me.UltraGroupBox1.Controls.Add(Me.t_RBR)
        Me.UltraGroupBox1.Controls.Add(Me.t_danocenProj)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(13, 42)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(408, 309)
        Me.UltraGroupBox1.TabIndex = 0
        Me.UltraGroupBox1.Text = "Буџетски корисник"
        '
        't_Konto
        '
        Appearance145.BackColor = System.Drawing.SystemColors.Window
        Appearance145.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.t_Konto.DisplayLayout.Appearance = Appearance145
        Me.t_Konto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.t_Konto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance146.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance146.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance146.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance146.BorderColor = System.Drawing.SystemColors.Window
        Me.t_Konto.DisplayLayout.GroupByBox.Appearance = Appearance146
        Appearance1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.t_Konto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance1
        Me.t_Konto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance2.BackColor2 = System.Drawing.SystemColors.Control
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.t_Konto.DisplayLayout.GroupByBox.PromptAppearance = Appearance2
        Me.t_Konto.DisplayLayout.MaxColScrollRegions = 1
        Me.t_Konto.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t_Konto.DisplayLayout.Override.ActiveCellAppearance = Appearance3
        Appearance4.BackColor = System.Drawing.SystemColors.Highlight
        Appearance4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.t_Konto.DisplayLayout.Override.ActiveRowAppearance = Appearance4
        Me.t_Konto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.t_Konto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Me.t_Konto.DisplayLayout.Override.CardAreaAppearance = Appearance5
        Appearance6.BorderColor = System.Drawing.Color.Silver
        Appearance6.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.t_Konto.DisplayLayout.Override.CellAppearance = Appearance6
        Me.t_Konto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.t_Konto.DisplayLayout.Override.CellPadding = 0
        Appearance7.BackColor = System.Drawing.SystemColors.Control
        Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance7.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.BorderColor = System.Drawing.SystemColors.Window
        Me.t_Konto.DisplayLayout.Override.GroupByRowAppearance = Appearance7
        Appearance8.TextHAlignAsString = "Left"
        Me.t_Konto.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.t_Konto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.t_Konto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Me.t_Konto.DisplayLayout.Override.RowAppearance = Appearance9
        Me.t_Konto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.t_Konto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance10
        Me.t_Konto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.t_Konto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.t_Konto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.t_Konto.Location = New System.Drawing.Point(6, 170)
        Me.t_Konto.Name = "t_Konto"
        Me.t_Konto.Size = New System.Drawing.Size(290, 25)
        Me.t_Konto.TabIndex = 3
        '
        'c_Datadospevanost
        '
        Me.c_Datadospevanost.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.Date
        Me.c_Datadospevanost.InputMask = "{date}"
        Me.c_Datadospevanost.Location = New System.Drawing.Point(302, 22)
        Me.c_Datadospevanost.Name = "c_Datadospevanost"
        Me.c_Datadospevanost.Size = New System.Drawing.Size(100, 22)
        Me.c_Datadospevanost.TabIndex = 0
        Me.c_Datadospevanost.Text = ".."
        '
        'l_t_celDozn
        '
        Me.l_t_celDozn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t_celDozn.Location = New System.Drawing.Point(6, 250)
        Me.l_t_celDozn.Name = "l_t_celDozn"
        Me.l_t_celDozn.Size = New System.Drawing.Size(396, 17)
        Me.l_t_celDozn.TabIndex = 21
        Me.l_t_celDozn.Text = "Цел на дознака :"
        '
        't_celdoznaka
        '
        Me.t_celdoznaka.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_celdoznaka.Location = New System.Drawing.Point(6, 270)
        Me.t_celdoznaka.Name = "t_celdoznaka"
        Me.t_celdoznaka.Size = New System.Drawing.Size(396, 24)
        Me.t_celdoznaka.TabIndex = 6
        '
        'l_t_naziv
        '
        Me.l_t_naziv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t_naziv.Location = New System.Drawing.Point(6, 100)
        Me.l_t_naziv.Name = "l_t_naziv"
        Me.l_t_naziv.Size = New System.Drawing.Size(396, 17)
        Me.l_t_naziv.TabIndex = 21
        Me.l_t_naziv.Text = "Назив и седиште на примач :"
        '
        't_naziv
        '
        Me.t_naziv.Location = New System.Drawing.Point(6, 120)
        Me.t_naziv.Name = "t_naziv"
        Me.t_naziv.Size = New System.Drawing.Size(396, 24)
        Me.t_naziv.TabIndex = 2
        '
        'l_t_Smetka
        '
        Appearance147.TextVAlignAsString = "Middle"
        Me.l_t_Smetka.Appearance = Appearance147
        Me.l_t_Smetka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t_Smetka.Location = New System.Drawing.Point(29, 58)
        Me.l_t_Smetka.Name = "l_t_Smetka"
        Me.l_t_Smetka.Size = New System.Drawing.Size(120, 24)
        Me.l_t_Smetka.TabIndex = 20
        Me.l_t_Smetka.Text = "Сметка на корисник :"
        '
        'l_t_rashkonto
        '
        Me.l_t_rashkonto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t_rashkonto.Location = New System.Drawing.Point(6, 150)
        Me.l_t_rashkonto.Name = "l_t_rashkonto"
        Me.l_t_rashkonto.Size = New System.Drawing.Size(100, 17)
        Me.l_t_rashkonto.TabIndex = 28
        Me.l_t_rashkonto.Text = "Расходно конто"
        '
        'l_t_datados
        '
        Appearance156.TextHAlignAsString = "Center"
        Appearance156.TextVAlignAsString = "Middle"
        Me.l_t_datados.Appearance = Appearance156
        Me.l_t_datados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t_datados.Location = New System.Drawing.Point(166, 22)
        Me.l_t_datados.Name = "l_t_datados"
        Me.l_t_datados.Size = New System.Drawing.Size(130, 24)
        Me.l_t_datados.TabIndex = 1
        Me.l_t_datados.Text = "Датум на доспеаност :"
        '
        'C_Smetka
        '
        Me.C_Smetka.Location = New System.Drawing.Point(155, 58)
        Me.C_Smetka.Name = "C_Smetka"
        Me.C_Smetka.Size = New System.Drawing.Size(247, 24)
        Me.C_Smetka.TabIndex = 1
        '
        'l_t_Podprogram
        '
        Me.l_t_Podprogram.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t_Podprogram.Location = New System.Drawing.Point(302, 150)
        Me.l_t_Podprogram.Name = "l_t_Podprogram"
        Me.l_t_Podprogram.Size = New System.Drawing.Size(100, 17)
        Me.l_t_Podprogram.TabIndex = 23
        Me.l_t_Podprogram.Text = "Подпрограма"
        '
        't_podprograma
        '
        Me.t_podprograma.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.t_podprograma.Location = New System.Drawing.Point(315, 170)
        Me.t_podprograma.Name = "t_podprograma"
        Me.t_podprograma.Size = New System.Drawing.Size(41, 24)
        Me.t_podprograma.TabIndex = 4
        '
        'l_t_EDB
        '
        Me.l_t_EDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t_EDB.Location = New System.Drawing.Point(6, 200)
        Me.l_t_EDB.Name = "l_t_EDB"
        Me.l_t_EDB.Size = New System.Drawing.Size(220, 17)
        Me.l_t_EDB.TabIndex = 22
        Me.l_t_EDB.Text = "Даночен број / ЕДБ"
        '
        't_RBR
        '
        Me.t_RBR.Location = New System.Drawing.Point(76, 22)
        Me.t_RBR.Name = "t_RBR"
        Me.t_RBR.ReadOnly = True
        Me.t_RBR.Size = New System.Drawing.Size(73, 24)
        Me.t_RBR.TabIndex = 0
        Me.t_RBR.TabStop = False
        '
        't_danocenProj
        '
        Me.t_danocenProj.Location = New System.Drawing.Point(6, 220)
        Me.t_danocenProj.Name = "t_danocenProj"
        Me.t_danocenProj.Size = New System.Drawing.Size(220, 24)
        Me.t_danocenProj.TabIndex = 5
        '
        'UltraLabel5
        '
        Appearance148.TextHAlignAsString = "Right"
        Appearance148.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance148
        Me.UltraLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(6, 22)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(74, 24)
        Me.UltraLabel5.TabIndex = 1
        Me.UltraLabel5.Text = "Реден бр.:"
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.btn_PNazivPrimac)
        Me.UltraGroupBox2.Controls.Add(Me.p_Povikuvanje)
        Me.UltraGroupBox2.Controls.Add(Me.p_Iznos)
        Me.UltraGroupBox2.Controls.Add(Me.l_P_nacin)
        Me.UltraGroupBox2.Controls.Add(Me.l_P_PodPrograma)
        Me.UltraGroupBox2.Controls.Add(Me.p_Podprogram)
        Me.UltraGroupBox2.Controls.Add(Me.l_P_prihodsmetka)
        Me.UltraGroupBox2.Controls.Add(Me.p_Prihodnasmetka)
        Me.UltraGroupBox2.Controls.Add(Me.l_P_uplatsmet)
        Me.UltraGroupBox2.Controls.Add(Me.p_UplatSmetka)
        Me.UltraGroupBox2.Controls.Add(Me.p_nacin)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox2.Controls.Add(Me.l_P_LicKart)
        Me.UltraGroupBox2.Controls.Add(Me.l_P_EDB)
        Me.UltraGroupBox2.Controls.Add(Me.p_LicnaKarta)
        Me.UltraGroupBox2.Controls.Add(Me.p_DanBroj)
        Me.UltraGroupBox2.Controls.Add(Me.l_P_naziv)
        Me.UltraGroupBox2.Controls.Add(Me.p_NazivPrimac)
        Me.UltraGroupBox2.Controls.Add(Me.l_P_Banka)
        Me.UltraGroupBox2.Controls.Add(Me.p_BankaPrimac)
        Me.UltraGroupBox2.Controls.Add(Me.l_P_smetka)
        Me.UltraGroupBox2.Controls.Add(Me.p_SmetkaPrimac)
        Me.UltraGroupBox2.Controls.Add(Me.l_P_Povikuvanje)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(427, 42)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(408, 339)
        Me.UltraGroupBox2.TabIndex = 1
        Me.UltraGroupBox2.Text = "ПРИМАЧ"
        '
        'btn_PNazivPrimac
        '
        Me.btn_PNazivPrimac.Location = New System.Drawing.Point(373, 100)
        Me.btn_PNazivPrimac.Name = "btn_PNazivPrimac"
        Me.btn_PNazivPrimac.Size = New System.Drawing.Size(29, 24)
        Me.btn_PNazivPrimac.TabIndex = 3
        Me.btn_PNazivPrimac.Text = "..."
        '
        'p_Povikuvanje
        '
        Me.p_Povikuvanje.Location = New System.Drawing.Point(120, 307)
        Me.p_Povikuvanje.Name = "p_Povikuvanje"
        Me.p_Povikuvanje.Size = New System.Drawing.Size(249, 24)
        Me.p_Povikuvanje.TabIndex = 11
        '
        'p_Iznos
        '
        Me.p_Iznos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p_Iznos.Location = New System.Drawing.Point(244, 191)
        Me.p_Iznos.MaskInput = "nnn,nnn,nnn"
        Me.p_Iznos.Name = "p_Iznos"
        Me.p_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.p_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.p_Iznos.Size = New System.Drawing.Size(125, 24)
        Me.p_Iznos.TabIndex = 6
        '
        'l_P_nacin
        '
        Me.l_P_nacin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_P_nacin.Location = New System.Drawing.Point(301, 251)
        Me.l_P_nacin.Name = "l_P_nacin"
        Me.l_P_nacin.Size = New System.Drawing.Size(68, 17)
        Me.l_P_nacin.TabIndex = 7
        Me.l_P_nacin.Text = "Начин"
        '
        'l_P_PodPrograma
        '
        Me.l_P_PodPrograma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_P_PodPrograma.Location = New System.Drawing.Point(120, 251)
        Me.l_P_PodPrograma.Name = "l_P_PodPrograma"
        Me.l_P_PodPrograma.Size = New System.Drawing.Size(85, 17)
        Me.l_P_PodPrograma.TabIndex = 7
        Me.l_P_PodPrograma.Text = "Подпрограма"
        '
        'p_Podprogram
        '
        Me.p_Podprogram.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.p_Podprogram.Location = New System.Drawing.Point(133, 271)
        Me.p_Podprogram.Name = "p_Podprogram"
        Me.p_Podprogram.Size = New System.Drawing.Size(72, 24)
        Me.p_Podprogram.TabIndex = 9
        '
        'l_P_prihodsmetka
        '
        Me.l_P_prihodsmetka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_P_prihodsmetka.Location = New System.Drawing.Point(14, 251)
        Me.l_P_prihodsmetka.Name = "l_P_prihodsmetka"
        Me.l_P_prihodsmetka.Size = New System.Drawing.Size(100, 17)
        Me.l_P_prihodsmetka.TabIndex = 7
        Me.l_P_prihodsmetka.Text = "Приходна сметка"
        '
        'p_Prihodnasmetka
        '
        Me.p_Prihodnasmetka.Location = New System.Drawing.Point(14, 271)
        Me.p_Prihodnasmetka.Name = "p_Prihodnasmetka"
        Me.p_Prihodnasmetka.Size = New System.Drawing.Size(100, 24)
        Me.p_Prihodnasmetka.TabIndex = 8
        '
        'l_P_uplatsmet
        '
        Me.l_P_uplatsmet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_P_uplatsmet.Location = New System.Drawing.Point(14, 227)
        Me.l_P_uplatsmet.Name = "l_P_uplatsmet"
        Me.l_P_uplatsmet.Size = New System.Drawing.Size(100, 17)
        Me.l_P_uplatsmet.TabIndex = 7
        Me.l_P_uplatsmet.Text = "Уплатна сметка :"
        '
        'p_UplatSmetka
        '
        Me.p_UplatSmetka.Location = New System.Drawing.Point(120, 221)
        Me.p_UplatSmetka.Name = "p_UplatSmetka"
        Me.p_UplatSmetka.Size = New System.Drawing.Size(249, 24)
        Me.p_UplatSmetka.TabIndex = 7
        '
        'p_nacin
        '
        ValueListItem9.DataValue = CType(1, Byte)
        ValueListItem9.DisplayText = "1 - НБРМ"
        ValueListItem10.DataValue = CType(2, Byte)
        ValueListItem10.DisplayText = "2 - Клиринг Куќа"
        ValueListItem11.DataValue = CType(3, Byte)
        ValueListItem11.DisplayText = "3 - Интерен Клиринг"
        Me.p_nacin.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem10, ValueListItem11})
        Me.p_nacin.Location = New System.Drawing.Point(234, 270)
        Me.p_nacin.Name = "p_nacin"
        Me.p_nacin.Size = New System.Drawing.Size(135, 24)
        Me.p_nacin.TabIndex = 10
        '
        'UltraLabel10
        '
        Me.UltraLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(179, 197)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(59, 17)
        Me.UltraLabel10.TabIndex = 7
        Me.UltraLabel10.Text = "ИЗНОС :"
        '
        'l_P_LicKart
        '
        Appearance149.TextHAlignAsString = "Center"
        Me.l_P_LicKart.Appearance = Appearance149
        Me.l_P_LicKart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_P_LicKart.Location = New System.Drawing.Point(14, 166)
        Me.l_P_LicKart.Name = "l_P_LicKart"
        Me.l_P_LicKart.Size = New System.Drawing.Size(100, 24)
        Me.l_P_LicKart.TabIndex = 7
        Me.l_P_LicKart.Text = "Бр. Лична Карта :"
        '
        'l_P_EDB
        '
        Appearance150.TextHAlignAsString = "Center"
        Me.l_P_EDB.Appearance = Appearance150
        Me.l_P_EDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_P_EDB.Location = New System.Drawing.Point(14, 130)
        Me.l_P_EDB.Name = "l_P_EDB"
        Me.l_P_EDB.Size = New System.Drawing.Size(100, 24)
        Me.l_P_EDB.TabIndex = 7
        Me.l_P_EDB.Text = "Даночен број / ЕДБ"
        '
        'p_LicnaKarta
        '
        Me.p_LicnaKarta.Location = New System.Drawing.Point(120, 160)
        Me.p_LicnaKarta.Name = "p_LicnaKarta"
        Me.p_LicnaKarta.Size = New System.Drawing.Size(249, 24)
        Me.p_LicnaKarta.TabIndex = 5
        '
        'p_DanBroj
        '
        Me.p_DanBroj.Location = New System.Drawing.Point(120, 130)
        Me.p_DanBroj.Name = "p_DanBroj"
        Me.p_DanBroj.Size = New System.Drawing.Size(249, 24)
        Me.p_DanBroj.TabIndex = 4
        '
        'l_P_naziv
        '
        Me.l_P_naziv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_P_naziv.Location = New System.Drawing.Point(14, 80)
        Me.l_P_naziv.Name = "l_P_naziv"
        Me.l_P_naziv.Size = New System.Drawing.Size(355, 17)
        Me.l_P_naziv.TabIndex = 7
        Me.l_P_naziv.Text = "Назив на примач :"
        '
        'p_NazivPrimac
        '
        Me.p_NazivPrimac.Location = New System.Drawing.Point(14, 100)
        Me.p_NazivPrimac.Name = "p_NazivPrimac"
        Me.p_NazivPrimac.Size = New System.Drawing.Size(355, 24)
        Me.p_NazivPrimac.TabIndex = 2
        '
        'l_P_Banka
        '
        Appearance151.TextHAlignAsString = "Right"
        Me.l_P_Banka.Appearance = Appearance151
        Me.l_P_Banka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_P_Banka.Location = New System.Drawing.Point(14, 58)
        Me.l_P_Banka.Name = "l_P_Banka"
        Me.l_P_Banka.Size = New System.Drawing.Size(113, 17)
        Me.l_P_Banka.TabIndex = 7
        Me.l_P_Banka.Text = "Банка на примач :"
        Me.l_P_Banka.Visible = False
        '
        'p_BankaPrimac
        '
        Me.p_BankaPrimac.Location = New System.Drawing.Point(133, 52)
        Me.p_BankaPrimac.Name = "p_BankaPrimac"
        Me.p_BankaPrimac.Size = New System.Drawing.Size(236, 24)
        Me.p_BankaPrimac.TabIndex = 1
        Me.p_BankaPrimac.Visible = False
        '
        'l_P_smetka
        '
        Appearance152.TextHAlignAsString = "Right"
        Me.l_P_smetka.Appearance = Appearance152
        Me.l_P_smetka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_P_smetka.Location = New System.Drawing.Point(14, 27)
        Me.l_P_smetka.Name = "l_P_smetka"
        Me.l_P_smetka.Size = New System.Drawing.Size(113, 17)
        Me.l_P_smetka.TabIndex = 7
        Me.l_P_smetka.Text = "Сметка на примач:"
        '
        'l_P_Povikuvanje
        '
        Me.l_P_Povikuvanje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_P_Povikuvanje.Location = New System.Drawing.Point(14, 305)
        Me.l_P_Povikuvanje.Name = "l_P_Povikuvanje"
        Me.l_P_Povikuvanje.Size = New System.Drawing.Size(113, 26)
        Me.l_P_Povikuvanje.TabIndex = 7
        Me.l_P_Povikuvanje.Text = "Повикување број / Одобрување"
        '
        'btn_NovUpis
        '
        Me.btn_NovUpis.Location = New System.Drawing.Point(100, 612)
        Me.btn_NovUpis.Name = "btn_NovUpis"
        Me.btn_NovUpis.Size = New System.Drawing.Size(81, 42)
        Me.btn_NovUpis.TabIndex = 4
        Me.btn_NovUpis.Text = "Нов Упис"
        '
        'v_KontrolnaSuma
        '
        Me.v_KontrolnaSuma.Location = New System.Drawing.Point(741, 11)
        Me.v_KontrolnaSuma.MaskInput = "nnn,nnn,nnn.nn"
        Me.v_KontrolnaSuma.Name = "v_KontrolnaSuma"
        Me.v_KontrolnaSuma.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.v_KontrolnaSuma.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.v_KontrolnaSuma.ReadOnly = True
        Me.v_KontrolnaSuma.Size = New System.Drawing.Size(94, 24)
        Me.v_KontrolnaSuma.TabIndex = 4
        Me.v_KontrolnaSuma.TabStop = False
        '
        'btn_smimi
        '
        Me.btn_smimi.Location = New System.Drawing.Point(13, 612)
        Me.btn_smimi.Name = "btn_smimi"
        Me.btn_smimi.Size = New System.Drawing.Size(81, 42)
        Me.btn_smimi.TabIndex = 2
        Me.btn_smimi.Text = "Сними"
        '
        'btn_brishi
        '
        Me.btn_brishi.Location = New System.Drawing.Point(274, 612)
        Me.btn_brishi.Name = "btn_brishi"
        Me.btn_brishi.Size = New System.Drawing.Size(81, 42)
        Me.btn_brishi.TabIndex = 5
        Me.btn_brishi.Text = "Бриши"
        '
        'btn_snimidiskte
        '
        Me.btn_snimidiskte.Location = New System.Drawing.Point(388, 612)
        Me.btn_snimidiskte.Name = "btn_snimidiskte"
        Me.btn_snimidiskte.Size = New System.Drawing.Size(114, 42)
        Me.btn_snimidiskte.TabIndex = 6
        Me.btn_snimidiskte.Text = "Сними на Дискета / USB"
        '
        'btn_stampaj
        '
        Me.btn_stampaj.Location = New System.Drawing.Point(530, 612)
        Me.btn_stampaj.Name = "btn_stampaj"
        Me.btn_stampaj.Size = New System.Drawing.Size(135, 42)
        Me.btn_stampaj.TabIndex = 7
        Me.btn_stampaj.Text = "Штампај преглед и сними"
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(754, 612)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(81, 42)
        Me.btn_izlez.TabIndex = 8
        Me.btn_izlez.Text = "Излез"
        '
        'UltraLabel16
        '
        Appearance153.TextHAlignAsString = "Center"
        Appearance153.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance153
        Me.UltraLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel16.Location = New System.Drawing.Point(671, 11)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(75, 24)
        Me.UltraLabel16.TabIndex = 1
        Me.UltraLabel16.Text = "Контролна сума"
        '
        'btn_Izmeni
        '
        Me.btn_Izmeni.Location = New System.Drawing.Point(187, 612)
        Me.btn_Izmeni.Name = "btn_Izmeni"
        Me.btn_Izmeni.Size = New System.Drawing.Size(81, 42)
        Me.btn_Izmeni.TabIndex = 3
        Me.btn_Izmeni.Text = "Измени"
        '
        'L_TRZ_ID
        '
        Me.L_TRZ_ID.Location = New System.Drawing.Point(16, 358)
        Me.L_TRZ_ID.Name = "L_TRZ_ID"
        Me.L_TRZ_ID.Size = New System.Drawing.Size(100, 23)
        Me.L_TRZ_ID.TabIndex = 12
        '
        'l_Int_tip
        '
        Me.l_Int_tip.Location = New System.Drawing.Point(153, 358)
        Me.l_Int_tip.Name = "l_Int_tip"
        Me.l_Int_tip.Size = New System.Drawing.Size(100, 23)
        Me.l_Int_tip.TabIndex = 12
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column4, Me.Column3, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.DG.Location = New System.Drawing.Point(13, 387)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(822, 215)
        Me.DG.TabIndex = 5
        '
        'Column1
        '
        Me.Column1.HeaderText = "Ред. бр."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 60
        '
        'Column2
        '
        Me.Column2.HeaderText = "Примач"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 200
        '
        'Column4
        '
        Me.Column4.HeaderText = "Сметка"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 150
        '
        'Column3
        '
        Me.Column3.HeaderText = "Цел на дознака"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 220
        '
        'Column5
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column5.HeaderText = "Износ"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 140
        '
        'Column6
        '
        Me.Column6.HeaderText = "TRZ ИД"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Visible = False
        '
        'Column7
        '
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column7.HeaderText = "Датум"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 80
        '
        'Column8
        '
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column8.HeaderText = "Датум Валута"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'plt_Buxhet_elkNalozi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(852, 666)
        Me.Controls.Add(Me.l_Int_tip)
        Me.Controls.Add(Me.L_TRZ_ID)
        Me.Controls.Add(Me.btn_stampaj)
        Me.Controls.Add(Me.btn_snimidiskte)
        Me.Controls.Add(Me.btn_izlez)
        Me.Controls.Add(Me.btn_brishi)
        Me.Controls.Add(Me.btn_Izmeni)
        Me.Controls.Add(Me.btn_smimi)
        Me.Controls.Add(Me.btn_NovUpis)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraGroupBox2)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.v_KontrolnaSuma)
        Me.Controls.Add(Me.v_VidObrazec)
        Me.Controls.Add(Me.v_DatumValuta)
        Me.Controls.Add(Me.v_Datum)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.v_Baranjebr)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "plt_Buxhet_elkNalozi"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Електронски налози за плаќање"
        CType(Me.v_Baranjebr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v_Datum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v_DatumValuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v_VidObrazec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p_SmetkaPrimac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.t_Konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_celdoznaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_naziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Smetka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_podprograma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_RBR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_danocenProj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.p_Povikuvanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p_Podprogram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p_Prihodnasmetka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p_UplatSmetka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p_nacin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p_LicnaKarta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p_DanBroj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p_NazivPrimac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p_BankaPrimac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v_KontrolnaSuma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
