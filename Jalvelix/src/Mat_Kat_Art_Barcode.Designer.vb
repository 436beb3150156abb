<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Kat_Art_Barcode
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lbl_Sifra = New System.Windows.Forms.Label()
        Me.t_Sifra = New System.Windows.Forms.TextBox()
        Me.btn_Dodaj = New System.Windows.Forms.Button()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.btn_Pecati = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        Me.Print_Label = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Sifra
        '
        Me.lbl_Sifra.Location = New System.Drawing.Point(12, 15)
        Me.lbl_Sifra.Name = "lbl_Sifra"
        Me.lbl_Sifra.Size = New System.Drawing.Size(110, 21)
        Me.lbl_Sifra.Text = "Шифра / баркод"
        '
        't_Sifra
        '
        Me.t_Sifra.Location = New System.Drawing.Point(125, 12)
        Me.t_Sifra.Name = "t_Sifra"
        Me.t_Sifra.Size = New System.Drawing.Size(200, 21)
        Me.t_Sifra.TabIndex = 0
        '
        'btn_Dodaj
        '
        Me.btn_Dodaj.Location = New System.Drawing.Point(335, 9)
        Me.btn_Dodaj.Name = "btn_Dodaj"
        Me.btn_Dodaj.Size = New System.Drawing.Size(110, 27)
        Me.btn_Dodaj.TabIndex = 1
        Me.btn_Dodaj.Text = "Додади"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Location = New System.Drawing.Point(12, 45)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(660, 367)
        Me.DG.TabIndex = 2
        '
        'btn_Pecati
        '
        Me.btn_Pecati.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Pecati.Location = New System.Drawing.Point(432, 422)
        Me.btn_Pecati.Name = "btn_Pecati"
        Me.btn_Pecati.Size = New System.Drawing.Size(110, 30)
        Me.btn_Pecati.TabIndex = 3
        Me.btn_Pecati.Text = "Печати"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Izlez.Location = New System.Drawing.Point(562, 422)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(110, 30)
        Me.btn_Izlez.TabIndex = 4
        Me.btn_Izlez.Text = "Излез"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'Mat_Kat_Art_Barcode
        '
        Me.AcceptButton = Me.btn_Dodaj
        Me.ClientSize = New System.Drawing.Size(684, 462)
        Me.Controls.Add(Me.lbl_Sifra)
        Me.Controls.Add(Me.t_Sifra)
        Me.Controls.Add(Me.btn_Dodaj)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Pecati)
        Me.Controls.Add(Me.btn_Izlez)
        Me.Name = "Mat_Kat_Art_Barcode"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Баркод етикети"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_Sifra As System.Windows.Forms.Label
    Friend WithEvents t_Sifra As System.Windows.Forms.TextBox
    Friend WithEvents btn_Dodaj As System.Windows.Forms.Button
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Pecati As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
    Friend WithEvents Print_Label As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
End Class
