<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class par_Export_Import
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
        Me.cmb_Tabela = New System.Windows.Forms.ComboBox()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Fajl = New System.Windows.Forms.TextBox()
        Me.btn_Fajl = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Izvoz = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Uvoz = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Izlez = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(20, 22)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Шифрарник"
        '
        'cmb_Tabela
        '
        Me.cmb_Tabela.Location = New System.Drawing.Point(150, 20)
        Me.cmb_Tabela.Name = "cmb_Tabela"
        Me.cmb_Tabela.Size = New System.Drawing.Size(250, 26)
        Me.cmb_Tabela.TabIndex = 1
        Me.cmb_Tabela.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(20, 62)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Датотека"
        '
        'txt_Fajl
        '
        Me.txt_Fajl.Location = New System.Drawing.Point(150, 60)
        Me.txt_Fajl.Name = "txt_Fajl"
        Me.txt_Fajl.Size = New System.Drawing.Size(380, 26)
        Me.txt_Fajl.TabIndex = 3
        '
        'btn_Fajl
        '
        Me.btn_Fajl.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Fajl.Location = New System.Drawing.Point(540, 56)
        Me.btn_Fajl.Name = "btn_Fajl"
        Me.btn_Fajl.Size = New System.Drawing.Size(80, 34)
        Me.btn_Fajl.TabIndex = 4
        Me.btn_Fajl.Text = "..."
        '
        'btn_Izvoz
        '
        Me.btn_Izvoz.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Izvoz.Location = New System.Drawing.Point(150, 170)
        Me.btn_Izvoz.Name = "btn_Izvoz"
        Me.btn_Izvoz.Size = New System.Drawing.Size(130, 55)
        Me.btn_Izvoz.TabIndex = 5
        Me.btn_Izvoz.Text = "Извоз"
        '
        'btn_Uvoz
        '
        Me.btn_Uvoz.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Uvoz.Location = New System.Drawing.Point(290, 170)
        Me.btn_Uvoz.Name = "btn_Uvoz"
        Me.btn_Uvoz.Size = New System.Drawing.Size(130, 55)
        Me.btn_Uvoz.TabIndex = 6
        Me.btn_Uvoz.Text = "Увоз"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Izlez.Location = New System.Drawing.Point(490, 170)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(130, 55)
        Me.btn_Izlez.TabIndex = 7
        Me.btn_Izlez.Text = "Излез"
        '
        'par_Export_Import
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 260)
        Me.Controls.Add(Me.btn_Izlez)
        Me.Controls.Add(Me.btn_Uvoz)
        Me.Controls.Add(Me.btn_Izvoz)
        Me.Controls.Add(Me.btn_Fajl)
        Me.Controls.Add(Me.txt_Fajl)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.cmb_Tabela)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "par_Export_Import"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Извоз / Увоз - Eksport / Import"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Tabela As System.Windows.Forms.ComboBox
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Fajl As System.Windows.Forms.TextBox
    Friend WithEvents btn_Fajl As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Izvoz As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Uvoz As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Izlez As Infragistics.Win.Misc.UltraButton
End Class
