<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bilans_Budget_Start
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_od = New System.Windows.Forms.Label()
        Me.data_prej = New System.Windows.Forms.DateTimePicker()
        Me.lbl_do = New System.Windows.Forms.Label()
        Me.data_deri = New System.Windows.Forms.DateTimePicker()
        Me.btn_Prodolzi = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_od
        '
        Me.lbl_od.Location = New System.Drawing.Point(12, 15)
        Me.lbl_od.Name = "lbl_od"
        Me.lbl_od.AutoSize = True
        Me.lbl_od.TabIndex = 0
        Me.lbl_od.Text = "Од датум :"
        '
        'data_prej
        '
        Me.data_prej.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.data_prej.CustomFormat = "dd.MM.yyyy"
        Me.data_prej.Location = New System.Drawing.Point(130, 12)
        Me.data_prej.Name = "data_prej"
        Me.data_prej.Size = New System.Drawing.Size(120, 20)
        Me.data_prej.TabIndex = 1
        '
        'lbl_do
        '
        Me.lbl_do.Location = New System.Drawing.Point(12, 45)
        Me.lbl_do.Name = "lbl_do"
        Me.lbl_do.AutoSize = True
        Me.lbl_do.TabIndex = 2
        Me.lbl_do.Text = "До датум :"
        '
        'data_deri
        '
        Me.data_deri.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.data_deri.CustomFormat = "dd.MM.yyyy"
        Me.data_deri.Location = New System.Drawing.Point(130, 42)
        Me.data_deri.Name = "data_deri"
        Me.data_deri.Size = New System.Drawing.Size(120, 20)
        Me.data_deri.TabIndex = 3
        '
        'btn_Prodolzi
        '
        Me.btn_Prodolzi.Location = New System.Drawing.Point(150, 120)
        Me.btn_Prodolzi.Name = "btn_Prodolzi"
        Me.btn_Prodolzi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Prodolzi.TabIndex = 4
        Me.btn_Prodolzi.Text = "Продолжи"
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
        'Bilans_Budget_Start
        '
        Me.AcceptButton = Me.btn_Prodolzi
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(430, 170)
        Me.Controls.Add(Me.lbl_od)
        Me.Controls.Add(Me.data_prej)
        Me.Controls.Add(Me.lbl_do)
        Me.Controls.Add(Me.data_deri)
        Me.Controls.Add(Me.btn_Prodolzi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Bilans_Budget_Start"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Завршна сметка - буџетски корисник"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_od As System.Windows.Forms.Label
    Friend WithEvents data_prej As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_do As System.Windows.Forms.Label
    Friend WithEvents data_deri As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_Prodolzi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
