<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PP_30
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_nalogodavac = New System.Windows.Forms.Label()
        Me.t_nalogodavac = New System.Windows.Forms.TextBox()
        Me.lbl_smetka_nal = New System.Windows.Forms.Label()
        Me.t_smetka_nal = New System.Windows.Forms.TextBox()
        Me.lbl_banka_nal = New System.Windows.Forms.Label()
        Me.t_banka_nal = New System.Windows.Forms.TextBox()
        Me.lbl_primac = New System.Windows.Forms.Label()
        Me.cmb_primac = New System.Windows.Forms.ComboBox()
        Me.lbl_smetka_pri = New System.Windows.Forms.Label()
        Me.t_smetka_pri = New System.Windows.Forms.TextBox()
        Me.lbl_banka_pri = New System.Windows.Forms.Label()
        Me.t_banka_pri = New System.Windows.Forms.TextBox()
        Me.lbl_cel = New System.Windows.Forms.Label()
        Me.t_cel = New System.Windows.Forms.TextBox()
        Me.lbl_iznos = New System.Windows.Forms.Label()
        Me.t_iznos = New System.Windows.Forms.NumericUpDown()
        Me.lbl_sifra = New System.Windows.Forms.Label()
        Me.t_sifra = New System.Windows.Forms.TextBox()
        Me.lbl_povik = New System.Windows.Forms.Label()
        Me.t_povik = New System.Windows.Forms.TextBox()
        Me.lbl_datum = New System.Windows.Forms.Label()
        Me.txt_Datum = New System.Windows.Forms.DateTimePicker()
        Me.lbl_t_edb = New System.Windows.Forms.Label()
        Me.t_edb = New System.Windows.Forms.TextBox()
        Me.lbl_t_prihodna = New System.Windows.Forms.Label()
        Me.t_prihodna = New System.Windows.Forms.TextBox()
        Me.btn_Pecati = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_nalogodavac
        '
        Me.lbl_nalogodavac.Location = New System.Drawing.Point(12, 15)
        Me.lbl_nalogodavac.Name = "lbl_nalogodavac"
        Me.lbl_nalogodavac.AutoSize = True
        Me.lbl_nalogodavac.TabIndex = 0
        Me.lbl_nalogodavac.Text = "Налогодавач :"
        '
        't_nalogodavac
        '
        Me.t_nalogodavac.Location = New System.Drawing.Point(170, 12)
        Me.t_nalogodavac.Name = "t_nalogodavac"
        Me.t_nalogodavac.Size = New System.Drawing.Size(300, 20)
        Me.t_nalogodavac.TabIndex = 1
        '
        'lbl_smetka_nal
        '
        Me.lbl_smetka_nal.Location = New System.Drawing.Point(12, 45)
        Me.lbl_smetka_nal.Name = "lbl_smetka_nal"
        Me.lbl_smetka_nal.AutoSize = True
        Me.lbl_smetka_nal.TabIndex = 2
        Me.lbl_smetka_nal.Text = "Сметка на налогодавач :"
        '
        't_smetka_nal
        '
        Me.t_smetka_nal.Location = New System.Drawing.Point(170, 42)
        Me.t_smetka_nal.Name = "t_smetka_nal"
        Me.t_smetka_nal.Size = New System.Drawing.Size(200, 20)
        Me.t_smetka_nal.TabIndex = 3
        '
        'lbl_banka_nal
        '
        Me.lbl_banka_nal.Location = New System.Drawing.Point(12, 75)
        Me.lbl_banka_nal.Name = "lbl_banka_nal"
        Me.lbl_banka_nal.AutoSize = True
        Me.lbl_banka_nal.TabIndex = 4
        Me.lbl_banka_nal.Text = "Банка на налогодавач :"
        '
        't_banka_nal
        '
        Me.t_banka_nal.Location = New System.Drawing.Point(170, 72)
        Me.t_banka_nal.Name = "t_banka_nal"
        Me.t_banka_nal.Size = New System.Drawing.Size(300, 20)
        Me.t_banka_nal.TabIndex = 5
        '
        'lbl_primac
        '
        Me.lbl_primac.Location = New System.Drawing.Point(12, 105)
        Me.lbl_primac.Name = "lbl_primac"
        Me.lbl_primac.AutoSize = True
        Me.lbl_primac.TabIndex = 6
        Me.lbl_primac.Text = "Примач :"
        '
        'cmb_primac
        '
        Me.cmb_primac.Location = New System.Drawing.Point(170, 102)
        Me.cmb_primac.Name = "cmb_primac"
        Me.cmb_primac.Size = New System.Drawing.Size(300, 21)
        Me.cmb_primac.TabIndex = 7
        '
        'lbl_smetka_pri
        '
        Me.lbl_smetka_pri.Location = New System.Drawing.Point(12, 135)
        Me.lbl_smetka_pri.Name = "lbl_smetka_pri"
        Me.lbl_smetka_pri.AutoSize = True
        Me.lbl_smetka_pri.TabIndex = 8
        Me.lbl_smetka_pri.Text = "Сметка на примач :"
        '
        't_smetka_pri
        '
        Me.t_smetka_pri.Location = New System.Drawing.Point(170, 132)
        Me.t_smetka_pri.Name = "t_smetka_pri"
        Me.t_smetka_pri.Size = New System.Drawing.Size(200, 20)
        Me.t_smetka_pri.TabIndex = 9
        '
        'lbl_banka_pri
        '
        Me.lbl_banka_pri.Location = New System.Drawing.Point(12, 165)
        Me.lbl_banka_pri.Name = "lbl_banka_pri"
        Me.lbl_banka_pri.AutoSize = True
        Me.lbl_banka_pri.TabIndex = 10
        Me.lbl_banka_pri.Text = "Банка на примач :"
        '
        't_banka_pri
        '
        Me.t_banka_pri.Location = New System.Drawing.Point(170, 162)
        Me.t_banka_pri.Name = "t_banka_pri"
        Me.t_banka_pri.Size = New System.Drawing.Size(300, 20)
        Me.t_banka_pri.TabIndex = 11
        '
        'lbl_cel
        '
        Me.lbl_cel.Location = New System.Drawing.Point(12, 195)
        Me.lbl_cel.Name = "lbl_cel"
        Me.lbl_cel.AutoSize = True
        Me.lbl_cel.TabIndex = 12
        Me.lbl_cel.Text = "Цел на дознака :"
        '
        't_cel
        '
        Me.t_cel.Location = New System.Drawing.Point(170, 192)
        Me.t_cel.Name = "t_cel"
        Me.t_cel.Size = New System.Drawing.Size(300, 20)
        Me.t_cel.TabIndex = 13
        '
        'lbl_iznos
        '
        Me.lbl_iznos.Location = New System.Drawing.Point(12, 225)
        Me.lbl_iznos.Name = "lbl_iznos"
        Me.lbl_iznos.AutoSize = True
        Me.lbl_iznos.TabIndex = 14
        Me.lbl_iznos.Text = "Износ :"
        '
        't_iznos
        '
        Me.t_iznos.DecimalPlaces = 2
        Me.t_iznos.Maximum = New Decimal(1000000000000)
        Me.t_iznos.Location = New System.Drawing.Point(170, 222)
        Me.t_iznos.Name = "t_iznos"
        Me.t_iznos.Size = New System.Drawing.Size(150, 20)
        Me.t_iznos.TabIndex = 15
        '
        'lbl_sifra
        '
        Me.lbl_sifra.Location = New System.Drawing.Point(12, 255)
        Me.lbl_sifra.Name = "lbl_sifra"
        Me.lbl_sifra.AutoSize = True
        Me.lbl_sifra.TabIndex = 16
        Me.lbl_sifra.Text = "Шифра :"
        '
        't_sifra
        '
        Me.t_sifra.Location = New System.Drawing.Point(170, 252)
        Me.t_sifra.Name = "t_sifra"
        Me.t_sifra.Size = New System.Drawing.Size(80, 20)
        Me.t_sifra.TabIndex = 17
        '
        'lbl_povik
        '
        Me.lbl_povik.Location = New System.Drawing.Point(12, 285)
        Me.lbl_povik.Name = "lbl_povik"
        Me.lbl_povik.AutoSize = True
        Me.lbl_povik.TabIndex = 18
        Me.lbl_povik.Text = "Повикување на број :"
        '
        't_povik
        '
        Me.t_povik.Location = New System.Drawing.Point(170, 282)
        Me.t_povik.Name = "t_povik"
        Me.t_povik.Size = New System.Drawing.Size(200, 20)
        Me.t_povik.TabIndex = 19
        '
        'lbl_datum
        '
        Me.lbl_datum.Location = New System.Drawing.Point(12, 315)
        Me.lbl_datum.Name = "lbl_datum"
        Me.lbl_datum.AutoSize = True
        Me.lbl_datum.TabIndex = 20
        Me.lbl_datum.Text = "Датум :"
        '
        'txt_Datum
        '
        Me.txt_Datum.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txt_Datum.CustomFormat = "dd.MM.yyyy"
        Me.txt_Datum.Location = New System.Drawing.Point(170, 312)
        Me.txt_Datum.Name = "txt_Datum"
        Me.txt_Datum.Size = New System.Drawing.Size(120, 20)
        Me.txt_Datum.TabIndex = 21
        '
        'lbl_t_edb
        '
        Me.lbl_t_edb.Location = New System.Drawing.Point(12, 348)
        Me.lbl_t_edb.Name = "lbl_t_edb"
        Me.lbl_t_edb.AutoSize = True
        Me.lbl_t_edb.TabIndex = 22
        Me.lbl_t_edb.Text = "ЕДБ на налогодавач :"
        '
        't_edb
        '
        Me.t_edb.Location = New System.Drawing.Point(170, 345)
        Me.t_edb.Name = "t_edb"
        Me.t_edb.Size = New System.Drawing.Size(200, 20)
        Me.t_edb.TabIndex = 23
        '
        'lbl_t_prihodna
        '
        Me.lbl_t_prihodna.Location = New System.Drawing.Point(12, 378)
        Me.lbl_t_prihodna.Name = "lbl_t_prihodna"
        Me.lbl_t_prihodna.AutoSize = True
        Me.lbl_t_prihodna.TabIndex = 24
        Me.lbl_t_prihodna.Text = "Приходна шифра :"
        '
        't_prihodna
        '
        Me.t_prihodna.Location = New System.Drawing.Point(170, 375)
        Me.t_prihodna.Name = "t_prihodna"
        Me.t_prihodna.Size = New System.Drawing.Size(200, 20)
        Me.t_prihodna.TabIndex = 25
        '
        'btn_Pecati
        '
        Me.btn_Pecati.Location = New System.Drawing.Point(210, 420)
        Me.btn_Pecati.Name = "btn_Pecati"
        Me.btn_Pecati.Size = New System.Drawing.Size(120, 30)
        Me.btn_Pecati.TabIndex = 26
        Me.btn_Pecati.Text = "Печати"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(350, 420)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 27
        Me.btn_Izlez.Text = "Излез"
        '
        'PP_30
        '
        Me.AcceptButton = Me.btn_Pecati
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(490, 465)
        Me.Controls.Add(Me.lbl_nalogodavac)
        Me.Controls.Add(Me.t_nalogodavac)
        Me.Controls.Add(Me.lbl_smetka_nal)
        Me.Controls.Add(Me.t_smetka_nal)
        Me.Controls.Add(Me.lbl_banka_nal)
        Me.Controls.Add(Me.t_banka_nal)
        Me.Controls.Add(Me.lbl_primac)
        Me.Controls.Add(Me.cmb_primac)
        Me.Controls.Add(Me.lbl_smetka_pri)
        Me.Controls.Add(Me.t_smetka_pri)
        Me.Controls.Add(Me.lbl_banka_pri)
        Me.Controls.Add(Me.t_banka_pri)
        Me.Controls.Add(Me.lbl_cel)
        Me.Controls.Add(Me.t_cel)
        Me.Controls.Add(Me.lbl_iznos)
        Me.Controls.Add(Me.t_iznos)
        Me.Controls.Add(Me.lbl_sifra)
        Me.Controls.Add(Me.t_sifra)
        Me.Controls.Add(Me.lbl_povik)
        Me.Controls.Add(Me.t_povik)
        Me.Controls.Add(Me.lbl_datum)
        Me.Controls.Add(Me.txt_Datum)
        Me.Controls.Add(Me.lbl_t_edb)
        Me.Controls.Add(Me.t_edb)
        Me.Controls.Add(Me.lbl_t_prihodna)
        Me.Controls.Add(Me.t_prihodna)
        Me.Controls.Add(Me.btn_Pecati)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "PP_30"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ПП 30 - налог за плаќање на јавни приходи"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_nalogodavac As System.Windows.Forms.Label
    Friend WithEvents t_nalogodavac As System.Windows.Forms.TextBox
    Friend WithEvents lbl_smetka_nal As System.Windows.Forms.Label
    Friend WithEvents t_smetka_nal As System.Windows.Forms.TextBox
    Friend WithEvents lbl_banka_nal As System.Windows.Forms.Label
    Friend WithEvents t_banka_nal As System.Windows.Forms.TextBox
    Friend WithEvents lbl_primac As System.Windows.Forms.Label
    Friend WithEvents cmb_primac As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_smetka_pri As System.Windows.Forms.Label
    Friend WithEvents t_smetka_pri As System.Windows.Forms.TextBox
    Friend WithEvents lbl_banka_pri As System.Windows.Forms.Label
    Friend WithEvents t_banka_pri As System.Windows.Forms.TextBox
    Friend WithEvents lbl_cel As System.Windows.Forms.Label
    Friend WithEvents t_cel As System.Windows.Forms.TextBox
    Friend WithEvents lbl_iznos As System.Windows.Forms.Label
    Friend WithEvents t_iznos As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_sifra As System.Windows.Forms.Label
    Friend WithEvents t_sifra As System.Windows.Forms.TextBox
    Friend WithEvents lbl_povik As System.Windows.Forms.Label
    Friend WithEvents t_povik As System.Windows.Forms.TextBox
    Friend WithEvents lbl_datum As System.Windows.Forms.Label
    Friend WithEvents txt_Datum As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_t_edb As System.Windows.Forms.Label
    Friend WithEvents t_edb As System.Windows.Forms.TextBox
    Friend WithEvents lbl_t_prihodna As System.Windows.Forms.Label
    Friend WithEvents t_prihodna As System.Windows.Forms.TextBox
    Friend WithEvents btn_Pecati As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
