<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_EX_Prodazba_FIFO_ceni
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
        Me.lbl_Artikl = New Infragistics.Win.Misc.UltraLabel()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.DG_Col0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_ok = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Artikl
        '
        Me.lbl_Artikl.Location = New System.Drawing.Point(12, 12)
        Me.lbl_Artikl.Name = "lbl_Artikl"
        Me.lbl_Artikl.Size = New System.Drawing.Size(490, 21)
        Me.lbl_Artikl.TabIndex = 0
        Me.lbl_Artikl.Text = ""
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DG_Col0, Me.DG_Col1, Me.DG_Col2})
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Location = New System.Drawing.Point(12, 40)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(490, 230)
        Me.DG.TabIndex = 1
        Me.DG_Col0.HeaderText = "Количина"
        Me.DG_Col0.Name = "DG_Col0"
        Me.DG_Col0.Width = 120
        Me.DG_Col1.HeaderText = "Цена со ДДВ"
        Me.DG_Col1.Name = "DG_Col1"
        Me.DG_Col1.Width = 120
        Me.DG_Col2.HeaderText = "Влез од"
        Me.DG_Col2.Name = "DG_Col2"
        Me.DG_Col2.Width = 120
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(292, 300)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(100, 32)
        Me.btn_ok.TabIndex = 2
        Me.btn_ok.Text = "Прифати"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(402, 300)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(100, 32)
        Me.btn_exit.TabIndex = 3
        Me.btn_exit.Text = "Откажи"
        '
        'Mat_EX_Prodazba_FIFO_ceni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 360)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lbl_Artikl, Me.DG, Me.btn_ok, Me.btn_exit})
        Me.Name = "Mat_EX_Prodazba_FIFO_ceni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FIFO цени"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_Artikl As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents DG_Col0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_ok As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
