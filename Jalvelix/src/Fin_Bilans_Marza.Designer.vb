<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Bilans_Marza
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_633 = New System.Windows.Forms.Label()
        Me.t_633 = New System.Windows.Forms.NumericUpDown()
        Me.lbl_660 = New System.Windows.Forms.Label()
        Me.t_660 = New System.Windows.Forms.NumericUpDown()
        Me.lbl_663 = New System.Windows.Forms.Label()
        Me.t_663 = New System.Windows.Forms.NumericUpDown()
        Me.btn_Da = New System.Windows.Forms.Button()
        Me.btn_Ne = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_633
        '
        Me.lbl_633.Location = New System.Drawing.Point(12, 15)
        Me.lbl_633.Name = "lbl_633"
        Me.lbl_633.AutoSize = True
        Me.lbl_633.TabIndex = 0
        Me.lbl_633.Text = "Маржа 633 :"
        '
        't_633
        '
        Me.t_633.DecimalPlaces = 2
        Me.t_633.Maximum = New Decimal(1000000000000)
        Me.t_633.Minimum = New Decimal(-1000000000000)
        Me.t_633.Location = New System.Drawing.Point(200, 12)
        Me.t_633.Name = "t_633"
        Me.t_633.Size = New System.Drawing.Size(200, 20)
        Me.t_633.TabIndex = 1
        '
        'lbl_660
        '
        Me.lbl_660.Location = New System.Drawing.Point(12, 45)
        Me.lbl_660.Name = "lbl_660"
        Me.lbl_660.AutoSize = True
        Me.lbl_660.TabIndex = 2
        Me.lbl_660.Text = "Маржа 660 (669) :"
        '
        't_660
        '
        Me.t_660.DecimalPlaces = 2
        Me.t_660.Maximum = New Decimal(1000000000000)
        Me.t_660.Minimum = New Decimal(-1000000000000)
        Me.t_660.Location = New System.Drawing.Point(200, 42)
        Me.t_660.Name = "t_660"
        Me.t_660.Size = New System.Drawing.Size(200, 20)
        Me.t_660.TabIndex = 3
        '
        'lbl_663
        '
        Me.lbl_663.Location = New System.Drawing.Point(12, 75)
        Me.lbl_663.Name = "lbl_663"
        Me.lbl_663.AutoSize = True
        Me.lbl_663.TabIndex = 4
        Me.lbl_663.Text = "Маржа 663 (669) :"
        '
        't_663
        '
        Me.t_663.DecimalPlaces = 2
        Me.t_663.Maximum = New Decimal(1000000000000)
        Me.t_663.Minimum = New Decimal(-1000000000000)
        Me.t_663.Location = New System.Drawing.Point(200, 72)
        Me.t_663.Name = "t_663"
        Me.t_663.Size = New System.Drawing.Size(200, 20)
        Me.t_663.TabIndex = 5
        '
        'btn_Da
        '
        Me.btn_Da.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btn_Da.Location = New System.Drawing.Point(180, 170)
        Me.btn_Da.Name = "btn_Da"
        Me.btn_Da.Size = New System.Drawing.Size(120, 30)
        Me.btn_Da.TabIndex = 6
        Me.btn_Da.Text = "Да"
        '
        'btn_Ne
        '
        Me.btn_Ne.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btn_Ne.Location = New System.Drawing.Point(320, 170)
        Me.btn_Ne.Name = "btn_Ne"
        Me.btn_Ne.Size = New System.Drawing.Size(120, 30)
        Me.btn_Ne.TabIndex = 7
        Me.btn_Ne.Text = "Не"
        '
        'Fin_Bilans_Marza
        '
        Me.AcceptButton = Me.btn_Da
        Me.CancelButton = Me.btn_Ne
        Me.ClientSize = New System.Drawing.Size(460, 220)
        Me.Controls.Add(Me.lbl_633)
        Me.Controls.Add(Me.t_633)
        Me.Controls.Add(Me.lbl_660)
        Me.Controls.Add(Me.t_660)
        Me.Controls.Add(Me.lbl_663)
        Me.Controls.Add(Me.t_663)
        Me.Controls.Add(Me.btn_Da)
        Me.Controls.Add(Me.btn_Ne)
        Me.KeyPreview = True
        Me.Name = "Fin_Bilans_Marza"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Годишна сметка - маржа"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_633 As System.Windows.Forms.Label
    Friend WithEvents t_633 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_660 As System.Windows.Forms.Label
    Friend WithEvents t_660 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_663 As System.Windows.Forms.Label
    Friend WithEvents t_663 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btn_Da As System.Windows.Forms.Button
    Friend WithEvents btn_Ne As System.Windows.Forms.Button
End Class
