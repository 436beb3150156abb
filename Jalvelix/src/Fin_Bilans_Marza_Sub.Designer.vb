<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Bilans_Marza_Sub
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.btn_Snimi = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.DG.Location = New System.Drawing.Point(12, 12)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(676, 370)
        Me.DG.TabIndex = 0
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Snimi.Location = New System.Drawing.Point(438, 395)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Snimi.TabIndex = 1
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(568, 395)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 2
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_Bilans_Marza_Sub
        '
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(700, 440)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Fin_Bilans_Marza_Sub"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Годишна сметка - маржа по субаналитика"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Snimi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
