<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Bilans_Marza_639
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_639 = New System.Windows.Forms.Label()
        Me.t_639 = New System.Windows.Forms.NumericUpDown()
        Me.btn_Da = New System.Windows.Forms.Button()
        Me.btn_Ne = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_639
        '
        Me.lbl_639.Location = New System.Drawing.Point(12, 15)
        Me.lbl_639.Name = "lbl_639"
        Me.lbl_639.AutoSize = True
        Me.lbl_639.TabIndex = 0
        Me.lbl_639.Text = "Маржа (639) :"
        '
        't_639
        '
        Me.t_639.DecimalPlaces = 2
        Me.t_639.Maximum = New Decimal(1000000000000)
        Me.t_639.Minimum = New Decimal(-1000000000000)
        Me.t_639.Location = New System.Drawing.Point(200, 12)
        Me.t_639.Name = "t_639"
        Me.t_639.Size = New System.Drawing.Size(200, 20)
        Me.t_639.TabIndex = 1
        '
        'btn_Da
        '
        Me.btn_Da.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btn_Da.Location = New System.Drawing.Point(180, 110)
        Me.btn_Da.Name = "btn_Da"
        Me.btn_Da.Size = New System.Drawing.Size(120, 30)
        Me.btn_Da.TabIndex = 2
        Me.btn_Da.Text = "Да"
        '
        'btn_Ne
        '
        Me.btn_Ne.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btn_Ne.Location = New System.Drawing.Point(320, 110)
        Me.btn_Ne.Name = "btn_Ne"
        Me.btn_Ne.Size = New System.Drawing.Size(120, 30)
        Me.btn_Ne.TabIndex = 3
        Me.btn_Ne.Text = "Не"
        '
        'Fin_Bilans_Marza_639
        '
        Me.AcceptButton = Me.btn_Da
        Me.CancelButton = Me.btn_Ne
        Me.ClientSize = New System.Drawing.Size(460, 160)
        Me.Controls.Add(Me.lbl_639)
        Me.Controls.Add(Me.t_639)
        Me.Controls.Add(Me.btn_Da)
        Me.Controls.Add(Me.btn_Ne)
        Me.KeyPreview = True
        Me.Name = "Fin_Bilans_Marza_639"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Годишна сметка - маржа производство"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_639 As System.Windows.Forms.Label
    Friend WithEvents t_639 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btn_Da As System.Windows.Forms.Button
    Friend WithEvents btn_Ne As System.Windows.Forms.Button
End Class
