<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Par_Beckup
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
        Me.lbl_Posleden = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Folder = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_Folder = New Infragistics.Win.Misc.UltraButton()
        Me.chk_Potsetnik = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.btn_Beckup = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.chk_Potsetnik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 18)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(160, 24)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Последно снимање:"
        '
        'lbl_Posleden
        '
        Me.lbl_Posleden.Location = New System.Drawing.Point(180, 18)
        Me.lbl_Posleden.Name = "lbl_Posleden"
        Me.lbl_Posleden.Size = New System.Drawing.Size(440, 24)
        Me.lbl_Posleden.TabIndex = 1
        Me.lbl_Posleden.Text = ""
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 60)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(160, 24)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Папка / Dosja"
        '
        'txt_Folder
        '
        Me.txt_Folder.Location = New System.Drawing.Point(180, 58)
        Me.txt_Folder.Name = "txt_Folder"
        Me.txt_Folder.Size = New System.Drawing.Size(360, 25)
        Me.txt_Folder.TabIndex = 3
        '
        'btn_Folder
        '
        Me.btn_Folder.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Folder.Location = New System.Drawing.Point(548, 54)
        Me.btn_Folder.Name = "btn_Folder"
        Me.btn_Folder.Size = New System.Drawing.Size(80, 32)
        Me.btn_Folder.TabIndex = 4
        Me.btn_Folder.Text = "..."
        '
        'chk_Potsetnik
        '
        Me.chk_Potsetnik.Location = New System.Drawing.Point(180, 100)
        Me.chk_Potsetnik.Name = "chk_Potsetnik"
        Me.chk_Potsetnik.Size = New System.Drawing.Size(440, 25)
        Me.chk_Potsetnik.TabIndex = 5
        Me.chk_Potsetnik.Text = "Потсетник по 15 дена / Kujtues pas 15 ditësh"
        '
        'btn_Beckup
        '
        Me.btn_Beckup.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Beckup.Location = New System.Drawing.Point(180, 200)
        Me.btn_Beckup.Name = "btn_Beckup"
        Me.btn_Beckup.Size = New System.Drawing.Size(200, 60)
        Me.btn_Beckup.TabIndex = 6
        Me.btn_Beckup.Text = "Сними (Beckup)"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Izlez.Location = New System.Drawing.Point(498, 200)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(130, 60)
        Me.btn_Izlez.TabIndex = 7
        Me.btn_Izlez.Text = "Излез"
        '
        'Par_Beckup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 300)
        Me.Controls.Add(Me.btn_Izlez)
        Me.Controls.Add(Me.btn_Beckup)
        Me.Controls.Add(Me.chk_Potsetnik)
        Me.Controls.Add(Me.btn_Folder)
        Me.Controls.Add(Me.txt_Folder)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.lbl_Posleden)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Par_Beckup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Снимање на Податоци (Beckup)"
        CType(Me.chk_Potsetnik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Posleden As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Folder As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btn_Folder As Infragistics.Win.Misc.UltraButton
    Friend WithEvents chk_Potsetnik As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents btn_Beckup As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Izlez As Infragistics.Win.Misc.UltraButton
End Class
