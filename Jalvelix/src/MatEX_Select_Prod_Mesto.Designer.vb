<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Select_Prod_Mesto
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
        Me.cmb_OE = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_OE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(31, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(560, 40)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Одберете Организациона Единица / Zgjidhni Njësinë Organizative"
        '
        'cmb_OE
        '
        Me.cmb_OE.Location = New System.Drawing.Point(120, 70)
        Me.cmb_OE.Name = "cmb_OE"
        Me.cmb_OE.Size = New System.Drawing.Size(400, 25)
        Me.cmb_OE.TabIndex = 1
        '
        'btn_prodolzi
        '
        Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_prodolzi.Location = New System.Drawing.Point(170, 140)
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.Size = New System.Drawing.Size(135, 51)
        Me.btn_prodolzi.TabIndex = 2
        Me.btn_prodolzi.Text = "Продолжи"
        '
        'btn_otkazi
        '
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_otkazi.Location = New System.Drawing.Point(320, 140)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.Size = New System.Drawing.Size(135, 51)
        Me.btn_otkazi.TabIndex = 3
        Me.btn_otkazi.Text = "Откажи"
        '
        'MatEX_Select_Prod_Mesto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 220)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.cmb_OE)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "MatEX_Select_Prod_Mesto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Одбери Организациона Единица / Zgjidh Njësinë"
        CType(Me.cmb_OE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_OE As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
End Class
