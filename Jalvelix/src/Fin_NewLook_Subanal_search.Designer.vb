<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_NewLook_Subanal_search
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_kerko = New System.Windows.Forms.Label()
        Me.txt_kerko = New System.Windows.Forms.TextBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_kerko
        '
        Me.lbl_kerko.AutoSize = True
        Me.lbl_kerko.Location = New System.Drawing.Point(12, 15)
        Me.lbl_kerko.Name = "lbl_kerko"
        Me.lbl_kerko.Text = "Барај :"
        '
        'txt_kerko
        '
        Me.txt_kerko.Location = New System.Drawing.Point(70, 12)
        Me.txt_kerko.Name = "txt_kerko"
        Me.txt_kerko.Size = New System.Drawing.Size(300, 20)
        Me.txt_kerko.TabIndex = 0
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DG.Location = New System.Drawing.Point(12, 42)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(560, 360)
        Me.DG.TabIndex = 1
        '
        'Fin_NewLook_Subanal_search
        '
        Me.ClientSize = New System.Drawing.Size(584, 414)
        Me.Controls.Add(Me.lbl_kerko)
        Me.Controls.Add(Me.txt_kerko)
        Me.Controls.Add(Me.DG)
        Me.KeyPreview = True
        Me.Name = "Fin_NewLook_Subanal_search"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Пребарување на субаналитика"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lbl_kerko As System.Windows.Forms.Label
    Friend WithEvents txt_kerko As System.Windows.Forms.TextBox
    Friend WithEvents DG As System.Windows.Forms.DataGridView
End Class
