<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plt_Presmetka_Par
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
        Me.c_firma = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.btn_Vcitaj = New Infragistics.Win.Misc.UltraButton()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_VkBruto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_VkNeto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Otvori = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.c_firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_VkBruto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_VkNeto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(10, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(60, 20)
        Me.UltraLabel1.Text = "Фирма"
        '
        'c_firma
        '
        Me.c_firma.Location = New System.Drawing.Point(70, 12)
        Me.c_firma.Name = "c_firma"
        Me.c_firma.Size = New System.Drawing.Size(400, 24)
        Me.c_firma.TabIndex = 0
        '
        'btn_Vcitaj
        '
        Me.btn_Vcitaj.Location = New System.Drawing.Point(490, 6)
        Me.btn_Vcitaj.Name = "btn_Vcitaj"
        Me.btn_Vcitaj.Size = New System.Drawing.Size(110, 36)
        Me.btn_Vcitaj.TabIndex = 1
        Me.btn_Vcitaj.Text = "Прикажи"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.DG.Location = New System.Drawing.Point(10, 50)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(780, 380)
        Me.DG.TabIndex = 2
        '
        'Column1
        '
        Me.Column1.HeaderText = "ID"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        '
        'Column2
        '
        Me.Column2.HeaderText = "ЕМБГ"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 115
        '
        'Column3
        '
        Me.Column3.HeaderText = "Име"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 130
        '
        'Column4
        '
        Me.Column4.HeaderText = "Презиме"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 150
        '
        'Column5
        '
        Me.Column5.HeaderText = "Бруто"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 110
        '
        'Column6
        '
        Me.Column6.HeaderText = "Нето"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 110
        '
        'Column7
        '
        Me.Column7.HeaderText = "Одбитоци"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 100
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(10, 445)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(110, 20)
        Me.UltraLabel4.Text = "Вкупно бруто"
        '
        't_VkBruto
        '
        Me.t_VkBruto.Location = New System.Drawing.Point(120, 442)
        Me.t_VkBruto.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_VkBruto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_VkBruto.Name = "t_VkBruto"
        Me.t_VkBruto.Size = New System.Drawing.Size(120, 24)
        Me.t_VkBruto.TabIndex = 3
        Me.t_VkBruto.ReadOnly = True
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(260, 445)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(110, 20)
        Me.UltraLabel5.Text = "Вкупно нето"
        '
        't_VkNeto
        '
        Me.t_VkNeto.Location = New System.Drawing.Point(370, 442)
        Me.t_VkNeto.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_VkNeto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_VkNeto.Name = "t_VkNeto"
        Me.t_VkNeto.Size = New System.Drawing.Size(120, 24)
        Me.t_VkNeto.TabIndex = 4
        Me.t_VkNeto.ReadOnly = True
        '
        'btn_Otvori
        '
        Me.btn_Otvori.Location = New System.Drawing.Point(10, 485)
        Me.btn_Otvori.Name = "btn_Otvori"
        Me.btn_Otvori.Size = New System.Drawing.Size(110, 36)
        Me.btn_Otvori.TabIndex = 5
        Me.btn_Otvori.Text = "Отвори"
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(680, 485)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(110, 36)
        Me.btn_izlez.TabIndex = 6
        Me.btn_izlez.Text = "Излез"
        '
        'plt_Presmetka_Par
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 540)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.c_firma)
        Me.Controls.Add(Me.btn_Vcitaj)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.t_VkBruto)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.t_VkNeto)
        Me.Controls.Add(Me.btn_Otvori)
        Me.Controls.Add(Me.btn_izlez)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KeyPreview = True
        Me.Name = "plt_Presmetka_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Пресметка на плата"
        CType(Me.c_firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_VkBruto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_VkNeto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_firma As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btn_Vcitaj As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_VkBruto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_VkNeto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_Otvori As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
End Class
