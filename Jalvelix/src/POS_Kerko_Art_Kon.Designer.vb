<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POS_Kerko_Art_Kon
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_sifra = New System.Windows.Forms.TextBox()
        Me.DG = New EnterAsTabDataGridView()
        Me.btn_izberi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 14)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Шифра / Модел"
        '
        'txt_sifra
        '
        Me.txt_sifra.Location = New System.Drawing.Point(140, 12)
        Me.txt_sifra.Name = "txt_sifra"
        Me.txt_sifra.Size = New System.Drawing.Size(300, 26)
        Me.txt_sifra.TabIndex = 1
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(12, 50)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(836, 400)
        Me.DG.TabIndex = 2
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.MultiSelect = False
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'btn_izberi
        '
        Me.btn_izberi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_izberi.Location = New System.Drawing.Point(580, 462)
        Me.btn_izberi.Name = "btn_izberi"
        Me.btn_izberi.Size = New System.Drawing.Size(130, 45)
        Me.btn_izberi.TabIndex = 3
        Me.btn_izberi.Text = "Одбери"
        Me.btn_izberi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'btn_otkazi
        '
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_otkazi.Location = New System.Drawing.Point(718, 462)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.Size = New System.Drawing.Size(130, 45)
        Me.btn_otkazi.TabIndex = 4
        Me.btn_otkazi.Text = "Откажи"
        Me.btn_otkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'POS_Kerko_Art_Kon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 520)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Controls.Add(Me.btn_izberi)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.txt_sifra)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "POS_Kerko_Art_Kon"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Барај Артикал / Kërko Artikull"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_sifra As System.Windows.Forms.TextBox
    Friend WithEvents DG As EnterAsTabDataGridView
    Friend WithEvents btn_izberi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
End Class
