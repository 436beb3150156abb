<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Par_Promena_Firme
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
        Me.DG = New EnterAsTabDataGridView()
        Me.btn_izberi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Godina = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Ime = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_nova = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(12, 12)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(616, 330)
        Me.DG.TabIndex = 0
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.MultiSelect = False
        '
        'btn_izberi
        '
        Me.btn_izberi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_izberi.Location = New System.Drawing.Point(360, 350)
        Me.btn_izberi.Name = "btn_izberi"
        Me.btn_izberi.Size = New System.Drawing.Size(130, 50)
        Me.btn_izberi.TabIndex = 1
        Me.btn_izberi.Text = "Одбери"
        '
        'btn_otkazi
        '
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_otkazi.Location = New System.Drawing.Point(498, 350)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.Size = New System.Drawing.Size(130, 50)
        Me.btn_otkazi.TabIndex = 2
        Me.btn_otkazi.Text = "Откажи"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 420)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(300, 24)
        Me.UltraLabel1.TabIndex = 3
        Me.UltraLabel1.Text = "Нова фирма / Firmë e re"
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 456)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(80, 24)
        Me.UltraLabel2.TabIndex = 4
        Me.UltraLabel2.Text = "Година"
        '
        'txt_Godina
        '
        Me.txt_Godina.Location = New System.Drawing.Point(100, 454)
        Me.txt_Godina.Name = "txt_Godina"
        Me.txt_Godina.Size = New System.Drawing.Size(80, 25)
        Me.txt_Godina.TabIndex = 5
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(200, 456)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(60, 24)
        Me.UltraLabel3.TabIndex = 6
        Me.UltraLabel3.Text = "Име"
        '
        'txt_Ime
        '
        Me.txt_Ime.Location = New System.Drawing.Point(270, 454)
        Me.txt_Ime.Name = "txt_Ime"
        Me.txt_Ime.Size = New System.Drawing.Size(220, 25)
        Me.txt_Ime.TabIndex = 7
        '
        'btn_nova
        '
        Me.btn_nova.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_nova.Location = New System.Drawing.Point(498, 440)
        Me.btn_nova.Name = "btn_nova"
        Me.btn_nova.Size = New System.Drawing.Size(130, 50)
        Me.btn_nova.TabIndex = 8
        Me.btn_nova.Text = "Креирај"
        '
        'Par_Promena_Firme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 560)
        Me.Controls.Add(Me.btn_nova)
        Me.Controls.Add(Me.txt_Ime)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.txt_Godina)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Controls.Add(Me.btn_izberi)
        Me.Controls.Add(Me.DG)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Par_Promena_Firme"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Промена на Фирма / Ndërrimi i Firmës"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG As EnterAsTabDataGridView
    Friend WithEvents btn_izberi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Godina As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Ime As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btn_nova As Infragistics.Win.Misc.UltraButton
End Class
