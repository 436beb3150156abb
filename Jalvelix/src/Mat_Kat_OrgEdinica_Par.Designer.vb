<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Kat_OrgEdinica_Par
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.BTN_PRODOLZI = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_id = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_adresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_vendi = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_tel = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(100, 21)
        Me.UltraLabel1.Text = "Шифра"
        '
        't_id
        '
        Me.t_id.Location = New System.Drawing.Point(120, 15)
        Me.t_id.MaxLength = 10
        Me.t_id.Name = "t_id"
        Me.t_id.Size = New System.Drawing.Size(300, 21)
        Me.t_id.TabIndex = 0
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 47)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(100, 21)
        Me.UltraLabel2.Text = "Назив"
        '
        't_emri
        '
        Me.t_emri.Location = New System.Drawing.Point(120, 47)
        Me.t_emri.MaxLength = 255
        Me.t_emri.Name = "t_emri"
        Me.t_emri.Size = New System.Drawing.Size(300, 21)
        Me.t_emri.TabIndex = 1
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 79)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(100, 21)
        Me.UltraLabel3.Text = "Адреса"
        '
        't_adresa
        '
        Me.t_adresa.Location = New System.Drawing.Point(120, 79)
        Me.t_adresa.MaxLength = 255
        Me.t_adresa.Name = "t_adresa"
        Me.t_adresa.Size = New System.Drawing.Size(300, 21)
        Me.t_adresa.TabIndex = 2
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 111)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(100, 21)
        Me.UltraLabel4.Text = "Место"
        '
        't_vendi
        '
        Me.t_vendi.Location = New System.Drawing.Point(120, 111)
        Me.t_vendi.MaxLength = 255
        Me.t_vendi.Name = "t_vendi"
        Me.t_vendi.Size = New System.Drawing.Size(300, 21)
        Me.t_vendi.TabIndex = 3
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(12, 143)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(100, 21)
        Me.UltraLabel5.Text = "Телефон"
        '
        't_tel
        '
        Me.t_tel.Location = New System.Drawing.Point(120, 143)
        Me.t_tel.MaxLength = 50
        Me.t_tel.Name = "t_tel"
        Me.t_tel.Size = New System.Drawing.Size(300, 21)
        Me.t_tel.TabIndex = 4
        '
        'BTN_PRODOLZI
        '
        Me.BTN_PRODOLZI.Location = New System.Drawing.Point(190, 180)
        Me.BTN_PRODOLZI.Name = "BTN_PRODOLZI"
        Me.BTN_PRODOLZI.Size = New System.Drawing.Size(110, 30)
        Me.BTN_PRODOLZI.TabIndex = 5
        Me.BTN_PRODOLZI.Text = "Продолжи"
        '
        'btn_Otkazi
        '
        Me.btn_Otkazi.Location = New System.Drawing.Point(310, 180)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.Size = New System.Drawing.Size(110, 30)
        Me.btn_Otkazi.TabIndex = 6
        Me.btn_Otkazi.Text = "Откажи"
        '
        'Mat_Kat_OrgEdinica_Par
        '
        Me.ClientSize = New System.Drawing.Size(440, 225)
        Me.ControlBox = False
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.t_id)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.t_emri)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.t_adresa)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.t_vendi)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.t_tel)
        Me.Controls.Add(Me.BTN_PRODOLZI)
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Name = "Mat_Kat_OrgEdinica_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Организациона единица"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents BTN_PRODOLZI As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_id As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_adresa As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_vendi As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_tel As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
