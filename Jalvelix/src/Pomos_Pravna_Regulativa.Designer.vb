<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pomos_Pravna_Regulativa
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
        Me.lbl_Info = New Infragistics.Win.Misc.UltraLabel()
        Me.lst_Dokumenti = New System.Windows.Forms.ListBox()
        Me.btn_Otvori = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Zatvori = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'lbl_Info
        '
        Me.lbl_Info.Location = New System.Drawing.Point(12, 12)
        Me.lbl_Info.Name = "lbl_Info"
        Me.lbl_Info.Size = New System.Drawing.Size(616, 24)
        Me.lbl_Info.TabIndex = 0
        Me.lbl_Info.Text = ""
        '
        'lst_Dokumenti
        '
        Me.lst_Dokumenti.Location = New System.Drawing.Point(12, 42)
        Me.lst_Dokumenti.Name = "lst_Dokumenti"
        Me.lst_Dokumenti.Size = New System.Drawing.Size(616, 340)
        Me.lst_Dokumenti.TabIndex = 1
        '
        'btn_Otvori
        '
        Me.btn_Otvori.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Otvori.Location = New System.Drawing.Point(360, 400)
        Me.btn_Otvori.Name = "btn_Otvori"
        Me.btn_Otvori.Size = New System.Drawing.Size(130, 55)
        Me.btn_Otvori.TabIndex = 2
        Me.btn_Otvori.Text = "Отвори"
        '
        'btn_Zatvori
        '
        Me.btn_Zatvori.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Zatvori.Location = New System.Drawing.Point(498, 400)
        Me.btn_Zatvori.Name = "btn_Zatvori"
        Me.btn_Zatvori.Size = New System.Drawing.Size(130, 55)
        Me.btn_Zatvori.TabIndex = 3
        Me.btn_Zatvori.Text = "Затвори"
        '
        'Pomos_Pravna_Regulativa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.btn_Zatvori)
        Me.Controls.Add(Me.btn_Otvori)
        Me.Controls.Add(Me.lst_Dokumenti)
        Me.Controls.Add(Me.lbl_Info)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Pomos_Pravna_Regulativa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Правна Регулатива / Rregullativa Ligjore"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Info As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lst_Dokumenti As System.Windows.Forms.ListBox
    Friend WithEvents btn_Otvori As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Zatvori As Infragistics.Win.Misc.UltraButton
End Class
