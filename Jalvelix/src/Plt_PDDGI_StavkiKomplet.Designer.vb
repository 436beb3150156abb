<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Plt_PDDGI_StavkiKomplet
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_EDB = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_Subjekt = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_God = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Mesto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_ulica = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_ulicabr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Nasmesto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_tel = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_fax = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_email = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_Drugi = New System.Windows.Forms.Button()
        Me.DG2 = New System.Windows.Forms.DataGridView()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_SnimiDrugi = New System.Windows.Forms.Button()
        Me.t_bturo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_odbitoci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_danOsl = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_persDan = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_neto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_Print = New System.Windows.Forms.Button()
        Me.Btn_SnimiDisk = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.t_EDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Subjekt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_God, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Mesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ulica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ulicabr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Nasmesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_fax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_email, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_bturo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_odbitoci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_danOsl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_persDan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_neto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 16)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(47, 23)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "ЕДБ :"
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(255, 16)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(167, 23)
        Me.UltraLabel2.TabIndex = 0
        Me.UltraLabel2.Text = "Име на правен субјект :"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(836, 16)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(78, 23)
        Me.UltraLabel3.TabIndex = 0
        Me.UltraLabel3.Text = "Гоидина :"
        '
        't_EDB
        '
        Me.t_EDB.Location = New System.Drawing.Point(65, 12)
        Me.t_EDB.Name = "t_EDB"
        Me.t_EDB.ReadOnly = True
        Me.t_EDB.Size = New System.Drawing.Size(184, 24)
        Me.t_EDB.TabIndex = 1
        Me.t_EDB.TabStop = False
        '
        't_Subjekt
        '
        Me.t_Subjekt.Location = New System.Drawing.Point(428, 12)
        Me.t_Subjekt.Name = "t_Subjekt"
        Me.t_Subjekt.ReadOnly = True
        Me.t_Subjekt.Size = New System.Drawing.Size(364, 24)
        Me.t_Subjekt.TabIndex = 1
        Me.t_Subjekt.TabStop = False
        '
        't_God
        '
        Me.t_God.Location = New System.Drawing.Point(909, 12)
        Me.t_God.Name = "t_God"
        Me.t_God.ReadOnly = True
        Me.t_God.Size = New System.Drawing.Size(71, 24)
        Me.t_God.TabIndex = 1
        Me.t_God.TabStop = False
        '
        'DG
        '
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9})
        Me.DG.Location = New System.Drawing.Point(12, 105)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(968, 470)
        Me.DG.TabIndex = 2
        '
        'Column1
        '
        Me.Column1.HeaderText = "Вид"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 30
        '
        'Column2
        '
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle44
        Me.Column2.HeaderText = "Вид на Исплата"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 250
        '
        'Column3
        '
        Me.Column3.HeaderText = "ЕДБГ"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 110
        '
        'Column4
        '
        Me.Column4.HeaderText = "Име и Презиме"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 150
        '
        'Column5
        '
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column5.HeaderText = "Бруто Примања"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 80
        '
        'Column6
        '
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column6.HeaderText = "Одбитоци"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 80
        '
        'Column7
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.Format = "N0"
        DataGridViewCellStyle45.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle45
        Me.Column7.HeaderText = "Даночно Ослободување"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 80
        '
        'Column8
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Format = "N0"
        DataGridViewCellStyle46.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle46
        Me.Column8.HeaderText = "платен перс. данок"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 80
        '
        'Column9
        '
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column9.HeaderText = "Нето Исплата"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 80
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 46)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(47, 23)
        Me.UltraLabel4.TabIndex = 0
        Me.UltraLabel4.Text = "Место:"
        '
        't_Mesto
        '
        Me.t_Mesto.Location = New System.Drawing.Point(65, 42)
        Me.t_Mesto.Name = "t_Mesto"
        Me.t_Mesto.ReadOnly = True
        Me.t_Mesto.Size = New System.Drawing.Size(184, 24)
        Me.t_Mesto.TabIndex = 1
        Me.t_Mesto.TabStop = False
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(255, 46)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(47, 23)
        Me.UltraLabel5.TabIndex = 0
        Me.UltraLabel5.Text = "Улица :"
        '
        't_ulica
        '
        Me.t_ulica.Location = New System.Drawing.Point(317, 42)
        Me.t_ulica.Name = "t_ulica"
        Me.t_ulica.ReadOnly = True
        Me.t_ulica.Size = New System.Drawing.Size(184, 24)
        Me.t_ulica.TabIndex = 1
        Me.t_ulica.TabStop = False
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(530, 46)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(33, 23)
        Me.UltraLabel6.TabIndex = 0
        Me.UltraLabel6.Text = "бр :"
        '
        't_ulicabr
        '
        Me.t_ulicabr.Location = New System.Drawing.Point(569, 42)
        Me.t_ulicabr.Name = "t_ulicabr"
        Me.t_ulicabr.ReadOnly = True
        Me.t_ulicabr.Size = New System.Drawing.Size(49, 24)
        Me.t_ulicabr.TabIndex = 1
        Me.t_ulicabr.TabStop = False
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Location = New System.Drawing.Point(705, 46)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(97, 23)
        Me.UltraLabel7.TabIndex = 0
        Me.UltraLabel7.Text = "Нас. место :"
        '
        't_Nasmesto
        '
        Me.t_Nasmesto.Location = New System.Drawing.Point(808, 42)
        Me.t_Nasmesto.Name = "t_Nasmesto"
        Me.t_Nasmesto.ReadOnly = True
        Me.t_Nasmesto.Size = New System.Drawing.Size(172, 24)
        Me.t_Nasmesto.TabIndex = 1
        Me.t_Nasmesto.TabStop = False
        '
        'UltraLabel8
        '
        Me.UltraLabel8.Location = New System.Drawing.Point(12, 76)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(47, 23)
        Me.UltraLabel8.TabIndex = 0
        Me.UltraLabel8.Text = "Тел :"
        '
        't_tel
        '
        Me.t_tel.Location = New System.Drawing.Point(65, 72)
        Me.t_tel.Name = "t_tel"
        Me.t_tel.ReadOnly = True
        Me.t_tel.Size = New System.Drawing.Size(184, 24)
        Me.t_tel.TabIndex = 1
        Me.t_tel.TabStop = False
        '
        'UltraLabel9
        '
        Me.UltraLabel9.Location = New System.Drawing.Point(264, 76)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(47, 23)
        Me.UltraLabel9.TabIndex = 0
        Me.UltraLabel9.Text = "Fax :"
        '
        't_fax
        '
        Me.t_fax.Location = New System.Drawing.Point(317, 72)
        Me.t_fax.Name = "t_fax"
        Me.t_fax.ReadOnly = True
        Me.t_fax.Size = New System.Drawing.Size(184, 24)
        Me.t_fax.TabIndex = 1
        Me.t_fax.TabStop = False
        '
        'UltraLabel10
        '
        Me.UltraLabel10.Location = New System.Drawing.Point(516, 76)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(47, 23)
        Me.UltraLabel10.TabIndex = 0
        Me.UltraLabel10.Text = "Email :"
        '
        't_email
        '
        Me.t_email.Location = New System.Drawing.Point(569, 72)
        Me.t_email.Name = "t_email"
        Me.t_email.ReadOnly = True
        Me.t_email.Size = New System.Drawing.Size(184, 24)
        Me.t_email.TabIndex = 1
        Me.t_email.TabStop = False
        '
        'btn_Drugi
        '
        Me.btn_Drugi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn_Drugi.Location = New System.Drawing.Point(12, 579)
        Me.btn_Drugi.Name = "btn_Drugi"
        Me.btn_Drugi.Size = New System.Drawing.Size(78, 55)
        Me.btn_Drugi.TabIndex = 3
        Me.btn_Drugi.Text = "Други Примања"
        Me.btn_Drugi.UseVisualStyleBackColor = True
        '
        'DG2
        '
        Me.DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20})
        Me.DG2.Location = New System.Drawing.Point(12, 105)
        Me.DG2.Name = "DG2"
        Me.DG2.RowHeadersVisible = False
        Me.DG2.Size = New System.Drawing.Size(968, 470)
        Me.DG2.TabIndex = 4
        Me.DG2.Visible = False
        '
        'Column10
        '
        Me.Column10.HeaderText = "Вид"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 35
        '
        'Column11
        '
        Me.Column11.HeaderText = "Вид на Исплата"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 200
        '
        'Column12
        '
        Me.Column12.HeaderText = "ЕМБГ"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 120
        '
        'Column13
        '
        Me.Column13.HeaderText = "Име"
        Me.Column13.Name = "Column13"
        '
        'Column14
        '
        Me.Column14.HeaderText = "Презиме"
        Me.Column14.Name = "Column14"
        '
        'Column15
        '
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column15.HeaderText = "Нето Исплата"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 80
        '
        'Column16
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column16.HeaderText = "Даночно Ослободување"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 80
        '
        'Column17
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column17.HeaderText = "Одбитоци (придонеси)"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 80
        '
        'Column18
        '
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column18.HeaderText = "Платен Персонален Данок"
        Me.Column18.Name = "Column18"
        Me.Column18.Width = 80
        '
        'Column19
        '
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column19.HeaderText = "Бруто Приходи"
        Me.Column19.Name = "Column19"
        Me.Column19.Width = 80
        '
        'Column20
        '
        Me.Column20.HeaderText = "Pddgi ID"
        Me.Column20.Name = "Column20"
        Me.Column20.Visible = False
        '
        'btn_SnimiDrugi
        '
        Me.btn_SnimiDrugi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn_SnimiDrugi.Location = New System.Drawing.Point(96, 579)
        Me.btn_SnimiDrugi.Name = "btn_SnimiDrugi"
        Me.btn_SnimiDrugi.Size = New System.Drawing.Size(78, 55)
        Me.btn_SnimiDrugi.TabIndex = 3
        Me.btn_SnimiDrugi.Text = "Сими Други Примања"
        Me.btn_SnimiDrugi.UseVisualStyleBackColor = True
        Me.btn_SnimiDrugi.Visible = False
        '
        't_bturo
        '
        Me.t_bturo.Location = New System.Drawing.Point(553, 596)
        Me.t_bturo.MaskInput = "nnn,nnn,nnn"
        Me.t_bturo.Name = "t_bturo"
        Me.t_bturo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_bturo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_bturo.ReadOnly = True
        Me.t_bturo.Size = New System.Drawing.Size(79, 24)
        Me.t_bturo.TabIndex = 5
        '
        't_odbitoci
        '
        Me.t_odbitoci.Location = New System.Drawing.Point(634, 596)
        Me.t_odbitoci.MaskInput = "nnn,nnn,nnn"
        Me.t_odbitoci.Name = "t_odbitoci"
        Me.t_odbitoci.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_odbitoci.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_odbitoci.ReadOnly = True
        Me.t_odbitoci.Size = New System.Drawing.Size(79, 24)
        Me.t_odbitoci.TabIndex = 5
        '
        't_danOsl
        '
        Me.t_danOsl.Location = New System.Drawing.Point(714, 596)
        Me.t_danOsl.MaskInput = "nnn,nnn,nnn"
        Me.t_danOsl.Name = "t_danOsl"
        Me.t_danOsl.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_danOsl.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_danOsl.ReadOnly = True
        Me.t_danOsl.Size = New System.Drawing.Size(79, 24)
        Me.t_danOsl.TabIndex = 5
        '
        't_persDan
        '
        Me.t_persDan.Location = New System.Drawing.Point(795, 596)
        Me.t_persDan.MaskInput = "nnn,nnn,nnn"
        Me.t_persDan.Name = "t_persDan"
        Me.t_persDan.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_persDan.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_persDan.ReadOnly = True
        Me.t_persDan.Size = New System.Drawing.Size(79, 24)
        Me.t_persDan.TabIndex = 5
        '
        't_neto
        '
        Me.t_neto.Location = New System.Drawing.Point(874, 596)
        Me.t_neto.MaskInput = "nnn,nnn,nnn"
        Me.t_neto.Name = "t_neto"
        Me.t_neto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_neto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_neto.ReadOnly = True
        Me.t_neto.Size = New System.Drawing.Size(79, 24)
        Me.t_neto.TabIndex = 5
        '
        'UltraLabel11
        '
        Me.UltraLabel11.Location = New System.Drawing.Point(490, 599)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(57, 23)
        Me.UltraLabel11.TabIndex = 0
        Me.UltraLabel11.Text = "Вкупно :"
        '
        'btn_Print
        '
        Me.btn_Print.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.btn_Print.Location = New System.Drawing.Point(180, 579)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(78, 55)
        Me.btn_Print.TabIndex = 3
        Me.btn_Print.Text = "Штам пање"
        Me.btn_Print.UseVisualStyleBackColor = True
        '
        'Btn_SnimiDisk
        '
        Me.Btn_SnimiDisk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Btn_SnimiDisk.Location = New System.Drawing.Point(264, 579)
        Me.Btn_SnimiDisk.Name = "Btn_SnimiDisk"
        Me.Btn_SnimiDisk.Size = New System.Drawing.Size(78, 55)
        Me.Btn_SnimiDisk.TabIndex = 3
        Me.Btn_SnimiDisk.Text = "Спреми XML "
        Me.Btn_SnimiDisk.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button1.Location = New System.Drawing.Point(348, 579)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 27)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Карици Принт"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(348, 607)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(136, 27)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Карици ПДФ"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Plt_PDDGI_StavkiKomplet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 646)
        Me.Controls.Add(Me.t_neto)
        Me.Controls.Add(Me.t_persDan)
        Me.Controls.Add(Me.t_danOsl)
        Me.Controls.Add(Me.t_odbitoci)
        Me.Controls.Add(Me.t_bturo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Btn_SnimiDisk)
        Me.Controls.Add(Me.btn_Print)
        Me.Controls.Add(Me.btn_SnimiDrugi)
        Me.Controls.Add(Me.btn_Drugi)
        Me.Controls.Add(Me.t_God)
        Me.Controls.Add(Me.t_Subjekt)
        Me.Controls.Add(Me.t_Nasmesto)
        Me.Controls.Add(Me.t_ulicabr)
        Me.Controls.Add(Me.t_email)
        Me.Controls.Add(Me.t_fax)
        Me.Controls.Add(Me.t_tel)
        Me.Controls.Add(Me.t_ulica)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.t_Mesto)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.t_EDB)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.DG2)
        Me.Controls.Add(Me.DG)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Plt_PDDGI_StavkiKomplet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ПДД-ГИ"
        CType(Me.t_EDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Subjekt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_God, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Mesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ulica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ulicabr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Nasmesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_fax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_email, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_bturo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_odbitoci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_danOsl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_persDan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_neto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
