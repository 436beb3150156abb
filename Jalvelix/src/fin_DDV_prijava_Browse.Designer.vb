<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fin_DDV_prijava_Browse
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_godina = New System.Windows.Forms.Label()
        Me.t_godina = New System.Windows.Forms.NumericUpDown()
        Me.lbl_kvartal = New System.Windows.Forms.Label()
        Me.cmb_kvartal = New System.Windows.Forms.ComboBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.btn_Nova = New System.Windows.Forms.Button()
        Me.btn_Otvori = New System.Windows.Forms.Button()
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
        'lbl_kvartal
        '
        Me.lbl_kvartal.Location = New System.Drawing.Point(180, 15)
        Me.lbl_kvartal.Name = "lbl_kvartal"
        Me.lbl_kvartal.AutoSize = True
        Me.lbl_kvartal.TabIndex = 2
        Me.lbl_kvartal.Text = "Период (квартал / месец) :"
        '
        'cmb_kvartal
        '
        Me.cmb_kvartal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_kvartal.Location = New System.Drawing.Point(350, 12)
        Me.cmb_kvartal.Name = "cmb_kvartal"
        Me.cmb_kvartal.Size = New System.Drawing.Size(60, 21)
        Me.cmb_kvartal.TabIndex = 3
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
        Me.DG.Size = New System.Drawing.Size(736, 380)
        Me.DG.TabIndex = 4
        '
        'btn_Nova
        '
        Me.btn_Nova.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Nova.Location = New System.Drawing.Point(368, 438)
        Me.btn_Nova.Name = "btn_Nova"
        Me.btn_Nova.Size = New System.Drawing.Size(120, 30)
        Me.btn_Nova.TabIndex = 5
        Me.btn_Nova.Text = "Нова"
        '
        'btn_Otvori
        '
        Me.btn_Otvori.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Otvori.Location = New System.Drawing.Point(498, 438)
        Me.btn_Otvori.Name = "btn_Otvori"
        Me.btn_Otvori.Size = New System.Drawing.Size(120, 30)
        Me.btn_Otvori.TabIndex = 6
        Me.btn_Otvori.Text = "Отвори"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(628, 438)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 7
        Me.btn_Izlez.Text = "Излез"
        '
        'fin_DDV_prijava_Browse
        '
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.lbl_godina)
        Me.Controls.Add(Me.t_godina)
        Me.Controls.Add(Me.lbl_kvartal)
        Me.Controls.Add(Me.cmb_kvartal)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Nova)
        Me.Controls.Add(Me.btn_Otvori)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "fin_DDV_prijava_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ДДВ пријави"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_godina As System.Windows.Forms.Label
    Friend WithEvents t_godina As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_kvartal As System.Windows.Forms.Label
    Friend WithEvents cmb_kvartal As System.Windows.Forms.ComboBox
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Nova As System.Windows.Forms.Button
    Friend WithEvents btn_Otvori As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
