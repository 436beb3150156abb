<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Kartica_klienti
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_kupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_OD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Do = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.DG_Col0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_dolz = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_pobaruva = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_saldo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_kupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_dolz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_pobaruva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_saldo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(70, 21)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Клиент"
        '
        'cmb_kupuvac
        '
        Me.cmb_kupuvac.Location = New System.Drawing.Point(85, 12)
        Me.cmb_kupuvac.Name = "cmb_kupuvac"
        Me.cmb_kupuvac.Size = New System.Drawing.Size(360, 21)
        Me.cmb_kupuvac.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(460, 15)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(40, 21)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Од"
        '
        'cmb_OD
        '
        Me.cmb_OD.Location = New System.Drawing.Point(500, 12)
        Me.cmb_OD.Name = "cmb_OD"
        Me.cmb_OD.Size = New System.Drawing.Size(110, 21)
        Me.cmb_OD.TabIndex = 3
        Me.cmb_OD.MaskInput = "dd.mm.yyyy"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(620, 15)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(40, 21)
        Me.UltraLabel3.TabIndex = 4
        Me.UltraLabel3.Text = "До"
        '
        'cmb_Do
        '
        Me.cmb_Do.Location = New System.Drawing.Point(660, 12)
        Me.cmb_Do.Name = "cmb_Do"
        Me.cmb_Do.Size = New System.Drawing.Size(110, 21)
        Me.cmb_Do.TabIndex = 5
        Me.cmb_Do.MaskInput = "dd.mm.yyyy"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DG_Col0, Me.DG_Col1, Me.DG_Col2, Me.DG_Col3, Me.DG_Col4, Me.DG_Col5, Me.DG_Col6})
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Location = New System.Drawing.Point(12, 45)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(876, 420)
        Me.DG.TabIndex = 6
        Me.DG_Col0.HeaderText = "Датум"
        Me.DG_Col0.Name = "DG_Col0"
        Me.DG_Col0.Width = 90
        Me.DG_Col1.HeaderText = "Вид"
        Me.DG_Col1.Name = "DG_Col1"
        Me.DG_Col1.Width = 70
        Me.DG_Col2.HeaderText = "Орг.ед."
        Me.DG_Col2.Name = "DG_Col2"
        Me.DG_Col2.Width = 70
        Me.DG_Col3.HeaderText = "Опис"
        Me.DG_Col3.Name = "DG_Col3"
        Me.DG_Col3.Width = 280
        Me.DG_Col4.HeaderText = "Должи"
        Me.DG_Col4.Name = "DG_Col4"
        Me.DG_Col4.Width = 110
        Me.DG_Col5.HeaderText = "Побарува"
        Me.DG_Col5.Name = "DG_Col5"
        Me.DG_Col5.Width = 110
        Me.DG_Col6.HeaderText = "Салдо"
        Me.DG_Col6.Name = "DG_Col6"
        Me.DG_Col6.Width = 110
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(340, 478)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(60, 21)
        Me.UltraLabel4.TabIndex = 7
        Me.UltraLabel4.Text = "Вкупно"
        '
        't_dolz
        '
        Me.t_dolz.Location = New System.Drawing.Point(400, 475)
        Me.t_dolz.Name = "t_dolz"
        Me.t_dolz.Size = New System.Drawing.Size(110, 21)
        Me.t_dolz.TabIndex = 8
        Me.t_dolz.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_dolz.MaskInput = "-nnnnnnnnn.nn"
        '
        't_pobaruva
        '
        Me.t_pobaruva.Location = New System.Drawing.Point(515, 475)
        Me.t_pobaruva.Name = "t_pobaruva"
        Me.t_pobaruva.Size = New System.Drawing.Size(110, 21)
        Me.t_pobaruva.TabIndex = 9
        Me.t_pobaruva.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_pobaruva.MaskInput = "-nnnnnnnnn.nn"
        '
        't_saldo
        '
        Me.t_saldo.Location = New System.Drawing.Point(630, 475)
        Me.t_saldo.Name = "t_saldo"
        Me.t_saldo.Size = New System.Drawing.Size(110, 21)
        Me.t_saldo.TabIndex = 10
        Me.t_saldo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_saldo.MaskInput = "-nnnnnnnnn.nn"
        '
        'btn_Print
        '
        Me.btn_Print.Location = New System.Drawing.Point(12, 530)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(110, 35)
        Me.btn_Print.TabIndex = 11
        Me.btn_Print.Text = "Печати"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(778, 530)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(110, 35)
        Me.btn_exit.TabIndex = 12
        Me.btn_exit.Text = "Излез"
        '
        'MatEX_Kartica_klienti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 580)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.cmb_kupuvac, Me.UltraLabel2, Me.cmb_OD, Me.UltraLabel3, Me.cmb_Do, Me.DG, Me.UltraLabel4, Me.t_dolz, Me.t_pobaruva, Me.t_saldo, Me.btn_Print, Me.btn_exit})
        Me.Name = "MatEX_Kartica_klienti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Картица на клиент"
        CType(Me.t_saldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_pobaruva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_dolz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_kupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_kupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_OD As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Do As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents DG_Col0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_dolz As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_pobaruva As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_saldo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_Print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
