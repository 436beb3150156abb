<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Par_WebAccess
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
        Me.txt_Filter = New System.Windows.Forms.TextBox()
        Me.btn_Site = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Nitu = New Infragistics.Win.Misc.UltraButton()
        Me.DG = New EnterAsTabDataGridView()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 16)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(100, 24)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Барај"
        '
        'txt_Filter
        '
        Me.txt_Filter.Location = New System.Drawing.Point(120, 14)
        Me.txt_Filter.Name = "txt_Filter"
        Me.txt_Filter.Size = New System.Drawing.Size(300, 26)
        Me.txt_Filter.TabIndex = 1
        '
        'btn_Site
        '
        Me.btn_Site.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Site.Location = New System.Drawing.Point(440, 8)
        Me.btn_Site.Name = "btn_Site"
        Me.btn_Site.Size = New System.Drawing.Size(150, 38)
        Me.btn_Site.TabIndex = 2
        Me.btn_Site.Text = "Сите Веб"
        '
        'btn_Nitu
        '
        Me.btn_Nitu.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Nitu.Location = New System.Drawing.Point(600, 8)
        Me.btn_Nitu.Name = "btn_Nitu"
        Me.btn_Nitu.Size = New System.Drawing.Size(150, 38)
        Me.btn_Nitu.TabIndex = 3
        Me.btn_Nitu.Text = "Ниту Еден"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(12, 54)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(776, 460)
        Me.DG.TabIndex = 4
        '
        'btn_Snimi
        '
        Me.btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Snimi.Location = New System.Drawing.Point(520, 528)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(130, 55)
        Me.btn_Snimi.TabIndex = 5
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Otkazi
        '
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Otkazi.Location = New System.Drawing.Point(658, 528)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.Size = New System.Drawing.Size(130, 55)
        Me.btn_Otkazi.TabIndex = 6
        Me.btn_Otkazi.Text = "Откажи"
        '
        'Par_WebAccess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Nitu)
        Me.Controls.Add(Me.btn_Site)
        Me.Controls.Add(Me.txt_Filter)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Par_WebAccess"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Веб Пристап / Qasja në Web"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Filter As System.Windows.Forms.TextBox
    Friend WithEvents btn_Site As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Nitu As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DG As EnterAsTabDataGridView
    Friend WithEvents btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
End Class
