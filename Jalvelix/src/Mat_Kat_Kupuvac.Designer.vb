<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Kat_Kupuvac
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.btn_Nov = New System.Windows.Forms.Button()
        Me.btn_Izmeni = New System.Windows.Forms.Button()
        Me.btn_Izlez = New System.Windows.Forms.Button()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Location = New System.Drawing.Point(12, 12)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(860, 480)
        Me.DG.TabIndex = 0
        '
        'btn_Nov
        '
        Me.btn_Nov.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Nov.Location = New System.Drawing.Point(522, 502)
        Me.btn_Nov.Name = "btn_Nov"
        Me.btn_Nov.Size = New System.Drawing.Size(110, 30)
        Me.btn_Nov.TabIndex = 1
        Me.btn_Nov.Text = "Нов"
        '
        'btn_Izmeni
        '
        Me.btn_Izmeni.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Izmeni.Location = New System.Drawing.Point(642, 502)
        Me.btn_Izmeni.Name = "btn_Izmeni"
        Me.btn_Izmeni.Size = New System.Drawing.Size(110, 30)
        Me.btn_Izmeni.TabIndex = 2
        Me.btn_Izmeni.Text = "Измени"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Izlez.Location = New System.Drawing.Point(762, 502)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(110, 30)
        Me.btn_Izlez.TabIndex = 3
        Me.btn_Izlez.Text = "Излез"
        '
        'Mat_Kat_Kupuvac
        '
        Me.ClientSize = New System.Drawing.Size(884, 542)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Nov)
        Me.Controls.Add(Me.btn_Izmeni)
        Me.Controls.Add(Me.btn_Izlez)
        Me.Name = "Mat_Kat_Kupuvac"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Купувачи"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Nov As System.Windows.Forms.Button
    Friend WithEvents btn_Izmeni As System.Windows.Forms.Button
    Friend WithEvents btn_Izlez As System.Windows.Forms.Button
End Class
