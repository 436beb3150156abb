<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_KontenPlan_Sint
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
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Location = New System.Drawing.Point(12, 12)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(660, 400)
        Me.DG.TabIndex = 0
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Snimi.Location = New System.Drawing.Point(432, 422)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(110, 30)
        Me.btn_Snimi.TabIndex = 1
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Izlez.Location = New System.Drawing.Point(562, 422)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(110, 30)
        Me.btn_Izlez.TabIndex = 2
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_KontenPlan_Sint
        '
        Me.ClientSize = New System.Drawing.Size(684, 462)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.Name = "Fin_KontenPlan_Sint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Контен план - синтетика"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Snimi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
