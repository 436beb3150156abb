<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Preneseni_salda_Stavki
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_datum = New System.Windows.Forms.Label()
        Me.txt_Datum = New System.Windows.Forms.DateTimePicker()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.lbl_shuma = New System.Windows.Forms.Label()
        Me.btn_Snimi = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_datum
        '
        Me.lbl_datum.Location = New System.Drawing.Point(12, 15)
        Me.lbl_datum.Name = "lbl_datum"
        Me.lbl_datum.AutoSize = True
        Me.lbl_datum.TabIndex = 0
        Me.lbl_datum.Text = "Датум :"
        '
        'txt_Datum
        '
        Me.txt_Datum.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txt_Datum.CustomFormat = "dd.MM.yyyy"
        Me.txt_Datum.Location = New System.Drawing.Point(80, 12)
        Me.txt_Datum.Name = "txt_Datum"
        Me.txt_Datum.Size = New System.Drawing.Size(120, 20)
        Me.txt_Datum.TabIndex = 1
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.DG.Location = New System.Drawing.Point(12, 45)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(876, 420)
        Me.DG.TabIndex = 2
        '
        'lbl_shuma
        '
        Me.lbl_shuma.Anchor = CType(6, System.Windows.Forms.AnchorStyles)
        Me.lbl_shuma.Location = New System.Drawing.Point(12, 480)
        Me.lbl_shuma.Name = "lbl_shuma"
        Me.lbl_shuma.AutoSize = True
        Me.lbl_shuma.TabIndex = 3
        Me.lbl_shuma.Text = ""
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Snimi.Location = New System.Drawing.Point(638, 515)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(120, 30)
        Me.btn_Snimi.TabIndex = 4
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(768, 515)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 5
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_Preneseni_salda_Stavki
        '
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.lbl_datum)
        Me.Controls.Add(Me.txt_Datum)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.lbl_shuma)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Fin_Preneseni_salda_Stavki"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Пренесени салда"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_datum As System.Windows.Forms.Label
    Friend WithEvents txt_Datum As System.Windows.Forms.DateTimePicker
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_shuma As System.Windows.Forms.Label
    Friend WithEvents btn_Snimi As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
