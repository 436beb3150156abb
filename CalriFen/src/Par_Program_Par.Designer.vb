<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Par_Program_Par
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btn_ok = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        Me.cmb_programa = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Login = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_PromCena = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_ProgID = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.CMB_DatumInst = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_online = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.c_firma = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.t_gui = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_id = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.b_plus = New Infragistics.Win.Misc.UltraButton()
        Me.b_minus = New Infragistics.Win.Misc.UltraButton()
        Me.t_gui_kypc = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_limit = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.opt_online_server = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_datumDO = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.t_meseci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.cmb_programa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Login, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_PromCena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ProgID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMB_DatumInst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_online, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_gui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_gui_kypc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_limit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_online_server, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_datumDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_meseci, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(180, 521)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(97, 32)
        Me.btn_ok.TabIndex = 6
        Me.btn_ok.Text = "Сними"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(363, 521)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(97, 32)
        Me.btn_exit.TabIndex = 7
        Me.btn_exit.Text = "Откажи"
        '
        'cmb_programa
        '
        ValueListItem9.DataValue = "KNIG"
        ValueListItem9.DisplayText = "За Книговодители"
        ValueListItem10.DataValue = "DIC"
        ValueListItem10.DisplayText = "За Продавници"
        ValueListItem11.DataValue = "RES"
        ValueListItem11.DisplayText = "За Ресторани"
        ValueListItem12.DataValue = "DICX"
        ValueListItem12.DisplayText = "Продавници Х"
        ValueListItem14.DataValue = "PLTB"
        ValueListItem14.DisplayText = "Плати за Буџетски Корисници"
        ValueListItem15.DataValue = "KON"
        ValueListItem15.DisplayText = "SHOES"
        ValueListItem18.DataValue = "KONX"
        ValueListItem18.DisplayText = "SHOES X"
        ValueListItem19.DataValue = "OBVELIX"
        ValueListItem1.DataValue = "BUTIK"
        ValueListItem1.DisplayText = "BUTIK"
        Me.cmb_programa.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem10, ValueListItem11, ValueListItem12, ValueListItem14, ValueListItem15, ValueListItem18, ValueListItem19, ValueListItem1})
        Me.cmb_programa.Location = New System.Drawing.Point(177, 13)
        Me.cmb_programa.Name = "cmb_programa"
        Me.cmb_programa.Size = New System.Drawing.Size(235, 24)
        Me.cmb_programa.TabIndex = 1
        '
        'UltraLabel4
        '
        Appearance89.TextHAlignAsString = "Right"
        Me.UltraLabel4.Appearance = Appearance89
        Me.UltraLabel4.Location = New System.Drawing.Point(19, 16)
        Me.UltraLabel4.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(151, 21)
        Me.UltraLabel4.TabIndex = 0
        Me.UltraLabel4.Text = "Вид на Програма :"
        '
        'UltraLabel6
        '
        Appearance95.TextHAlignAsString = "Right"
        Me.UltraLabel6.Appearance = Appearance95
        Me.UltraLabel6.Location = New System.Drawing.Point(450, 10)
        Me.UltraLabel6.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(306, 25)
        Me.UltraLabel6.TabIndex = 0
        Me.UltraLabel6.Text = "Користење на Лозинка за влез во програмата :"
        '
        'cmb_Login
        '
        ValueListItem3.DataValue = "NE"
        ValueListItem3.DisplayText = "НЕ"
        ValueListItem4.DataValue = "DA"
        ValueListItem4.DisplayText = "ДА"
        Me.cmb_Login.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.cmb_Login.Location = New System.Drawing.Point(763, 6)
        Me.cmb_Login.Name = "cmb_Login"
        Me.cmb_Login.Size = New System.Drawing.Size(101, 24)
        Me.cmb_Login.TabIndex = 2
        '
        'UltraLabel10
        '
        Appearance97.TextHAlignAsString = "Right"
        Me.UltraLabel10.Appearance = Appearance97
        Me.UltraLabel10.Location = New System.Drawing.Point(450, 40)
        Me.UltraLabel10.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(306, 37)
        Me.UltraLabel10.TabIndex = 0
        Me.UltraLabel10.Text = "Дали корисникот може да промени цени во Малопродажба :"
        '
        'cmb_PromCena
        '
        ValueListItem5.DataValue = "NE"
        ValueListItem5.DisplayText = "НЕ"
        ValueListItem6.DataValue = "DA"
        ValueListItem6.DisplayText = "ДА"
        Me.cmb_PromCena.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6})
        Me.cmb_PromCena.Location = New System.Drawing.Point(763, 40)
        Me.cmb_PromCena.Name = "cmb_PromCena"
        Me.cmb_PromCena.Size = New System.Drawing.Size(101, 24)
        Me.cmb_PromCena.TabIndex = 3
        '
        'UltraLabel5
        '
        Appearance101.TextHAlignAsString = "Right"
        Me.UltraLabel5.Appearance = Appearance101
        Me.UltraLabel5.Location = New System.Drawing.Point(451, 88)
        Me.UltraLabel5.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(151, 21)
        Me.UltraLabel5.TabIndex = 0
        Me.UltraLabel5.Text = "Program ID:"
        '
        't_ProgID
        '
        Me.t_ProgID.Location = New System.Drawing.Point(609, 84)
        Me.t_ProgID.Name = "t_ProgID"
        Me.t_ProgID.Size = New System.Drawing.Size(235, 24)
        Me.t_ProgID.TabIndex = 4
        '
        'CMB_DatumInst
        '
        Me.CMB_DatumInst.DateTime = New Date(2015, 1, 21, 0, 0, 0, 0)
        Me.CMB_DatumInst.Location = New System.Drawing.Point(700, 114)
        Me.CMB_DatumInst.Name = "CMB_DatumInst"
        Me.CMB_DatumInst.Size = New System.Drawing.Size(144, 24)
        Me.CMB_DatumInst.TabIndex = 5
        Me.CMB_DatumInst.Value = New Date(2015, 1, 21, 0, 0, 0, 0)
        '
        'UltraLabel7
        '
        Appearance103.TextHAlignAsString = "Right"
        Me.UltraLabel7.Appearance = Appearance103
        Me.UltraLabel7.Location = New System.Drawing.Point(542, 117)
        Me.UltraLabel7.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(151, 21)
        Me.UltraLabel7.TabIndex = 0
        Me.UltraLabel7.Text = "Datum na instalacija :"
        '
        'UltraLabel8
        '
        Appearance72.TextHAlignAsString = "Right"
        Me.UltraLabel8.Appearance = Appearance72
        Me.UltraLabel8.Location = New System.Drawing.Point(19, 46)
        Me.UltraLabel8.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(151, 21)
        Me.UltraLabel8.TabIndex = 0
        Me.UltraLabel8.Text = "Online :"
        '
        'cmb_online
        '
        ValueListItem16.DataValue = "DEMO"
        ValueListItem16.DisplayText = "DEMO"
        ValueListItem17.DataValue = "NODEMO"
        ValueListItem17.DisplayText = "NODEMO"
        Me.cmb_online.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem16, ValueListItem17})
        Me.cmb_online.Location = New System.Drawing.Point(177, 43)
        Me.cmb_online.Name = "cmb_online"
        Me.cmb_online.Size = New System.Drawing.Size(235, 24)
        Me.cmb_online.TabIndex = 1
        '
        'DG
        '
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column5, Me.Column3, Me.Column4})
        Me.DG.Location = New System.Drawing.Point(19, 365)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.Size = New System.Drawing.Size(701, 150)
        Me.DG.TabIndex = 8
        '
        'c_firma
        '
        Appearance124.BackColor = System.Drawing.SystemColors.Window
        Appearance124.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.c_firma.DisplayLayout.Appearance = Appearance124
        Me.c_firma.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.c_firma.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance123.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance123.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance123.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance123.BorderColor = System.Drawing.SystemColors.Window
        Me.c_firma.DisplayLayout.GroupByBox.Appearance = Appearance123
        Appearance75.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_firma.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance75
        Me.c_firma.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance120.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance120.BackColor2 = System.Drawing.SystemColors.Control
        Appearance120.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance120.ForeColor = System.Drawing.SystemColors.GrayText
        Me.c_firma.DisplayLayout.GroupByBox.PromptAppearance = Appearance120
        Me.c_firma.DisplayLayout.MaxColScrollRegions = 1
        Me.c_firma.DisplayLayout.MaxRowScrollRegions = 1
        Appearance76.BackColor = System.Drawing.SystemColors.Window
        Appearance76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.c_firma.DisplayLayout.Override.ActiveCellAppearance = Appearance76
        Appearance77.BackColor = System.Drawing.SystemColors.Highlight
        Appearance77.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.c_firma.DisplayLayout.Override.ActiveRowAppearance = Appearance77
        Me.c_firma.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.c_firma.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance78.BackColor = System.Drawing.SystemColors.Window
        Me.c_firma.DisplayLayout.Override.CardAreaAppearance = Appearance78
        Appearance79.BorderColor = System.Drawing.Color.Silver
        Appearance79.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.c_firma.DisplayLayout.Override.CellAppearance = Appearance79
        Me.c_firma.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.c_firma.DisplayLayout.Override.CellPadding = 0
        Appearance80.BackColor = System.Drawing.SystemColors.Control
        Appearance80.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance80.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance80.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance80.BorderColor = System.Drawing.SystemColors.Window
        Me.c_firma.DisplayLayout.Override.GroupByRowAppearance = Appearance80
        Appearance81.TextHAlignAsString = "Left"
        Me.c_firma.DisplayLayout.Override.HeaderAppearance = Appearance81
        Me.c_firma.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.c_firma.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance82.BackColor = System.Drawing.SystemColors.Window
        Appearance82.BorderColor = System.Drawing.Color.Silver
        Me.c_firma.DisplayLayout.Override.RowAppearance = Appearance82
        Me.c_firma.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance83.BackColor = System.Drawing.SystemColors.ControlLight
        Me.c_firma.DisplayLayout.Override.TemplateAddRowAppearance = Appearance83
        Me.c_firma.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.c_firma.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.c_firma.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.c_firma.Location = New System.Drawing.Point(177, 130)
        Me.c_firma.Name = "c_firma"
        Me.c_firma.Size = New System.Drawing.Size(270, 25)
        Me.c_firma.TabIndex = 9
        '
        't_gui
        '
        Me.t_gui.Location = New System.Drawing.Point(177, 161)
        Me.t_gui.Name = "t_gui"
        Me.t_gui.Size = New System.Drawing.Size(270, 24)
        Me.t_gui.TabIndex = 10
        '
        't_id
        '
        Me.t_id.Location = New System.Drawing.Point(177, 72)
        Me.t_id.Name = "t_id"
        Me.t_id.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_id.ReadOnly = True
        Me.t_id.Size = New System.Drawing.Size(146, 24)
        Me.t_id.TabIndex = 11
        '
        'UltraLabel1
        '
        Appearance102.TextHAlignAsString = "Right"
        Me.UltraLabel1.Appearance = Appearance102
        Me.UltraLabel1.Location = New System.Drawing.Point(71, 132)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel1.TabIndex = 12
        Me.UltraLabel1.Text = "firma"
        '
        'UltraLabel2
        '
        Appearance122.TextHAlignAsString = "Right"
        Me.UltraLabel2.Appearance = Appearance122
        Me.UltraLabel2.Location = New System.Drawing.Point(71, 161)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel2.TabIndex = 12
        Me.UltraLabel2.Text = "gui"
        '
        'UltraLabel3
        '
        Appearance104.TextHAlignAsString = "Right"
        Me.UltraLabel3.Appearance = Appearance104
        Me.UltraLabel3.Location = New System.Drawing.Point(70, 191)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel3.TabIndex = 12
        Me.UltraLabel3.Text = "limit"
        '
        'b_plus
        '
        Me.b_plus.Location = New System.Drawing.Point(180, 221)
        Me.b_plus.Name = "b_plus"
        Me.b_plus.Size = New System.Drawing.Size(75, 30)
        Me.b_plus.TabIndex = 14
        Me.b_plus.Text = "+"
        '
        'b_minus
        '
        Me.b_minus.Location = New System.Drawing.Point(282, 221)
        Me.b_minus.Name = "b_minus"
        Me.b_minus.Size = New System.Drawing.Size(75, 30)
        Me.b_minus.TabIndex = 14
        Me.b_minus.Text = "-"
        '
        't_gui_kypc
        '
        Me.t_gui_kypc.Location = New System.Drawing.Point(177, 100)
        Me.t_gui_kypc.Name = "t_gui_kypc"
        Me.t_gui_kypc.ReadOnly = True
        Me.t_gui_kypc.Size = New System.Drawing.Size(270, 24)
        Me.t_gui_kypc.TabIndex = 10
        '
        'UltraLabel9
        '
        Appearance105.TextHAlignAsString = "Right"
        Me.UltraLabel9.Appearance = Appearance105
        Me.UltraLabel9.Location = New System.Drawing.Point(71, 100)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel9.TabIndex = 12
        Me.UltraLabel9.Text = "gui i ketij prg"
        '
        't_limit
        '
        Me.t_limit.Location = New System.Drawing.Point(177, 191)
        Me.t_limit.Name = "t_limit"
        Me.t_limit.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_limit.Size = New System.Drawing.Size(112, 24)
        Me.t_limit.TabIndex = 11
        '
        'UltraButton1
        '
        Me.UltraButton1.Location = New System.Drawing.Point(453, 132)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(62, 23)
        Me.UltraButton1.TabIndex = 15
        Me.UltraButton1.Text = "+++"
        '
        'opt_online_server
        '
        ValueListItem2.DataValue = "1"
        ValueListItem2.DisplayText = "ДА"
        ValueListItem7.DataValue = "0"
        ValueListItem7.DisplayText = "НЕ"
        Me.opt_online_server.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem2, ValueListItem7})
        Me.opt_online_server.Location = New System.Drawing.Point(700, 275)
        Me.opt_online_server.Name = "opt_online_server"
        Me.opt_online_server.Size = New System.Drawing.Size(164, 24)
        Me.opt_online_server.TabIndex = 16
        '
        'UltraLabel14
        '
        Me.UltraLabel14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UltraLabel14.Location = New System.Drawing.Point(522, 279)
        Me.UltraLabel14.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(100, 21)
        Me.UltraLabel14.TabIndex = 17
        Me.UltraLabel14.Text = "On line server :"
        '
        'UltraLabel11
        '
        Appearance106.TextHAlignAsString = "Right"
        Me.UltraLabel11.Appearance = Appearance106
        Me.UltraLabel11.Location = New System.Drawing.Point(542, 194)
        Me.UltraLabel11.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(151, 21)
        Me.UltraLabel11.TabIndex = 0
        Me.UltraLabel11.Text = "Datum DO  :"
        '
        'cmb_datumDO
        '
        Me.cmb_datumDO.DateTime = New Date(2015, 1, 21, 0, 0, 0, 0)
        Me.cmb_datumDO.Location = New System.Drawing.Point(700, 191)
        Me.cmb_datumDO.Name = "cmb_datumDO"
        Me.cmb_datumDO.Size = New System.Drawing.Size(144, 24)
        Me.cmb_datumDO.TabIndex = 5
        Me.cmb_datumDO.Value = New Date(2015, 1, 21, 0, 0, 0, 0)
        '
        't_meseci
        '
        Me.t_meseci.Location = New System.Drawing.Point(700, 157)
        Me.t_meseci.Name = "t_meseci"
        Me.t_meseci.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_meseci.Size = New System.Drawing.Size(100, 24)
        Me.t_meseci.TabIndex = 18
        '
        'UltraLabel12
        '
        Appearance107.TextHAlignAsString = "Right"
        Me.UltraLabel12.Appearance = Appearance107
        Me.UltraLabel12.Location = New System.Drawing.Point(542, 160)
        Me.UltraLabel12.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(151, 21)
        Me.UltraLabel12.TabIndex = 0
        Me.UltraLabel12.Text = "Meseci :"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "firma id"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "firma"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "gui"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 250
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "klient limit"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'Column1
        '
        Me.Column1.HeaderText = "id"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "firma id"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 50
        '
        'Column5
        '
        Me.Column5.HeaderText = "firma"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 200
        '
        'Column3
        '
        Me.Column3.HeaderText = "gui"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 250
        '
        'Column4
        '
        Me.Column4.HeaderText = "klient limit"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'Par_Program_Par
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 565)
        Me.Controls.Add(Me.t_meseci)
        Me.Controls.Add(Me.opt_online_server)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.b_minus)
        Me.Controls.Add(Me.b_plus)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.t_limit)
        Me.Controls.Add(Me.t_id)
        Me.Controls.Add(Me.t_gui_kypc)
        Me.Controls.Add(Me.t_gui)
        Me.Controls.Add(Me.c_firma)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.cmb_datumDO)
        Me.Controls.Add(Me.CMB_DatumInst)
        Me.Controls.Add(Me.cmb_PromCena)
        Me.Controls.Add(Me.t_ProgID)
        Me.Controls.Add(Me.cmb_Login)
        Me.Controls.Add(Me.cmb_online)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.cmb_programa)
        Me.Controls.Add(Me.UltraLabel12)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Par_Program_Par"
        Me.Text = "Параметри на програмата"
        CType(Me.cmb_programa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Login, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_PromCena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ProgID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMB_DatumInst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_online, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_gui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_gui_kypc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_limit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_online_server, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_datumDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_meseci, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_ok As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_programa As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Login As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_PromCena As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_ProgID As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents CMB_DatumInst As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_online As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_firma As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents t_gui As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_id As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents b_plus As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_minus As Infragistics.Win.Misc.UltraButton
    Friend WithEvents t_gui_kypc As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_limit As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents opt_online_server As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_datumDO As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents t_meseci As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
End Class
