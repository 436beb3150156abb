<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Prodazba_ProFaktura_Browse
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
        Me.DG_Col7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_new = New Infragistics.Win.Misc.UltraButton()
        Me.btn_update = New Infragistics.Win.Misc.UltraButton()
        Me.btn_delete = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.UltraLabel2.Size = New System.Drawing.Size(40, 21)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Од"
        '
        'cmb_OD
        '
        Me.cmb_OD.Location = New System.Drawing.Point(460, 12)
        Me.cmb_OD.Name = "cmb_OD"
        Me.cmb_OD.Size = New System.Drawing.Size(110, 21)
        Me.cmb_OD.TabIndex = 3
        Me.cmb_OD.MaskInput = "dd.mm.yyyy"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(580, 15)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(40, 21)
        Me.UltraLabel3.TabIndex = 4
        Me.UltraLabel3.Text = "До"
        '
        'cmb_Do
        '
        Me.cmb_Do.Location = New System.Drawing.Point(620, 12)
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
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DG_Col0, Me.DG_Col1, Me.DG_Col2, Me.DG_Col3, Me.DG_Col4, Me.DG_Col5, Me.DG_Col6, Me.DG_Col7, Me.DG_Col8, Me.DG_Col9, Me.DG_Col10, Me.DG_Col11, Me.DG_Col12})
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Location = New System.Drawing.Point(12, 45)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(956, 450)
        Me.DG.TabIndex = 6
        Me.DG_Col0.HeaderText = "Орг.ед."
        Me.DG_Col0.Name = "DG_Col0"
        Me.DG_Col0.Width = 70
        Me.DG_Col1.HeaderText = "Датум"
        Me.DG_Col1.Name = "DG_Col1"
        Me.DG_Col1.Width = 90
        Me.DG_Col2.HeaderText = "Вид"
        Me.DG_Col2.Name = "DG_Col2"
        Me.DG_Col2.Width = 60
        Me.DG_Col3.HeaderText = "Број"
        Me.DG_Col3.Name = "DG_Col3"
        Me.DG_Col3.Width = 60
        Me.DG_Col4.HeaderText = "Док. бр."
        Me.DG_Col4.Name = "DG_Col4"
        Me.DG_Col4.Width = 90
        Me.DG_Col5.HeaderText = "Купувач"
        Me.DG_Col5.Name = "DG_Col5"
        Me.DG_Col5.Width = 80
        Me.DG_Col6.HeaderText = "Назив"
        Me.DG_Col6.Name = "DG_Col6"
        Me.DG_Col6.Width = 220
        Me.DG_Col7.HeaderText = "Износ"
        Me.DG_Col7.Name = "DG_Col7"
        Me.DG_Col7.Width = 110
        Me.DG_Col8.HeaderText = "FID"
        Me.DG_Col8.Name = "DG_Col8"
        Me.DG_Col8.Width = 10
        Me.DG_Col8.Visible = False
        Me.DG_Col9.HeaderText = "Опис"
        Me.DG_Col9.Name = "DG_Col9"
        Me.DG_Col9.Width = 150
        Me.DG_Col10.HeaderText = "Курс"
        Me.DG_Col10.Name = "DG_Col10"
        Me.DG_Col10.Width = 10
        Me.DG_Col10.Visible = False
        Me.DG_Col11.HeaderText = "Валута"
        Me.DG_Col11.Name = "DG_Col11"
        Me.DG_Col11.Width = 10
        Me.DG_Col11.Visible = False
        Me.DG_Col12.HeaderText = "Sub"
        Me.DG_Col12.Name = "DG_Col12"
        Me.DG_Col12.Width = 10
        Me.DG_Col12.Visible = False
        '
        'btn_new
        '
        Me.btn_new.Location = New System.Drawing.Point(12, 545)
        Me.btn_new.Name = "btn_new"
        Me.btn_new.Size = New System.Drawing.Size(110, 35)
        Me.btn_new.TabIndex = 7
        Me.btn_new.Text = "Нов"
        '
        'btn_update
        '
        Me.btn_update.Location = New System.Drawing.Point(127, 545)
        Me.btn_update.Name = "btn_update"
        Me.btn_update.Size = New System.Drawing.Size(110, 35)
        Me.btn_update.TabIndex = 8
        Me.btn_update.Text = "Промени"
        '
        'btn_delete
        '
        Me.btn_delete.Location = New System.Drawing.Point(242, 545)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(110, 35)
        Me.btn_delete.TabIndex = 9
        Me.btn_delete.Text = "Бриши"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(858, 545)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(110, 35)
        Me.btn_exit.TabIndex = 10
        Me.btn_exit.Text = "Излез"
        '
        'MatEX_Prodazba_ProFaktura_Browse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 600)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.cmb_ProdMesto, Me.UltraLabel2, Me.cmb_OD, Me.UltraLabel3, Me.cmb_Do, Me.DG, Me.btn_new, Me.btn_update, Me.btn_delete, Me.btn_exit})
        Me.Name = "MatEX_Prodazba_ProFaktura_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Про-Фактури"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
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
    Friend WithEvents DG_Col7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_new As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_update As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_delete As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
