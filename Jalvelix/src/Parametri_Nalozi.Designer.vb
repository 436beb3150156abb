<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Parametri_Nalozi
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_x = New System.Windows.Forms.Label()
        Me.t_x = New System.Windows.Forms.NumericUpDown()
        Me.lbl_y = New System.Windows.Forms.Label()
        Me.t_y = New System.Windows.Forms.NumericUpDown()
        Me.btn_Snimi = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_x
        '
        Me.lbl_x.Location = New System.Drawing.Point(12, 15)
        Me.lbl_x.Name = "lbl_x"
        Me.lbl_x.AutoSize = True
        Me.lbl_x.TabIndex = 0
        Me.lbl_x.Text = "Поместување лево-десно (mm) :"
        '
        't_x
        '
        Me.t_x.DecimalPlaces = 1
        Me.t_x.Minimum = New Decimal(-100)
        Me.t_x.Maximum = New Decimal(100)
        Me.t_x.Location = New System.Drawing.Point(230, 12)
        Me.t_x.Name = "t_x"
        Me.t_x.Size = New System.Drawing.Size(100, 20)
        Me.t_x.TabIndex = 1
        '
        'lbl_y
        '
        Me.lbl_y.Location = New System.Drawing.Point(12, 45)
        Me.lbl_y.Name = "lbl_y"
        Me.lbl_y.AutoSize = True
        Me.lbl_y.TabIndex = 2
        Me.lbl_y.Text = "Поместување горе-долу (mm) :"
        '
        't_y
        '
        Me.t_y.DecimalPlaces = 1
        Me.t_y.Minimum = New Decimal(-100)
        Me.t_y.Maximum = New Decimal(100)
        Me.t_y.Location = New System.Drawing.Point(230, 42)
        Me.t_y.Name = "t_y"
        Me.t_y.Size = New System.Drawing.Size(100, 20)
        Me.t_y.TabIndex = 3
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(150, 120)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Snimi.TabIndex = 4
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(290, 120)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 5
        Me.btn_Izlez.Text = "Излез"
        '
        'Parametri_Nalozi
        '
        Me.AcceptButton = Me.btn_Snimi
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(430, 170)
        Me.Controls.Add(Me.lbl_x)
        Me.Controls.Add(Me.t_x)
        Me.Controls.Add(Me.lbl_y)
        Me.Controls.Add(Me.t_y)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Parametri_Nalozi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Параметри налози"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_x As System.Windows.Forms.Label
    Friend WithEvents t_x As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_y As System.Windows.Forms.Label
    Friend WithEvents t_y As System.Windows.Forms.NumericUpDown
    Friend WithEvents btn_Snimi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
