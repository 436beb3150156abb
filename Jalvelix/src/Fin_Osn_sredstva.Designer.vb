<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Osn_sredstva
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.btn_Nov = New System.Windows.Forms.Button()
        Me.btn_Otvori = New System.Windows.Forms.Button()
        Me.btn_Pecati = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.DG.Location = New System.Drawing.Point(12, 12)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(856, 410)
        Me.DG.TabIndex = 0
        '
        'btn_Nov
        '
        Me.btn_Nov.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Nov.Location = New System.Drawing.Point(348, 435)
        Me.btn_Nov.Name = "btn_Nov"
        Me.btn_Nov.Size = New System.Drawing.Size(120, 30)
        Me.btn_Nov.TabIndex = 1
        Me.btn_Nov.Text = "Ново"
        '
        'btn_Otvori
        '
        Me.btn_Otvori.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Otvori.Location = New System.Drawing.Point(478, 435)
        Me.btn_Otvori.Name = "btn_Otvori"
        Me.btn_Otvori.Size = New System.Drawing.Size(120, 30)
        Me.btn_Otvori.TabIndex = 2
        Me.btn_Otvori.Text = "Отвори"
        '
        'btn_Pecati
        '
        Me.btn_Pecati.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Pecati.Location = New System.Drawing.Point(608, 435)
        Me.btn_Pecati.Name = "btn_Pecati"
        Me.btn_Pecati.Size = New System.Drawing.Size(120, 30)
        Me.btn_Pecati.TabIndex = 3
        Me.btn_Pecati.Text = "Печати"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(738, 435)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 4
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_Osn_sredstva
        '
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(880, 480)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Nov)
        Me.Controls.Add(Me.btn_Otvori)
        Me.Controls.Add(Me.btn_Pecati)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Fin_Osn_sredstva"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Основни средства"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Nov As System.Windows.Forms.Button
    Friend WithEvents btn_Otvori As System.Windows.Forms.Button
    Friend WithEvents btn_Pecati As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
