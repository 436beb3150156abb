<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Prenos_Godina
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_baza = New System.Windows.Forms.Label()
        Me.t_baza = New System.Windows.Forms.TextBox()
        Me.lbl_datum = New System.Windows.Forms.Label()
        Me.txt_Datum = New System.Windows.Forms.DateTimePicker()
        Me.lbl_opis = New System.Windows.Forms.Label()
        Me.btn_Prenesi = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_baza
        '
        Me.lbl_baza.Location = New System.Drawing.Point(12, 15)
        Me.lbl_baza.Name = "lbl_baza"
        Me.lbl_baza.AutoSize = True
        Me.lbl_baza.TabIndex = 0
        Me.lbl_baza.Text = "База на новата година :"
        '
        't_baza
        '
        Me.t_baza.Location = New System.Drawing.Point(180, 12)
        Me.t_baza.Name = "t_baza"
        Me.t_baza.Size = New System.Drawing.Size(250, 20)
        Me.t_baza.TabIndex = 1
        '
        'lbl_datum
        '
        Me.lbl_datum.Location = New System.Drawing.Point(12, 45)
        Me.lbl_datum.Name = "lbl_datum"
        Me.lbl_datum.AutoSize = True
        Me.lbl_datum.TabIndex = 2
        Me.lbl_datum.Text = "Датум на пренос :"
        '
        'txt_Datum
        '
        Me.txt_Datum.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txt_Datum.CustomFormat = "dd.MM.yyyy"
        Me.txt_Datum.Location = New System.Drawing.Point(180, 42)
        Me.txt_Datum.Name = "txt_Datum"
        Me.txt_Datum.Size = New System.Drawing.Size(120, 20)
        Me.txt_Datum.TabIndex = 3
        '
        'lbl_opis
        '
        Me.lbl_opis.Location = New System.Drawing.Point(12, 80)
        Me.lbl_opis.Name = "lbl_opis"
        Me.lbl_opis.Size = New System.Drawing.Size(436, 40)
        Me.lbl_opis.TabIndex = 4
        Me.lbl_opis.Text = "Салдата на конта од класите 0, 1, 2, 3, 6 и 9 од заклучниот лист се пренесуваат како пренесени салда."
        '
        'btn_Prenesi
        '
        Me.btn_Prenesi.Location = New System.Drawing.Point(180, 150)
        Me.btn_Prenesi.Name = "btn_Prenesi"
        Me.btn_Prenesi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Prenesi.TabIndex = 5
        Me.btn_Prenesi.Text = "Пренеси"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(320, 150)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 6
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_Prenos_Godina
        '
        Me.AcceptButton = Me.btn_Prenesi
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(460, 200)
        Me.Controls.Add(Me.lbl_baza)
        Me.Controls.Add(Me.t_baza)
        Me.Controls.Add(Me.lbl_datum)
        Me.Controls.Add(Me.txt_Datum)
        Me.Controls.Add(Me.lbl_opis)
        Me.Controls.Add(Me.btn_Prenesi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Fin_Prenos_Godina"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Пренос во нова година"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_baza As System.Windows.Forms.Label
    Friend WithEvents t_baza As System.Windows.Forms.TextBox
    Friend WithEvents lbl_datum As System.Windows.Forms.Label
    Friend WithEvents txt_Datum As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_opis As System.Windows.Forms.Label
    Friend WithEvents btn_Prenesi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
