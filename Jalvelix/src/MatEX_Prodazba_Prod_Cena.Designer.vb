<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Prodazba_Prod_Cena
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
        Me.lbl_Klient = New Infragistics.Win.Misc.UltraLabel()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.DG_Col0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Artikl
        '
        Me.lbl_Artikl.Location = New System.Drawing.Point(12, 12)
        Me.lbl_Artikl.Name = "lbl_Artikl"
        Me.lbl_Artikl.Size = New System.Drawing.Size(730, 21)
        Me.lbl_Artikl.TabIndex = 0
        Me.lbl_Artikl.Text = ""
        '
        'lbl_Klient
        '
        Me.lbl_Klient.Location = New System.Drawing.Point(12, 35)
        Me.lbl_Klient.Name = "lbl_Klient"
        Me.lbl_Klient.Size = New System.Drawing.Size(730, 21)
        Me.lbl_Klient.TabIndex = 1
        Me.lbl_Klient.Text = ""
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DG_Col0, Me.DG_Col1, Me.DG_Col2, Me.DG_Col3, Me.DG_Col4, Me.DG_Col5, Me.DG_Col6, Me.DG_Col7})
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Location = New System.Drawing.Point(12, 60)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(736, 290)
        Me.DG.TabIndex = 2
        Me.DG_Col0.HeaderText = "Датум"
        Me.DG_Col0.Name = "DG_Col0"
        Me.DG_Col0.Width = 90
        Me.DG_Col1.HeaderText = "Вид"
        Me.DG_Col1.Name = "DG_Col1"
        Me.DG_Col1.Width = 60
        Me.DG_Col2.HeaderText = "Број"
        Me.DG_Col2.Name = "DG_Col2"
        Me.DG_Col2.Width = 60
        Me.DG_Col3.HeaderText = "Документ"
        Me.DG_Col3.Name = "DG_Col3"
        Me.DG_Col3.Width = 100
        Me.DG_Col4.HeaderText = "Количина"
        Me.DG_Col4.Name = "DG_Col4"
        Me.DG_Col4.Width = 90
        Me.DG_Col5.HeaderText = "Цена без ДДВ"
        Me.DG_Col5.Name = "DG_Col5"
        Me.DG_Col5.Width = 100
        Me.DG_Col6.HeaderText = "Рабат %"
        Me.DG_Col6.Name = "DG_Col6"
        Me.DG_Col6.Width = 70
        Me.DG_Col7.HeaderText = "Цена со ДДВ"
        Me.DG_Col7.Name = "DG_Col7"
        Me.DG_Col7.Width = 100
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(638, 365)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(110, 35)
        Me.btn_exit.TabIndex = 3
        Me.btn_exit.Text = "Излез"
        '
        'MatEX_Prodazba_Prod_Cena
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 420)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lbl_Artikl, Me.lbl_Klient, Me.DG, Me.btn_exit})
        Me.Name = "MatEX_Prodazba_Prod_Cena"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Продажни цени на артикл"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_Artikl As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Klient As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents DG_Col0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
