<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Izves_DnevenPromet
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
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.DG_Col0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Shiko = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'cmb_ProdMesto
        '
        Me.cmb_ProdMesto.Location = New System.Drawing.Point(105, 12)
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        Me.cmb_ProdMesto.Size = New System.Drawing.Size(300, 21)
        Me.cmb_ProdMesto.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(420, 15)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(50, 21)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Датум"
        '
        'cmb_data
        '
        Me.cmb_data.Location = New System.Drawing.Point(470, 12)
        Me.cmb_data.Name = "cmb_data"
        Me.cmb_data.Size = New System.Drawing.Size(110, 21)
        Me.cmb_data.TabIndex = 3
        Me.cmb_data.MaskInput = "dd.mm.yyyy"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DG_Col0, Me.DG_Col1, Me.DG_Col2, Me.DG_Col3, Me.DG_Col4, Me.DG_Col5, Me.DG_Col6, Me.DG_Col7, Me.DG_Col8, Me.DG_Col9})
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Location = New System.Drawing.Point(12, 45)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(876, 420)
        Me.DG.TabIndex = 4
        Me.DG_Col0.HeaderText = "Вид"
        Me.DG_Col0.Name = "DG_Col0"
        Me.DG_Col0.Width = 80
        Me.DG_Col1.HeaderText = "Орг.ед."
        Me.DG_Col1.Name = "DG_Col1"
        Me.DG_Col1.Width = 70
        Me.DG_Col2.HeaderText = "Корисник"
        Me.DG_Col2.Name = "DG_Col2"
        Me.DG_Col2.Width = 70
        Me.DG_Col3.HeaderText = "Број"
        Me.DG_Col3.Name = "DG_Col3"
        Me.DG_Col3.Width = 70
        Me.DG_Col4.HeaderText = "Купувач"
        Me.DG_Col4.Name = "DG_Col4"
        Me.DG_Col4.Width = 250
        Me.DG_Col5.HeaderText = "Износ"
        Me.DG_Col5.Name = "DG_Col5"
        Me.DG_Col5.Width = 120
        Me.DG_Col6.HeaderText = "Save"
        Me.DG_Col6.Name = "DG_Col6"
        Me.DG_Col6.Width = 10
        Me.DG_Col6.Visible = False
        Me.DG_Col7.HeaderText = "Storno"
        Me.DG_Col7.Name = "DG_Col7"
        Me.DG_Col7.Width = 10
        Me.DG_Col7.Visible = False
        Me.DG_Col8.HeaderText = "FID"
        Me.DG_Col8.Name = "DG_Col8"
        Me.DG_Col8.Width = 10
        Me.DG_Col8.Visible = False
        Me.DG_Col9.HeaderText = "Датум"
        Me.DG_Col9.Name = "DG_Col9"
        Me.DG_Col9.Width = 10
        Me.DG_Col9.Visible = False
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(560, 478)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(80, 21)
        Me.UltraLabel3.TabIndex = 5
        Me.UltraLabel3.Text = "Вкупно"
        '
        't_vkupno
        '
        Me.t_vkupno.Location = New System.Drawing.Point(640, 475)
        Me.t_vkupno.Name = "t_vkupno"
        Me.t_vkupno.Size = New System.Drawing.Size(140, 21)
        Me.t_vkupno.TabIndex = 6
        Me.t_vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_vkupno.MaskInput = "-nnnnnnnnn.nn"
        '
        'btn_Shiko
        '
        Me.btn_Shiko.Location = New System.Drawing.Point(12, 510)
        Me.btn_Shiko.Name = "btn_Shiko"
        Me.btn_Shiko.Size = New System.Drawing.Size(110, 35)
        Me.btn_Shiko.TabIndex = 7
        Me.btn_Shiko.Text = "Прегледај"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(778, 510)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(110, 35)
        Me.btn_exit.TabIndex = 8
        Me.btn_exit.Text = "Излез"
        '
        'MatEX_Izves_DnevenPromet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.cmb_ProdMesto, Me.UltraLabel2, Me.cmb_data, Me.DG, Me.UltraLabel3, Me.t_vkupno, Me.btn_Shiko, Me.btn_exit})
        Me.Name = "MatEX_Izves_DnevenPromet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Дневен промет"
        CType(Me.t_vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents DG_Col0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_vkupno As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_Shiko As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
