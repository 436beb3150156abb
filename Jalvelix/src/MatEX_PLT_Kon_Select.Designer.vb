<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_PLT_Kon_Select
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txt_sifra = New System.Windows.Forms.TextBox()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.btn_izberi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txt_sifra
        '
        Me.txt_sifra.Location = New System.Drawing.Point(12, 12)
        Me.txt_sifra.Name = "txt_sifra"
        Me.txt_sifra.Size = New System.Drawing.Size(200, 22)
        Me.txt_sifra.TabIndex = 0
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(12, 42)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.Size = New System.Drawing.Size(760, 360)
        Me.DG.TabIndex = 1
        '
        'btn_izberi
        '
        Me.btn_izberi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_izberi.Location = New System.Drawing.Point(556, 412)
        Me.btn_izberi.Name = "btn_izberi"
        Me.btn_izberi.Size = New System.Drawing.Size(105, 30)
        Me.btn_izberi.TabIndex = 2
        Me.btn_izberi.Text = "Избери"
        '
        'btn_otkazi
        '
        Me.btn_otkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_otkazi.Location = New System.Drawing.Point(667, 412)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.Size = New System.Drawing.Size(105, 30)
        Me.btn_otkazi.TabIndex = 3
        Me.btn_otkazi.Text = "Откажи"
        '
        'MatEX_PLT_Kon_Select
        '
        Me.ClientSize = New System.Drawing.Size(784, 454)
        Me.Controls.Add(Me.txt_sifra)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_izberi)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Name = "MatEX_PLT_Kon_Select"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Избор на артикли"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txt_sifra As System.Windows.Forms.TextBox
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents btn_izberi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
End Class
