<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Upis
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_emri = New System.Windows.Forms.Label()
        Me.t_emri = New System.Windows.Forms.TextBox()
        Me.lbl_smetka = New System.Windows.Forms.Label()
        Me.t_smetka = New System.Windows.Forms.TextBox()
        Me.lbl_banka = New System.Windows.Forms.Label()
        Me.t_banka = New System.Windows.Forms.TextBox()
        Me.lbl_edb = New System.Windows.Forms.Label()
        Me.t_edb = New System.Windows.Forms.TextBox()
        Me.btn_Snimi = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_emri
        '
        Me.lbl_emri.Location = New System.Drawing.Point(12, 15)
        Me.lbl_emri.Name = "lbl_emri"
        Me.lbl_emri.AutoSize = True
        Me.lbl_emri.TabIndex = 0
        Me.lbl_emri.Text = "Налогодавач :"
        '
        't_emri
        '
        Me.t_emri.Location = New System.Drawing.Point(170, 12)
        Me.t_emri.Name = "t_emri"
        Me.t_emri.Size = New System.Drawing.Size(300, 20)
        Me.t_emri.TabIndex = 1
        '
        'lbl_smetka
        '
        Me.lbl_smetka.Location = New System.Drawing.Point(12, 45)
        Me.lbl_smetka.Name = "lbl_smetka"
        Me.lbl_smetka.AutoSize = True
        Me.lbl_smetka.TabIndex = 2
        Me.lbl_smetka.Text = "Сметка :"
        '
        't_smetka
        '
        Me.t_smetka.Location = New System.Drawing.Point(170, 42)
        Me.t_smetka.Name = "t_smetka"
        Me.t_smetka.Size = New System.Drawing.Size(200, 20)
        Me.t_smetka.TabIndex = 3
        '
        'lbl_banka
        '
        Me.lbl_banka.Location = New System.Drawing.Point(12, 75)
        Me.lbl_banka.Name = "lbl_banka"
        Me.lbl_banka.AutoSize = True
        Me.lbl_banka.TabIndex = 4
        Me.lbl_banka.Text = "Банка :"
        '
        't_banka
        '
        Me.t_banka.Location = New System.Drawing.Point(170, 72)
        Me.t_banka.Name = "t_banka"
        Me.t_banka.Size = New System.Drawing.Size(300, 20)
        Me.t_banka.TabIndex = 5
        '
        'lbl_edb
        '
        Me.lbl_edb.Location = New System.Drawing.Point(12, 105)
        Me.lbl_edb.Name = "lbl_edb"
        Me.lbl_edb.AutoSize = True
        Me.lbl_edb.TabIndex = 6
        Me.lbl_edb.Text = "ЕДБ :"
        '
        't_edb
        '
        Me.t_edb.Location = New System.Drawing.Point(170, 102)
        Me.t_edb.Name = "t_edb"
        Me.t_edb.Size = New System.Drawing.Size(200, 20)
        Me.t_edb.TabIndex = 7
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(210, 150)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Snimi.TabIndex = 8
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(350, 150)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 9
        Me.btn_Izlez.Text = "Излез"
        '
        'F_Upis
        '
        Me.AcceptButton = Me.btn_Snimi
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(490, 200)
        Me.Controls.Add(Me.lbl_emri)
        Me.Controls.Add(Me.t_emri)
        Me.Controls.Add(Me.lbl_smetka)
        Me.Controls.Add(Me.t_smetka)
        Me.Controls.Add(Me.lbl_banka)
        Me.Controls.Add(Me.t_banka)
        Me.Controls.Add(Me.lbl_edb)
        Me.Controls.Add(Me.t_edb)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "F_Upis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Налогодавач"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_emri As System.Windows.Forms.Label
    Friend WithEvents t_emri As System.Windows.Forms.TextBox
    Friend WithEvents lbl_smetka As System.Windows.Forms.Label
    Friend WithEvents t_smetka As System.Windows.Forms.TextBox
    Friend WithEvents lbl_banka As System.Windows.Forms.Label
    Friend WithEvents t_banka As System.Windows.Forms.TextBox
    Friend WithEvents lbl_edb As System.Windows.Forms.Label
    Friend WithEvents t_edb As System.Windows.Forms.TextBox
    Friend WithEvents btn_Snimi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
