<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_NewLook_Nov_Par
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_tip = New System.Windows.Forms.Label()
        Me.cmb_tipNalog = New System.Windows.Forms.ComboBox()
        Me.lbl_datum = New System.Windows.Forms.Label()
        Me.txt_Datum = New System.Windows.Forms.DateTimePicker()
        Me.lbl_broj = New System.Windows.Forms.Label()
        Me.txt_nalogbr = New System.Windows.Forms.TextBox()
        Me.btn_Prodolzi = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_tip
        '
        Me.lbl_tip.AutoSize = True
        Me.lbl_tip.Location = New System.Drawing.Point(12, 15)
        Me.lbl_tip.Name = "lbl_tip"
        Me.lbl_tip.Text = "Тип на налог :"
        '
        'cmb_tipNalog
        '
        Me.cmb_tipNalog.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_tipNalog.Location = New System.Drawing.Point(130, 12)
        Me.cmb_tipNalog.Name = "cmb_tipNalog"
        Me.cmb_tipNalog.Size = New System.Drawing.Size(260, 21)
        Me.cmb_tipNalog.TabIndex = 0
        '
        'lbl_datum
        '
        Me.lbl_datum.AutoSize = True
        Me.lbl_datum.Location = New System.Drawing.Point(12, 48)
        Me.lbl_datum.Name = "lbl_datum"
        Me.lbl_datum.Text = "Датум на налог :"
        '
        'txt_Datum
        '
        Me.txt_Datum.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txt_Datum.CustomFormat = "dd.MM.yyyy"
        Me.txt_Datum.Location = New System.Drawing.Point(130, 45)
        Me.txt_Datum.Name = "txt_Datum"
        Me.txt_Datum.Size = New System.Drawing.Size(120, 20)
        Me.txt_Datum.TabIndex = 1
        '
        'lbl_broj
        '
        Me.lbl_broj.AutoSize = True
        Me.lbl_broj.Location = New System.Drawing.Point(12, 81)
        Me.lbl_broj.Name = "lbl_broj"
        Me.lbl_broj.Text = "Број на налог :"
        '
        'txt_nalogbr
        '
        Me.txt_nalogbr.Location = New System.Drawing.Point(130, 78)
        Me.txt_nalogbr.Name = "txt_nalogbr"
        Me.txt_nalogbr.Size = New System.Drawing.Size(120, 20)
        Me.txt_nalogbr.TabIndex = 2
        '
        'btn_Prodolzi
        '
        Me.btn_Prodolzi.Location = New System.Drawing.Point(130, 115)
        Me.btn_Prodolzi.Name = "btn_Prodolzi"
        Me.btn_Prodolzi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Prodolzi.TabIndex = 3
        Me.btn_Prodolzi.Text = "Продолжи"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(270, 115)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 4
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_NewLook_Nov_Par
        '
        Me.AcceptButton = Me.btn_Prodolzi
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(410, 160)
        Me.Controls.Add(Me.lbl_tip)
        Me.Controls.Add(Me.cmb_tipNalog)
        Me.Controls.Add(Me.lbl_datum)
        Me.Controls.Add(Me.txt_Datum)
        Me.Controls.Add(Me.lbl_broj)
        Me.Controls.Add(Me.txt_nalogbr)
        Me.Controls.Add(Me.btn_Prodolzi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Fin_NewLook_Nov_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Нов налог за книжење"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_tip As System.Windows.Forms.Label
    Friend WithEvents cmb_tipNalog As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_datum As System.Windows.Forms.Label
    Friend WithEvents txt_Datum As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_broj As System.Windows.Forms.Label
    Friend WithEvents txt_nalogbr As System.Windows.Forms.TextBox
    Friend WithEvents btn_Prodolzi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
