<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Prodazba_Izlezni_Fakturi_Browse_ObveLix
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
        Me.cmb_Zgrada = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Mesec = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Godina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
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
        Me.btn_new = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.btn_delete = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_Zgrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Mesec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Godina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(60, 21)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Објект"
        '
        'cmb_Zgrada
        '
        Me.cmb_Zgrada.Location = New System.Drawing.Point(75, 12)
        Me.cmb_Zgrada.Name = "cmb_Zgrada"
        Me.cmb_Zgrada.Size = New System.Drawing.Size(300, 21)
        Me.cmb_Zgrada.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(390, 15)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(50, 21)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Месец"
        '
        't_Mesec
        '
        Me.t_Mesec.Location = New System.Drawing.Point(440, 12)
        Me.t_Mesec.Name = "t_Mesec"
        Me.t_Mesec.Size = New System.Drawing.Size(60, 21)
        Me.t_Mesec.TabIndex = 3
        Me.t_Mesec.MaskInput = "nnnnnnnnn"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(510, 15)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(50, 21)
        Me.UltraLabel3.TabIndex = 4
        Me.UltraLabel3.Text = "Година"
        '
        't_Godina
        '
        Me.t_Godina.Location = New System.Drawing.Point(560, 12)
        Me.t_Godina.Name = "t_Godina"
        Me.t_Godina.Size = New System.Drawing.Size(80, 21)
        Me.t_Godina.TabIndex = 5
        Me.t_Godina.MaskInput = "nnnnnnnnn"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(650, 15)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(80, 21)
        Me.UltraLabel4.TabIndex = 6
        Me.UltraLabel4.Text = "Орг. единица"
        '
        'cmb_ProdMesto
        '
        Me.cmb_ProdMesto.Location = New System.Drawing.Point(730, 12)
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        Me.cmb_ProdMesto.Size = New System.Drawing.Size(238, 21)
        Me.cmb_ProdMesto.TabIndex = 7
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DG_Col0, Me.DG_Col1, Me.DG_Col2, Me.DG_Col3, Me.DG_Col4, Me.DG_Col5, Me.DG_Col6, Me.DG_Col7, Me.DG_Col8, Me.DG_Col9, Me.DG_Col10})
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Location = New System.Drawing.Point(12, 45)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(956, 450)
        Me.DG.TabIndex = 8
        Me.DG_Col0.HeaderText = "Објект"
        Me.DG_Col0.Name = "DG_Col0"
        Me.DG_Col0.Width = 70
        Me.DG_Col1.HeaderText = "Месец"
        Me.DG_Col1.Name = "DG_Col1"
        Me.DG_Col1.Width = 50
        Me.DG_Col2.HeaderText = "Година"
        Me.DG_Col2.Name = "DG_Col2"
        Me.DG_Col2.Width = 60
        Me.DG_Col3.HeaderText = "Стан"
        Me.DG_Col3.Name = "DG_Col3"
        Me.DG_Col3.Width = 50
        Me.DG_Col4.HeaderText = "Фактура"
        Me.DG_Col4.Name = "DG_Col4"
        Me.DG_Col4.Width = 90
        Me.DG_Col5.HeaderText = "Конто"
        Me.DG_Col5.Name = "DG_Col5"
        Me.DG_Col5.Width = 70
        Me.DG_Col6.HeaderText = "Клиент"
        Me.DG_Col6.Name = "DG_Col6"
        Me.DG_Col6.Width = 220
        Me.DG_Col7.HeaderText = "Износ"
        Me.DG_Col7.Name = "DG_Col7"
        Me.DG_Col7.Width = 100
        Me.DG_Col8.HeaderText = "Долг"
        Me.DG_Col8.Name = "DG_Col8"
        Me.DG_Col8.Width = 90
        Me.DG_Col9.HeaderText = "Вкупно"
        Me.DG_Col9.Name = "DG_Col9"
        Me.DG_Col9.Width = 100
        Me.DG_Col10.HeaderText = "FID"
        Me.DG_Col10.Name = "DG_Col10"
        Me.DG_Col10.Width = 10
        Me.DG_Col10.Visible = False
        '
        'btn_new
        '
        Me.btn_new.Location = New System.Drawing.Point(12, 545)
        Me.btn_new.Name = "btn_new"
        Me.btn_new.Size = New System.Drawing.Size(110, 35)
        Me.btn_new.TabIndex = 9
        Me.btn_new.Text = "Пресметај"
        '
        'btn_Print
        '
        Me.btn_Print.Location = New System.Drawing.Point(127, 545)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(110, 35)
        Me.btn_Print.TabIndex = 10
        Me.btn_Print.Text = "Печати"
        '
        'btn_delete
        '
        Me.btn_delete.Location = New System.Drawing.Point(242, 545)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(110, 35)
        Me.btn_delete.TabIndex = 11
        Me.btn_delete.Text = "Бриши"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(858, 545)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(110, 35)
        Me.btn_exit.TabIndex = 12
        Me.btn_exit.Text = "Излез"
        '
        'MatEX_Prodazba_Izlezni_Fakturi_Browse_ObveLix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 600)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.cmb_Zgrada, Me.UltraLabel2, Me.t_Mesec, Me.UltraLabel3, Me.t_Godina, Me.UltraLabel4, Me.cmb_ProdMesto, Me.DG, Me.btn_new, Me.btn_Print, Me.btn_delete, Me.btn_exit})
        Me.Name = "MatEX_Prodazba_Izlezni_Fakturi_Browse_ObveLix"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ObveLix - Фактури"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Godina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Mesec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Zgrada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Zgrada As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Mesec As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Godina As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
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
    Friend WithEvents btn_new As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_delete As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
