<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Zaklucen_List_par
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.opt_klasa = New System.Windows.Forms.GroupBox()
        Me.opt_Analitika = New System.Windows.Forms.RadioButton()
        Me.opt_Klasa_ = New System.Windows.Forms.RadioButton()
        Me.opt_Grupa = New System.Windows.Forms.RadioButton()
        Me.opt_Sintetika = New System.Windows.Forms.RadioButton()
        Me.opt_AnalSint = New System.Windows.Forms.RadioButton()
        Me.lbl_od = New System.Windows.Forms.Label()
        Me.data_prej = New System.Windows.Forms.DateTimePicker()
        Me.lbl_do = New System.Windows.Forms.Label()
        Me.data_deri = New System.Windows.Forms.DateTimePicker()
        Me.lbl_sub = New System.Windows.Forms.Label()
        Me.t_subanal = New System.Windows.Forms.TextBox()
        Me.btn_Prodolzi = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'opt_klasa
        '
        Me.opt_klasa.Location = New System.Drawing.Point(12, 12)
        Me.opt_klasa.Name = "opt_klasa"
        Me.opt_klasa.Size = New System.Drawing.Size(400, 150)
        Me.opt_klasa.TabIndex = 0
        Me.opt_klasa.Text = "Преглед"
        Me.opt_klasa.Controls.Add(Me.opt_Analitika)
        Me.opt_klasa.Controls.Add(Me.opt_Klasa_)
        Me.opt_klasa.Controls.Add(Me.opt_Grupa)
        Me.opt_klasa.Controls.Add(Me.opt_Sintetika)
        Me.opt_klasa.Controls.Add(Me.opt_AnalSint)
        '
        'opt_Analitika
        '
        Me.opt_Analitika.Checked = True
        Me.opt_Analitika.Location = New System.Drawing.Point(10, 20)
        Me.opt_Analitika.Name = "opt_Analitika"
        Me.opt_Analitika.AutoSize = True
        Me.opt_Analitika.TabIndex = 1
        Me.opt_Analitika.Text = "Аналитика"
        '
        'opt_Klasa_
        '
        Me.opt_Klasa_.Location = New System.Drawing.Point(10, 45)
        Me.opt_Klasa_.Name = "opt_Klasa_"
        Me.opt_Klasa_.AutoSize = True
        Me.opt_Klasa_.TabIndex = 2
        Me.opt_Klasa_.Text = "Класа"
        '
        'opt_Grupa
        '
        Me.opt_Grupa.Location = New System.Drawing.Point(10, 70)
        Me.opt_Grupa.Name = "opt_Grupa"
        Me.opt_Grupa.AutoSize = True
        Me.opt_Grupa.TabIndex = 3
        Me.opt_Grupa.Text = "Група"
        '
        'opt_Sintetika
        '
        Me.opt_Sintetika.Location = New System.Drawing.Point(10, 95)
        Me.opt_Sintetika.Name = "opt_Sintetika"
        Me.opt_Sintetika.AutoSize = True
        Me.opt_Sintetika.TabIndex = 4
        Me.opt_Sintetika.Text = "Синтетика"
        '
        'opt_AnalSint
        '
        Me.opt_AnalSint.Location = New System.Drawing.Point(10, 120)
        Me.opt_AnalSint.Name = "opt_AnalSint"
        Me.opt_AnalSint.AutoSize = True
        Me.opt_AnalSint.TabIndex = 5
        Me.opt_AnalSint.Text = "Аналитика и синтетика"
        '
        'lbl_od
        '
        Me.lbl_od.Location = New System.Drawing.Point(12, 175)
        Me.lbl_od.Name = "lbl_od"
        Me.lbl_od.AutoSize = True
        Me.lbl_od.TabIndex = 6
        Me.lbl_od.Text = "Од датум :"
        '
        'data_prej
        '
        Me.data_prej.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.data_prej.CustomFormat = "dd.MM.yyyy"
        Me.data_prej.Location = New System.Drawing.Point(130, 172)
        Me.data_prej.Name = "data_prej"
        Me.data_prej.Size = New System.Drawing.Size(120, 20)
        Me.data_prej.TabIndex = 7
        '
        'lbl_do
        '
        Me.lbl_do.Location = New System.Drawing.Point(12, 205)
        Me.lbl_do.Name = "lbl_do"
        Me.lbl_do.AutoSize = True
        Me.lbl_do.TabIndex = 8
        Me.lbl_do.Text = "До датум :"
        '
        'data_deri
        '
        Me.data_deri.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.data_deri.CustomFormat = "dd.MM.yyyy"
        Me.data_deri.Location = New System.Drawing.Point(130, 202)
        Me.data_deri.Name = "data_deri"
        Me.data_deri.Size = New System.Drawing.Size(120, 20)
        Me.data_deri.TabIndex = 9
        '
        'lbl_sub
        '
        Me.lbl_sub.Location = New System.Drawing.Point(12, 235)
        Me.lbl_sub.Name = "lbl_sub"
        Me.lbl_sub.AutoSize = True
        Me.lbl_sub.TabIndex = 10
        Me.lbl_sub.Text = "Субаналитика :"
        '
        't_subanal
        '
        Me.t_subanal.Location = New System.Drawing.Point(130, 232)
        Me.t_subanal.Name = "t_subanal"
        Me.t_subanal.Size = New System.Drawing.Size(120, 20)
        Me.t_subanal.TabIndex = 11
        '
        'btn_Prodolzi
        '
        Me.btn_Prodolzi.Location = New System.Drawing.Point(150, 280)
        Me.btn_Prodolzi.Name = "btn_Prodolzi"
        Me.btn_Prodolzi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Prodolzi.TabIndex = 12
        Me.btn_Prodolzi.Text = "Продолжи"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(290, 280)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 13
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_Zaklucen_List_par
        '
        Me.AcceptButton = Me.btn_Prodolzi
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(430, 330)
        Me.Controls.Add(Me.opt_klasa)
        Me.Controls.Add(Me.lbl_od)
        Me.Controls.Add(Me.data_prej)
        Me.Controls.Add(Me.lbl_do)
        Me.Controls.Add(Me.data_deri)
        Me.Controls.Add(Me.lbl_sub)
        Me.Controls.Add(Me.t_subanal)
        Me.Controls.Add(Me.btn_Prodolzi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Fin_Zaklucen_List_par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Заклучен лист"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents opt_klasa As System.Windows.Forms.GroupBox
    Friend WithEvents opt_Analitika As System.Windows.Forms.RadioButton
    Friend WithEvents opt_Klasa_ As System.Windows.Forms.RadioButton
    Friend WithEvents opt_Grupa As System.Windows.Forms.RadioButton
    Friend WithEvents opt_Sintetika As System.Windows.Forms.RadioButton
    Friend WithEvents opt_AnalSint As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_od As System.Windows.Forms.Label
    Friend WithEvents data_prej As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_do As System.Windows.Forms.Label
    Friend WithEvents data_deri As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_sub As System.Windows.Forms.Label
    Friend WithEvents t_subanal As System.Windows.Forms.TextBox
    Friend WithEvents btn_Prodolzi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
