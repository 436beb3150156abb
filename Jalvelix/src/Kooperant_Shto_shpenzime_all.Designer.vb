<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kooperant_Shto_shpenzime_all
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl_Period = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.c_art = New System.Windows.Forms.ComboBox()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.dtp_Data = New System.Windows.Forms.DateTimePicker()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.t_Obrazlozenie = New System.Windows.Forms.TextBox()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.t_Iznos = New System.Windows.Forms.TextBox()
        Me.BTN_PRODOLZI = New System.Windows.Forms.Button()
        Me.btn_Otkazi = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(12, 15)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(100, 21)
        Me.lbl1.Text = "Период"
        '
        'lbl_Period
        '
        Me.lbl_Period.Location = New System.Drawing.Point(120, 15)
        Me.lbl_Period.Name = "lbl_Period"
        Me.lbl_Period.Size = New System.Drawing.Size(260, 21)
        Me.lbl_Period.TabIndex = 0
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(12, 47)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(100, 21)
        Me.lbl2.Text = "Артикал"
        '
        'c_art
        '
        Me.c_art.Location = New System.Drawing.Point(120, 47)
        Me.c_art.Name = "c_art"
        Me.c_art.Size = New System.Drawing.Size(260, 21)
        Me.c_art.TabIndex = 1
        Me.c_art.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lbl3
        '
        Me.lbl3.Location = New System.Drawing.Point(12, 79)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(100, 21)
        Me.lbl3.Text = "Датум"
        '
        'dtp_Data
        '
        Me.dtp_Data.Location = New System.Drawing.Point(120, 79)
        Me.dtp_Data.Name = "dtp_Data"
        Me.dtp_Data.Size = New System.Drawing.Size(260, 21)
        Me.dtp_Data.TabIndex = 2
        Me.dtp_Data.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        '
        'lbl4
        '
        Me.lbl4.Location = New System.Drawing.Point(12, 111)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(100, 21)
        Me.lbl4.Text = "Образложение"
        '
        't_Obrazlozenie
        '
        Me.t_Obrazlozenie.Location = New System.Drawing.Point(120, 111)
        Me.t_Obrazlozenie.Name = "t_Obrazlozenie"
        Me.t_Obrazlozenie.Size = New System.Drawing.Size(260, 21)
        Me.t_Obrazlozenie.TabIndex = 3
        '
        'lbl5
        '
        Me.lbl5.Location = New System.Drawing.Point(12, 143)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(100, 21)
        Me.lbl5.Text = "Износ"
        '
        't_Iznos
        '
        Me.t_Iznos.Location = New System.Drawing.Point(120, 143)
        Me.t_Iznos.Name = "t_Iznos"
        Me.t_Iznos.Size = New System.Drawing.Size(260, 21)
        Me.t_Iznos.TabIndex = 4
        '
        'BTN_PRODOLZI
        '
        Me.BTN_PRODOLZI.Location = New System.Drawing.Point(150, 180)
        Me.BTN_PRODOLZI.Name = "BTN_PRODOLZI"
        Me.BTN_PRODOLZI.Size = New System.Drawing.Size(110, 30)
        Me.BTN_PRODOLZI.TabIndex = 5
        Me.BTN_PRODOLZI.Text = "Продолжи"
        '
        'btn_Otkazi
        '
        Me.btn_Otkazi.Location = New System.Drawing.Point(270, 180)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.Size = New System.Drawing.Size(110, 30)
        Me.btn_Otkazi.TabIndex = 6
        Me.btn_Otkazi.Text = "Откажи"
        '
        'Kooperant_Shto_shpenzime_all
        '
        Me.ClientSize = New System.Drawing.Size(400, 225)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lbl_Period)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.c_art)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.dtp_Data)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.t_Obrazlozenie)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.t_Iznos)
        Me.Controls.Add(Me.BTN_PRODOLZI)
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Name = "Kooperant_Shto_shpenzime_all"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Одбиток за сите кооперанти"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Period As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents c_art As System.Windows.Forms.ComboBox
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents dtp_Data As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents t_Obrazlozenie As System.Windows.Forms.TextBox
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents t_Iznos As System.Windows.Forms.TextBox
    Friend WithEvents BTN_PRODOLZI As System.Windows.Forms.Button
    Friend WithEvents btn_Otkazi As System.Windows.Forms.Button
End Class
