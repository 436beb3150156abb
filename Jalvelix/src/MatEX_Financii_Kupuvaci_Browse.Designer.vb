<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Financii_Kupuvaci_Browse
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UltraChart1 = New Infragistics.Win.UltraWinChart.UltraChart()
        Me.panel_label = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel2 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel3 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel4 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel5 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_OE = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_OD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Do = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_kupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_vidplac = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_llojDok = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_razlika = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_dolz = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_pobaruva = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_saldo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lbl_deviza = New Infragistics.Win.Misc.UltraLabel()
        Me.t_iznosDeviza = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_new = New Infragistics.Win.Misc.UltraButton()
        Me.btn_update = New Infragistics.Win.Misc.UltraButton()
        Me.btn_delete = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_OE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_kupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_vidplac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_llojDok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_razlika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_dolz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_pobaruva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_saldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_iznosDeviza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(90, 21)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Орг. единица"
        '
        'cmb_OE
        '
        Me.cmb_OE.Location = New System.Drawing.Point(105, 12)
        Me.cmb_OE.Name = "cmb_OE"
        Me.cmb_OE.Size = New System.Drawing.Size(260, 21)
        Me.cmb_OE.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(375, 15)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(30, 21)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Од"
        '
        'cmb_OD
        '
        Me.cmb_OD.Location = New System.Drawing.Point(405, 12)
        Me.cmb_OD.Name = "cmb_OD"
        Me.cmb_OD.Size = New System.Drawing.Size(105, 21)
        Me.cmb_OD.TabIndex = 3
        Me.cmb_OD.MaskInput = "dd.mm.yyyy"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(515, 15)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(30, 21)
        Me.UltraLabel3.TabIndex = 4
        Me.UltraLabel3.Text = "До"
        '
        'cmb_Do
        '
        Me.cmb_Do.Location = New System.Drawing.Point(545, 12)
        Me.cmb_Do.Name = "cmb_Do"
        Me.cmb_Do.Size = New System.Drawing.Size(105, 21)
        Me.cmb_Do.TabIndex = 5
        Me.cmb_Do.MaskInput = "dd.mm.yyyy"
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(12, 45)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(90, 21)
        Me.UltraLabel6.TabIndex = 6
        Me.UltraLabel6.Text = "Купувач"
        '
        'cmb_kupuvac
        '
        Me.cmb_kupuvac.Location = New System.Drawing.Point(105, 42)
        Me.cmb_kupuvac.Name = "cmb_kupuvac"
        Me.cmb_kupuvac.Size = New System.Drawing.Size(360, 21)
        Me.cmb_kupuvac.TabIndex = 7
        '
        'UltraLabel8
        '
        Me.UltraLabel8.Location = New System.Drawing.Point(475, 45)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(70, 21)
        Me.UltraLabel8.TabIndex = 8
        Me.UltraLabel8.Text = "Плаќање"
        '
        'cmb_vidplac
        '
        Me.cmb_vidplac.Location = New System.Drawing.Point(545, 42)
        Me.cmb_vidplac.Name = "cmb_vidplac"
        Me.cmb_vidplac.Size = New System.Drawing.Size(105, 21)
        Me.cmb_vidplac.TabIndex = 9
        Dim cmb_vidplac_Item0 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_vidplac_Item0.DataValue = "D"
        cmb_vidplac_Item0.DisplayText = "Одложено"
        Dim cmb_vidplac_Item1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_vidplac_Item1.DataValue = "G"
        cmb_vidplac_Item1.DisplayText = "Готовина"
        Dim cmb_vidplac_Item2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_vidplac_Item2.DataValue = "Z"
        cmb_vidplac_Item2.DisplayText = "Жиро сметка"
        Me.cmb_vidplac.Items.AddRange(New Infragistics.Win.ValueListItem() {cmb_vidplac_Item0, cmb_vidplac_Item1, cmb_vidplac_Item2})
        Dim cmb_vidplac_Button As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        cmb_vidplac_Button.Text = "X"
        Me.cmb_vidplac.ButtonsRight.Add(cmb_vidplac_Button)
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Location = New System.Drawing.Point(660, 15)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(80, 21)
        Me.UltraLabel7.TabIndex = 10
        Me.UltraLabel7.Text = "Документ"
        '
        'cmb_llojDok
        '
        Me.cmb_llojDok.Location = New System.Drawing.Point(740, 12)
        Me.cmb_llojDok.Name = "cmb_llojDok"
        Me.cmb_llojDok.Size = New System.Drawing.Size(150, 21)
        Me.cmb_llojDok.TabIndex = 11
        Dim cmb_llojDok_Item0 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_llojDok_Item0.DataValue = "663550"
        cmb_llojDok_Item0.DisplayText = "Фактура"
        Dim cmb_llojDok_Item1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_llojDok_Item1.DataValue = "663660"
        cmb_llojDok_Item1.DisplayText = "Испратница"
        Dim cmb_llojDok_Item2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_llojDok_Item2.DataValue = "663552"
        cmb_llojDok_Item2.DisplayText = "Повратница од Купувач"
        Dim cmb_llojDok_Item3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_llojDok_Item3.DataValue = "663556"
        cmb_llojDok_Item3.DisplayText = "Месечна Фактура"
        Me.cmb_llojDok.Items.AddRange(New Infragistics.Win.ValueListItem() {cmb_llojDok_Item0, cmb_llojDok_Item1, cmb_llojDok_Item2, cmb_llojDok_Item3})
        Dim cmb_llojDok_Button As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        cmb_llojDok_Button.Text = "X"
        Me.cmb_llojDok.ButtonsRight.Add(cmb_llojDok_Button)
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(660, 45)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(80, 21)
        Me.UltraLabel5.TabIndex = 12
        Me.UltraLabel5.Text = "Салдо над"
        '
        'txt_razlika
        '
        Me.txt_razlika.Location = New System.Drawing.Point(740, 42)
        Me.txt_razlika.Name = "txt_razlika"
        Me.txt_razlika.Size = New System.Drawing.Size(100, 21)
        Me.txt_razlika.TabIndex = 13
        Me.txt_razlika.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_razlika.MaskInput = "-nnnnnnnnn.nn"
        '
        'UltraButton1
        '
        Me.UltraButton1.Location = New System.Drawing.Point(845, 40)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(100, 25)
        Me.UltraButton1.TabIndex = 14
        Me.UltraButton1.Text = "Над салдо"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column5, Me.Column6, Me.Column4, Me.Column9, Me.Column8, Me.Column10, Me.Column19, Me.Column7})
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Location = New System.Drawing.Point(12, 75)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(956, 420)
        Me.DG.TabIndex = 15
        Me.Column1.HeaderText = "Орг.ед."
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 70
        Me.Column2.HeaderText = "Датум"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 90
        Me.Column3.HeaderText = "Вид"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 60
        Me.Column5.HeaderText = "Шифра"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 60
        Me.Column6.HeaderText = "Купувач"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 200
        Me.Column4.HeaderText = "Опис"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 200
        Me.Column9.HeaderText = "Должи"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 100
        Me.Column8.HeaderText = "Побарува"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 100
        Me.Column10.HeaderText = "Салдо"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 10
        Me.Column10.Visible = False
        Me.Column19.HeaderText = "FID"
        Me.Column19.Name = "Column19"
        Me.Column19.Width = 10
        Me.Column19.Visible = False
        Me.Column7.HeaderText = "ID"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 10
        Me.Column7.Visible = False
        '
        'DG2
        '
        Me.DG2.AllowUserToAddRows = False
        Me.DG2.AllowUserToDeleteRows = False
        Me.DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.DG2.ReadOnly = True
        Me.DG2.RowHeadersVisible = False
        Me.DG2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG2.Location = New System.Drawing.Point(12, 75)
        Me.DG2.Name = "DG2"
        Me.DG2.Size = New System.Drawing.Size(956, 420)
        Me.DG2.TabIndex = 16
        Me.DataGridViewTextBoxColumn1.HeaderText = "Орг.ед."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 70
        Me.DataGridViewTextBoxColumn2.HeaderText = "Шифра"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 60
        Me.DataGridViewTextBoxColumn3.HeaderText = "Купувач"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 260
        Me.DataGridViewTextBoxColumn4.HeaderText = ""
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 90
        Me.DataGridViewTextBoxColumn5.HeaderText = "Должи"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 110
        Me.DataGridViewTextBoxColumn6.HeaderText = "Побарува"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 110
        Me.DataGridViewTextBoxColumn7.HeaderText = "Салдо"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 110
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(420, 505)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(60, 21)
        Me.UltraLabel4.TabIndex = 17
        Me.UltraLabel4.Text = "Вкупно"
        '
        't_dolz
        '
        Me.t_dolz.Location = New System.Drawing.Point(480, 502)
        Me.t_dolz.Name = "t_dolz"
        Me.t_dolz.Size = New System.Drawing.Size(110, 21)
        Me.t_dolz.TabIndex = 18
        Me.t_dolz.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_dolz.MaskInput = "-nnnnnnnnn.nn"
        '
        't_pobaruva
        '
        Me.t_pobaruva.Location = New System.Drawing.Point(595, 502)
        Me.t_pobaruva.Name = "t_pobaruva"
        Me.t_pobaruva.Size = New System.Drawing.Size(110, 21)
        Me.t_pobaruva.TabIndex = 19
        Me.t_pobaruva.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_pobaruva.MaskInput = "-nnnnnnnnn.nn"
        '
        't_saldo
        '
        Me.t_saldo.Location = New System.Drawing.Point(710, 502)
        Me.t_saldo.Name = "t_saldo"
        Me.t_saldo.Size = New System.Drawing.Size(110, 21)
        Me.t_saldo.TabIndex = 20
        Me.t_saldo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_saldo.MaskInput = "-nnnnnnnnn.nn"
        '
        'lbl_deviza
        '
        Me.lbl_deviza.Location = New System.Drawing.Point(710, 530)
        Me.lbl_deviza.Name = "lbl_deviza"
        Me.lbl_deviza.Size = New System.Drawing.Size(110, 21)
        Me.lbl_deviza.TabIndex = 21
        Me.lbl_deviza.Text = ""
        '
        't_iznosDeviza
        '
        Me.t_iznosDeviza.Location = New System.Drawing.Point(825, 527)
        Me.t_iznosDeviza.Name = "t_iznosDeviza"
        Me.t_iznosDeviza.Size = New System.Drawing.Size(110, 21)
        Me.t_iznosDeviza.TabIndex = 22
        Me.t_iznosDeviza.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_iznosDeviza.MaskInput = "-nnnnnnnnn.nn"
        '
        'btn_new
        '
        Me.btn_new.Location = New System.Drawing.Point(12, 555)
        Me.btn_new.Name = "btn_new"
        Me.btn_new.Size = New System.Drawing.Size(100, 35)
        Me.btn_new.TabIndex = 23
        Me.btn_new.Text = "Нова уплата"
        '
        'btn_update
        '
        Me.btn_update.Location = New System.Drawing.Point(117, 555)
        Me.btn_update.Name = "btn_update"
        Me.btn_update.Size = New System.Drawing.Size(100, 35)
        Me.btn_update.TabIndex = 24
        Me.btn_update.Text = "Промени"
        '
        'btn_delete
        '
        Me.btn_delete.Location = New System.Drawing.Point(222, 555)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(100, 35)
        Me.btn_delete.TabIndex = 25
        Me.btn_delete.Text = "Бриши"
        '
        'btn_Print
        '
        Me.btn_Print.Location = New System.Drawing.Point(327, 555)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(100, 35)
        Me.btn_Print.TabIndex = 26
        Me.btn_Print.Text = "Печати"
        '
        'UltraButton2
        '
        Me.UltraButton2.Location = New System.Drawing.Point(432, 555)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(100, 35)
        Me.UltraButton2.TabIndex = 27
        Me.UltraButton2.Text = "Документ"
        '
        'UltraButton3
        '
        Me.UltraButton3.Location = New System.Drawing.Point(537, 555)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(100, 35)
        Me.UltraButton3.TabIndex = 28
        Me.UltraButton3.Text = "Графикон"
        '
        'UltraButton4
        '
        Me.UltraButton4.Location = New System.Drawing.Point(642, 555)
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.Size = New System.Drawing.Size(100, 35)
        Me.UltraButton4.TabIndex = 29
        Me.UltraButton4.Text = "Затвори графикон"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(868, 555)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(100, 35)
        Me.btn_exit.TabIndex = 30
        Me.btn_exit.Text = "Излез"
        '
        'MatEX_Financii_Kupuvaci_Browse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 600)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.cmb_OE, Me.UltraLabel2, Me.cmb_OD, Me.UltraLabel3, Me.cmb_Do, Me.UltraLabel6, Me.cmb_kupuvac, Me.UltraLabel8, Me.cmb_vidplac, Me.UltraLabel7, Me.cmb_llojDok, Me.UltraLabel5, Me.txt_razlika, Me.UltraButton1, Me.DG, Me.DG2, Me.UltraLabel4, Me.t_dolz, Me.t_pobaruva, Me.t_saldo, Me.lbl_deviza, Me.t_iznosDeviza, Me.btn_new, Me.btn_update, Me.btn_delete, Me.btn_Print, Me.UltraButton2, Me.UltraButton3, Me.UltraButton4, Me.btn_exit})
        Me.Name = "MatEX_Financii_Kupuvaci_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Купувачи - уплати"
        CType(Me.t_iznosDeviza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_saldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_pobaruva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_dolz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_razlika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_llojDok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_vidplac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_kupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_OE, System.ComponentModel.ISupportInitialize).EndInit()
        '
        'UltraChart1, panel_label: the turnover chart and its labels, shown by UltraButton3 over the grid
        '
        Me.UltraChart1.Location = New System.Drawing.Point(12, 75)
        Me.UltraChart1.Name = "UltraChart1"
        Me.UltraChart1.Size = New System.Drawing.Size(956, 380)
        Me.UltraChart1.Visible = False
        Me.panel_label.Location = New System.Drawing.Point(12, 455)
        Me.panel_label.Name = "panel_label"
        Me.panel_label.Size = New System.Drawing.Size(956, 40)
        Me.panel_label.Visible = False
        Me.panel_label.ClientArea.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraPanel2, Me.UltraPanel3, Me.UltraPanel4, Me.UltraPanel5, Me.UltraLabel9, Me.UltraLabel10, Me.UltraLabel11, Me.UltraLabel12})
        Me.DG2.Visible = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraChart1, Me.panel_label})
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents btn_new As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_update As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_delete As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_OE As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_Do As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents cmb_OD As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_saldo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_pobaruva As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_dolz As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_kupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_vidplac As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_razlika As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_iznosDeviza As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lbl_deviza As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
End Class
