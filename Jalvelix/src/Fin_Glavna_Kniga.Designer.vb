<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Glavna_Kniga
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_od = New System.Windows.Forms.Label()
        Me.data_prej = New System.Windows.Forms.DateTimePicker()
        Me.lbl_do = New System.Windows.Forms.Label()
        Me.data_deri = New System.Windows.Forms.DateTimePicker()
        Me.lbl_t_konto = New System.Windows.Forms.Label()
        Me.t_konto = New System.Windows.Forms.TextBox()
        Me.lbl_t_tipNalog = New System.Windows.Forms.Label()
        Me.t_tipNalog = New System.Windows.Forms.TextBox()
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
        'lbl_t_konto
        '
        Me.lbl_t_konto.Location = New System.Drawing.Point(12, 78)
        Me.lbl_t_konto.Name = "lbl_t_konto"
        Me.lbl_t_konto.AutoSize = True
        Me.lbl_t_konto.TabIndex = 4
        Me.lbl_t_konto.Text = "Конто (почеток) :"
        '
        't_konto
        '
        Me.t_konto.Location = New System.Drawing.Point(130, 75)
        Me.t_konto.Name = "t_konto"
        Me.t_konto.Size = New System.Drawing.Size(150, 20)
        Me.t_konto.TabIndex = 5
        '
        'lbl_t_tipNalog
        '
        Me.lbl_t_tipNalog.Location = New System.Drawing.Point(12, 108)
        Me.lbl_t_tipNalog.Name = "lbl_t_tipNalog"
        Me.lbl_t_tipNalog.AutoSize = True
        Me.lbl_t_tipNalog.TabIndex = 6
        Me.lbl_t_tipNalog.Text = "Тип на налог :"
        '
        't_tipNalog
        '
        Me.t_tipNalog.Location = New System.Drawing.Point(130, 105)
        Me.t_tipNalog.Name = "t_tipNalog"
        Me.t_tipNalog.Size = New System.Drawing.Size(150, 20)
        Me.t_tipNalog.TabIndex = 7
        '
        'btn_Prodolzi
        '
        Me.btn_Prodolzi.Location = New System.Drawing.Point(150, 150)
        Me.btn_Prodolzi.Name = "btn_Prodolzi"
        Me.btn_Prodolzi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Prodolzi.TabIndex = 8
        Me.btn_Prodolzi.Text = "Печати"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(290, 150)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 9
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_Glavna_Kniga
        '
        Me.AcceptButton = Me.btn_Prodolzi
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(430, 195)
        Me.Controls.Add(Me.lbl_od)
        Me.Controls.Add(Me.data_prej)
        Me.Controls.Add(Me.lbl_do)
        Me.Controls.Add(Me.data_deri)
        Me.Controls.Add(Me.lbl_t_konto)
        Me.Controls.Add(Me.t_konto)
        Me.Controls.Add(Me.lbl_t_tipNalog)
        Me.Controls.Add(Me.t_tipNalog)
        Me.Controls.Add(Me.btn_Prodolzi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Fin_Glavna_Kniga"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Главна книга"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_od As System.Windows.Forms.Label
    Friend WithEvents data_prej As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_do As System.Windows.Forms.Label
    Friend WithEvents data_deri As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_t_konto As System.Windows.Forms.Label
    Friend WithEvents t_konto As System.Windows.Forms.TextBox
    Friend WithEvents lbl_t_tipNalog As System.Windows.Forms.Label
    Friend WithEvents t_tipNalog As System.Windows.Forms.TextBox
    Friend WithEvents btn_Prodolzi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
