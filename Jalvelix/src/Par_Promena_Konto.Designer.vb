<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Par_Promena_Konto
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_staro = New System.Windows.Forms.Label()
        Me.t_staro = New System.Windows.Forms.TextBox()
        Me.lbl_novo = New System.Windows.Forms.Label()
        Me.t_novo = New System.Windows.Forms.TextBox()
        Me.lbl_sub = New System.Windows.Forms.Label()
        Me.t_sub = New System.Windows.Forms.TextBox()
        Me.btn_Promeni = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_staro
        '
        Me.lbl_staro.Location = New System.Drawing.Point(12, 15)
        Me.lbl_staro.Name = "lbl_staro"
        Me.lbl_staro.AutoSize = True
        Me.lbl_staro.TabIndex = 0
        Me.lbl_staro.Text = "Старо конто :"
        '
        't_staro
        '
        Me.t_staro.Location = New System.Drawing.Point(150, 12)
        Me.t_staro.Name = "t_staro"
        Me.t_staro.Size = New System.Drawing.Size(120, 20)
        Me.t_staro.TabIndex = 1
        '
        'lbl_novo
        '
        Me.lbl_novo.Location = New System.Drawing.Point(12, 45)
        Me.lbl_novo.Name = "lbl_novo"
        Me.lbl_novo.AutoSize = True
        Me.lbl_novo.TabIndex = 2
        Me.lbl_novo.Text = "Ново конто :"
        '
        't_novo
        '
        Me.t_novo.Location = New System.Drawing.Point(150, 42)
        Me.t_novo.Name = "t_novo"
        Me.t_novo.Size = New System.Drawing.Size(120, 20)
        Me.t_novo.TabIndex = 3
        '
        'lbl_sub
        '
        Me.lbl_sub.Location = New System.Drawing.Point(12, 75)
        Me.lbl_sub.Name = "lbl_sub"
        Me.lbl_sub.AutoSize = True
        Me.lbl_sub.TabIndex = 4
        Me.lbl_sub.Text = "Субаналитика (празно = сите) :"
        '
        't_sub
        '
        Me.t_sub.Location = New System.Drawing.Point(220, 72)
        Me.t_sub.Name = "t_sub"
        Me.t_sub.Size = New System.Drawing.Size(100, 20)
        Me.t_sub.TabIndex = 5
        '
        'btn_Promeni
        '
        Me.btn_Promeni.Location = New System.Drawing.Point(150, 150)
        Me.btn_Promeni.Name = "btn_Promeni"
        Me.btn_Promeni.Size = New System.Drawing.Size(120, 30)
        Me.btn_Promeni.TabIndex = 6
        Me.btn_Promeni.Text = "Промени"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(290, 150)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 7
        Me.btn_Izlez.Text = "Излез"
        '
        'Par_Promena_Konto
        '
        Me.AcceptButton = Me.btn_Promeni
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(430, 200)
        Me.Controls.Add(Me.lbl_staro)
        Me.Controls.Add(Me.t_staro)
        Me.Controls.Add(Me.lbl_novo)
        Me.Controls.Add(Me.t_novo)
        Me.Controls.Add(Me.lbl_sub)
        Me.Controls.Add(Me.t_sub)
        Me.Controls.Add(Me.btn_Promeni)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Par_Promena_Konto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Промена на конто"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_staro As System.Windows.Forms.Label
    Friend WithEvents t_staro As System.Windows.Forms.TextBox
    Friend WithEvents lbl_novo As System.Windows.Forms.Label
    Friend WithEvents t_novo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_sub As System.Windows.Forms.Label
    Friend WithEvents t_sub As System.Windows.Forms.TextBox
    Friend WithEvents btn_Promeni As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
