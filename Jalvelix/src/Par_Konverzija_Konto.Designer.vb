<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Par_Konverzija_Konto
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_opis = New System.Windows.Forms.Label()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.btn_Konvertiraj = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_opis
        '
        Me.lbl_opis.Location = New System.Drawing.Point(12, 12)
        Me.lbl_opis.Name = "lbl_opis"
        Me.lbl_opis.Size = New System.Drawing.Size(536, 30)
        Me.lbl_opis.TabIndex = 0
        Me.lbl_opis.Text = "Старо конто -> ново конто, по еден ред за секое конто кое се конвертира:"
        '
        'DG
        '
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.DG.Location = New System.Drawing.Point(12, 45)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(536, 350)
        Me.DG.TabIndex = 1
        '
        'btn_Konvertiraj
        '
        Me.btn_Konvertiraj.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Konvertiraj.Location = New System.Drawing.Point(298, 410)
        Me.btn_Konvertiraj.Name = "btn_Konvertiraj"
        Me.btn_Konvertiraj.Size = New System.Drawing.Size(120, 30)
        Me.btn_Konvertiraj.TabIndex = 2
        Me.btn_Konvertiraj.Text = "Конвертирај"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.Anchor = CType(10, System.Windows.Forms.AnchorStyles)
        Me.btn_Izlez.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Izlez.Location = New System.Drawing.Point(428, 410)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(120, 30)
        Me.btn_Izlez.TabIndex = 3
        Me.btn_Izlez.Text = "Излез"
        '
        'Par_Konverzija_Konto
        '
        Me.CancelButton = Me.btn_Izlez
        Me.ClientSize = New System.Drawing.Size(560, 460)
        Me.Controls.Add(Me.lbl_opis)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Konvertiraj)
        Me.Controls.Add(Me.btn_Izlez)
        Me.KeyPreview = True
        Me.Name = "Par_Konverzija_Konto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Конверзија на конта"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_opis As System.Windows.Forms.Label
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Konvertiraj As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
