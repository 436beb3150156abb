<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_DnevenPromet_Register
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_prodmesto = New System.Windows.Forms.Label()
        Me.txt_prodmesto = New System.Windows.Forms.TextBox()
        Me.lbl_datum = New System.Windows.Forms.Label()
        Me.txt_Datum = New System.Windows.Forms.DateTimePicker()
        Me.lbl_iznos = New System.Windows.Forms.Label()
        Me.txt_iznos = New System.Windows.Forms.NumericUpDown()
        Me.lbl_opis = New System.Windows.Forms.Label()
        Me.txt_opis = New System.Windows.Forms.TextBox()
        Me.btn_Snimi = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_prodmesto
        '
        Me.lbl_prodmesto.Location = New System.Drawing.Point(12, 15)
        Me.lbl_prodmesto.Name = "lbl_prodmesto"
        Me.lbl_prodmesto.AutoSize = True
        Me.lbl_prodmesto.TabIndex = 0
        Me.lbl_prodmesto.Text = "Продажно место :"
        '
        'txt_prodmesto
        '
        Me.txt_prodmesto.Location = New System.Drawing.Point(150, 12)
        Me.txt_prodmesto.Name = "txt_prodmesto"
        Me.txt_prodmesto.Size = New System.Drawing.Size(120, 20)
        Me.txt_prodmesto.TabIndex = 1
        '
        'lbl_datum
        '
        Me.lbl_datum.Location = New System.Drawing.Point(12, 48)
        Me.lbl_datum.Name = "lbl_datum"
        Me.lbl_datum.AutoSize = True
        Me.lbl_datum.TabIndex = 2
        Me.lbl_datum.Text = "Датум :"
        '
        'txt_Datum
        '
        Me.txt_Datum.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txt_Datum.CustomFormat = "dd.MM.yyyy"
        Me.txt_Datum.Location = New System.Drawing.Point(150, 45)
        Me.txt_Datum.Name = "txt_Datum"
        Me.txt_Datum.Size = New System.Drawing.Size(120, 20)
        Me.txt_Datum.TabIndex = 3
        '
        'lbl_iznos
        '
        Me.lbl_iznos.Location = New System.Drawing.Point(12, 81)
        Me.lbl_iznos.Name = "lbl_iznos"
        Me.lbl_iznos.AutoSize = True
        Me.lbl_iznos.TabIndex = 4
        Me.lbl_iznos.Text = "Дневен промет :"
        '
        'txt_iznos
        '
        Me.txt_iznos.DecimalPlaces = 2
        Me.txt_iznos.Maximum = New Decimal(1000000000)
        Me.txt_iznos.Minimum = New Decimal(-1000000000)
        Me.txt_iznos.Location = New System.Drawing.Point(150, 78)
        Me.txt_iznos.Name = "txt_iznos"
        Me.txt_iznos.Size = New System.Drawing.Size(150, 20)
        Me.txt_iznos.TabIndex = 5
        '
        'lbl_opis
        '
        Me.lbl_opis.Location = New System.Drawing.Point(12, 114)
        Me.lbl_opis.Name = "lbl_opis"
        Me.lbl_opis.AutoSize = True
        Me.lbl_opis.TabIndex = 6
        Me.lbl_opis.Text = "Опис :"
        '
        'txt_opis
        '
        Me.txt_opis.Location = New System.Drawing.Point(150, 111)
        Me.txt_opis.Name = "txt_opis"
        Me.txt_opis.Size = New System.Drawing.Size(260, 20)
        Me.txt_opis.TabIndex = 7
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(150, 170)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Snimi.TabIndex = 8
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(290, 170)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 9
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_DnevenPromet_Register
        '
        Me.AcceptButton = Me.btn_Snimi
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(430, 220)
        Me.Controls.Add(Me.lbl_prodmesto)
        Me.Controls.Add(Me.txt_prodmesto)
        Me.Controls.Add(Me.lbl_datum)
        Me.Controls.Add(Me.txt_Datum)
        Me.Controls.Add(Me.lbl_iznos)
        Me.Controls.Add(Me.txt_iznos)
        Me.Controls.Add(Me.lbl_opis)
        Me.Controls.Add(Me.txt_opis)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Fin_DnevenPromet_Register"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Регистар на дневен промет"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_prodmesto As System.Windows.Forms.Label
    Friend WithEvents txt_prodmesto As System.Windows.Forms.TextBox
    Friend WithEvents lbl_datum As System.Windows.Forms.Label
    Friend WithEvents txt_Datum As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_iznos As System.Windows.Forms.Label
    Friend WithEvents txt_iznos As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_opis As System.Windows.Forms.Label
    Friend WithEvents txt_opis As System.Windows.Forms.TextBox
    Friend WithEvents btn_Snimi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
