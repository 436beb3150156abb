<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Osn_Presmetka_amort_Par
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_godina = New System.Windows.Forms.Label()
        Me.t_godina = New System.Windows.Forms.NumericUpDown()
        Me.btn_Presmetaj = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.btn_Otvori = New System.Windows.Forms.Button()
        Me.btn_Pecati = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_godina
        '
        Me.lbl_godina.Location = New System.Drawing.Point(12, 15)
        Me.lbl_godina.Name = "lbl_godina"
        Me.lbl_godina.AutoSize = True
        Me.lbl_godina.TabIndex = 0
        Me.lbl_godina.Text = "Година :"
        '
        't_godina
        '
        Me.t_godina.Minimum = New Decimal(2000)
        Me.t_godina.Maximum = New Decimal(2100)
        Me.t_godina.Location = New System.Drawing.Point(80, 12)
        Me.t_godina.Name = "t_godina"
        Me.t_godina.Size = New System.Drawing.Size(80, 20)
        Me.t_godina.TabIndex = 1
        '
        'btn_Presmetaj
        '
        Me.btn_Presmetaj.Location = New System.Drawing.Point(180, 8)
        Me.btn_Presmetaj.Name = "btn_Presmetaj"
        Me.btn_Presmetaj.Size = New System.Drawing.Size(120, 28)
        Me.btn_Presmetaj.TabIndex = 2
        Me.btn_Presmetaj.Text = "Пресметај"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.DG.Location = New System.Drawing.Point(12, 45)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(856, 395)
        Me.DG.TabIndex = 3
        '
        'btn_Otvori
        '
        Me.btn_Otvori.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Otvori.Location = New System.Drawing.Point(618, 452)
        Me.btn_Otvori.Name = "btn_Otvori"
        Me.btn_Otvori.Size = New System.Drawing.Size(120, 30)
        Me.btn_Otvori.TabIndex = 4
        Me.btn_Otvori.Text = "Отвори"
        '
        'btn_Pecati
        '
        Me.btn_Pecati.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Pecati.Location = New System.Drawing.Point(488, 452)
        Me.btn_Pecati.Name = "btn_Pecati"
        Me.btn_Pecati.Size = New System.Drawing.Size(120, 30)
        Me.btn_Pecati.TabIndex = 5
        Me.btn_Pecati.Text = "Печати"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(748, 452)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 6
        Me.btn_Izlez.Text = "Излез"
        '
        'Fin_Osn_Presmetka_amort_Par
        '
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(880, 500)
        Me.Controls.Add(Me.lbl_godina)
        Me.Controls.Add(Me.t_godina)
        Me.Controls.Add(Me.btn_Presmetaj)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Otvori)
        Me.Controls.Add(Me.btn_Pecati)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Fin_Osn_Presmetka_amort_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Пресметка на амортизација"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_godina As System.Windows.Forms.Label
    Friend WithEvents t_godina As System.Windows.Forms.NumericUpDown
    Friend WithEvents btn_Presmetaj As System.Windows.Forms.Button
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Otvori As System.Windows.Forms.Button
    Friend WithEvents btn_Pecati As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
