<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_NewLook_stavki_Kartica
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_konto = New System.Windows.Forms.Label()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.lbl_saldo = New System.Windows.Forms.Label()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_konto
        '
        Me.lbl_konto.Location = New System.Drawing.Point(12, 12)
        Me.lbl_konto.Name = "lbl_konto"
        Me.lbl_konto.AutoSize = True
        Me.lbl_konto.TabIndex = 0
        Me.lbl_konto.Text = ""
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
        Me.DG.Location = New System.Drawing.Point(12, 40)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(876, 470)
        Me.DG.TabIndex = 1
        '
        'lbl_saldo
        '
        Me.lbl_saldo.Anchor = CType(6, System.Windows.Forms.AnchorStyles)
        Me.lbl_saldo.Location = New System.Drawing.Point(12, 525)
        Me.lbl_saldo.Name = "lbl_saldo"
        Me.lbl_saldo.AutoSize = True
        Me.lbl_saldo.TabIndex = 2
        Me.lbl_saldo.Text = ""
        '
        'btn_Izlez
        '
        Me.btn_Izlez.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(768, 520)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 3
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_NewLook_stavki_Kartica
        '
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.lbl_konto)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.lbl_saldo)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Fin_NewLook_stavki_Kartica"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Картица на конто"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_konto As System.Windows.Forms.Label
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_saldo As System.Windows.Forms.Label
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
