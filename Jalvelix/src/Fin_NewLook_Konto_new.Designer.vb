<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_NewLook_Konto_new
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_konto = New System.Windows.Forms.Label()
        Me.txt_konto = New System.Windows.Forms.TextBox()
        Me.lbl_emri = New System.Windows.Forms.Label()
        Me.txt_emri = New System.Windows.Forms.TextBox()
        Me.chk_sub = New System.Windows.Forms.CheckBox()
        Me.btn_Snimi = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_konto
        '
        Me.lbl_konto.Location = New System.Drawing.Point(12, 15)
        Me.lbl_konto.Name = "lbl_konto"
        Me.lbl_konto.AutoSize = True
        Me.lbl_konto.TabIndex = 0
        Me.lbl_konto.Text = "Конто :"
        '
        'txt_konto
        '
        Me.txt_konto.MaxLength = 10
        Me.txt_konto.Location = New System.Drawing.Point(130, 12)
        Me.txt_konto.Name = "txt_konto"
        Me.txt_konto.Size = New System.Drawing.Size(120, 20)
        Me.txt_konto.TabIndex = 1
        '
        'lbl_emri
        '
        Me.lbl_emri.Location = New System.Drawing.Point(12, 48)
        Me.lbl_emri.Name = "lbl_emri"
        Me.lbl_emri.AutoSize = True
        Me.lbl_emri.TabIndex = 2
        Me.lbl_emri.Text = "Назив :"
        '
        'txt_emri
        '
        Me.txt_emri.Location = New System.Drawing.Point(130, 45)
        Me.txt_emri.Name = "txt_emri"
        Me.txt_emri.Size = New System.Drawing.Size(280, 20)
        Me.txt_emri.TabIndex = 3
        '
        'chk_sub
        '
        Me.chk_sub.Location = New System.Drawing.Point(130, 78)
        Me.chk_sub.Name = "chk_sub"
        Me.chk_sub.AutoSize = True
        Me.chk_sub.TabIndex = 4
        Me.chk_sub.Text = "Задолжителна субаналитика"
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(150, 140)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Snimi.TabIndex = 5
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(290, 140)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 6
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_NewLook_Konto_new
        '
        Me.AcceptButton = Me.btn_Snimi
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(430, 190)
        Me.Controls.Add(Me.lbl_konto)
        Me.Controls.Add(Me.txt_konto)
        Me.Controls.Add(Me.lbl_emri)
        Me.Controls.Add(Me.txt_emri)
        Me.Controls.Add(Me.chk_sub)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Fin_NewLook_Konto_new"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Конто"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_konto As System.Windows.Forms.Label
    Friend WithEvents txt_konto As System.Windows.Forms.TextBox
    Friend WithEvents lbl_emri As System.Windows.Forms.Label
    Friend WithEvents txt_emri As System.Windows.Forms.TextBox
    Friend WithEvents chk_sub As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Snimi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
