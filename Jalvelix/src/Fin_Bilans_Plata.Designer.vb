<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Bilans_Plata
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_opis = New System.Windows.Forms.Label()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.btn_Da = New System.Windows.Forms.Button()
        Me.btn_Ne = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_opis
        '
        Me.lbl_opis.Location = New System.Drawing.Point(12, 12)
        Me.lbl_opis.Name = "lbl_opis"
        Me.lbl_opis.Size = New System.Drawing.Size(616, 40)
        Me.lbl_opis.TabIndex = 0
        Me.lbl_opis.Text = ""
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.DG.Location = New System.Drawing.Point(12, 58)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(616, 300)
        Me.DG.TabIndex = 1
        '
        'btn_Da
        '
        Me.btn_Da.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Da.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btn_Da.Location = New System.Drawing.Point(378, 372)
        Me.btn_Da.Name = "btn_Da"
        Me.btn_Da.Size = New System.Drawing.Size(120, 30)
        Me.btn_Da.TabIndex = 2
        Me.btn_Da.Text = "Да"
        '
        'btn_Ne
        '
        Me.btn_Ne.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Ne.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btn_Ne.Location = New System.Drawing.Point(508, 372)
        Me.btn_Ne.Name = "btn_Ne"
        Me.btn_Ne.Size = New System.Drawing.Size(120, 30)
        Me.btn_Ne.TabIndex = 3
        Me.btn_Ne.Text = "Не"
        '
        'Fin_Bilans_Plata
        '
        Me.AcceptButton = Me.btn_Da
        Me.CancelButton = Me.btn_Ne
        Me.ClientSize = New System.Drawing.Size(640, 420)
        Me.Controls.Add(Me.lbl_opis)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Da)
        Me.Controls.Add(Me.btn_Ne)
        Me.KeyPreview = True
        Me.Name = "Fin_Bilans_Plata"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Годишна сметка - плати"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_opis As System.Windows.Forms.Label
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Da As System.Windows.Forms.Button
    Friend WithEvents btn_Ne As System.Windows.Forms.Button
End Class
