<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fin_DevIzvodi_Browse
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.lbl_izvod = New System.Windows.Forms.Label()
        Me.t_izvodbr = New System.Windows.Forms.TextBox()
        Me.lbl_datum = New System.Windows.Forms.Label()
        Me.txt_Datum = New System.Windows.Forms.DateTimePicker()
        Me.lbl_valuta = New System.Windows.Forms.Label()
        Me.t_valuta = New System.Windows.Forms.TextBox()
        Me.lbl_konto = New System.Windows.Forms.Label()
        Me.t_konto103 = New System.Windows.Forms.TextBox()
        Me.DG_Stavki = New System.Windows.Forms.DataGridView()
        Me.btn_Nov = New System.Windows.Forms.Button()
        Me.btn_Snimi = New System.Windows.Forms.Button()
        Me.btn_Brishi = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Stavki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Anchor = CType(13, System.Windows.Forms.AnchorStyles)
        Me.DG.Location = New System.Drawing.Point(12, 12)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(956, 200)
        Me.DG.TabIndex = 0
        '
        'lbl_izvod
        '
        Me.lbl_izvod.Location = New System.Drawing.Point(12, 225)
        Me.lbl_izvod.Name = "lbl_izvod"
        Me.lbl_izvod.AutoSize = True
        Me.lbl_izvod.TabIndex = 1
        Me.lbl_izvod.Text = "Извод број :"
        '
        't_izvodbr
        '
        Me.t_izvodbr.ReadOnly = True
        Me.t_izvodbr.Location = New System.Drawing.Point(100, 222)
        Me.t_izvodbr.Name = "t_izvodbr"
        Me.t_izvodbr.Size = New System.Drawing.Size(80, 20)
        Me.t_izvodbr.TabIndex = 2
        '
        'lbl_datum
        '
        Me.lbl_datum.Location = New System.Drawing.Point(200, 225)
        Me.lbl_datum.Name = "lbl_datum"
        Me.lbl_datum.AutoSize = True
        Me.lbl_datum.TabIndex = 3
        Me.lbl_datum.Text = "Датум :"
        '
        'txt_Datum
        '
        Me.txt_Datum.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txt_Datum.CustomFormat = "dd.MM.yyyy"
        Me.txt_Datum.Location = New System.Drawing.Point(260, 222)
        Me.txt_Datum.Name = "txt_Datum"
        Me.txt_Datum.Size = New System.Drawing.Size(110, 20)
        Me.txt_Datum.TabIndex = 4
        '
        'lbl_valuta
        '
        Me.lbl_valuta.Location = New System.Drawing.Point(390, 225)
        Me.lbl_valuta.Name = "lbl_valuta"
        Me.lbl_valuta.AutoSize = True
        Me.lbl_valuta.TabIndex = 5
        Me.lbl_valuta.Text = "Валута :"
        '
        't_valuta
        '
        Me.t_valuta.Location = New System.Drawing.Point(450, 222)
        Me.t_valuta.Name = "t_valuta"
        Me.t_valuta.Size = New System.Drawing.Size(60, 20)
        Me.t_valuta.TabIndex = 6
        '
        'lbl_konto
        '
        Me.lbl_konto.Location = New System.Drawing.Point(530, 225)
        Me.lbl_konto.Name = "lbl_konto"
        Me.lbl_konto.AutoSize = True
        Me.lbl_konto.TabIndex = 7
        Me.lbl_konto.Text = "Конто 103 :"
        '
        't_konto103
        '
        Me.t_konto103.Location = New System.Drawing.Point(610, 222)
        Me.t_konto103.Name = "t_konto103"
        Me.t_konto103.Size = New System.Drawing.Size(80, 20)
        Me.t_konto103.TabIndex = 8
        '
        'DG_Stavki
        '
        Me.DG_Stavki.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG_Stavki.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.DG_Stavki.Location = New System.Drawing.Point(12, 252)
        Me.DG_Stavki.Name = "DG_Stavki"
        Me.DG_Stavki.Size = New System.Drawing.Size(956, 310)
        Me.DG_Stavki.TabIndex = 9
        '
        'btn_Nov
        '
        Me.btn_Nov.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Nov.Location = New System.Drawing.Point(458, 575)
        Me.btn_Nov.Name = "btn_Nov"
        Me.btn_Nov.Size = New System.Drawing.Size(120, 30)
        Me.btn_Nov.TabIndex = 10
        Me.btn_Nov.Text = "Нов извод"
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Snimi.Location = New System.Drawing.Point(588, 575)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Snimi.TabIndex = 11
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Brishi
        '
        Me.btn_Brishi.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Brishi.Location = New System.Drawing.Point(718, 575)
        Me.btn_Brishi.Name = "btn_Brishi"
        Me.btn_Brishi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Brishi.TabIndex = 12
        Me.btn_Brishi.Text = "Бриши"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(848, 575)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 13
        Me.btn_Izlez.Text = "Излез"
        '
        'fin_DevIzvodi_Browse
        '
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(980, 620)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.lbl_izvod)
        Me.Controls.Add(Me.t_izvodbr)
        Me.Controls.Add(Me.lbl_datum)
        Me.Controls.Add(Me.txt_Datum)
        Me.Controls.Add(Me.lbl_valuta)
        Me.Controls.Add(Me.t_valuta)
        Me.Controls.Add(Me.lbl_konto)
        Me.Controls.Add(Me.t_konto103)
        Me.Controls.Add(Me.DG_Stavki)
        Me.Controls.Add(Me.btn_Nov)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Brishi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "fin_DevIzvodi_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Девизни изводи"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Stavki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_izvod As System.Windows.Forms.Label
    Friend WithEvents t_izvodbr As System.Windows.Forms.TextBox
    Friend WithEvents lbl_datum As System.Windows.Forms.Label
    Friend WithEvents txt_Datum As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_valuta As System.Windows.Forms.Label
    Friend WithEvents t_valuta As System.Windows.Forms.TextBox
    Friend WithEvents lbl_konto As System.Windows.Forms.Label
    Friend WithEvents t_konto103 As System.Windows.Forms.TextBox
    Friend WithEvents DG_Stavki As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Nov As System.Windows.Forms.Button
    Friend WithEvents btn_Snimi As System.Windows.Forms.Button
    Friend WithEvents btn_Brishi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
