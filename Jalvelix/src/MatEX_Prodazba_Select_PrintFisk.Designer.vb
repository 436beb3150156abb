<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Prodazba_Select_PrintFisk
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
        Me.b_Pecati = New Infragistics.Win.Misc.UltraButton()
        Me.b_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.b_Kopija = New Infragistics.Win.Misc.UltraButton()
        Me.b_PecatiFiskalna = New Infragistics.Win.Misc.UltraButton()
        Me.b_Fiskalna = New Infragistics.Win.Misc.UltraButton()
        Me.b_bez_Ceni = New Infragistics.Win.Misc.UltraButton()
        Me.b_PecatiDeviza = New Infragistics.Win.Misc.UltraButton()
        Me.b_Deviza = New Infragistics.Win.Misc.UltraButton()
        Me.b_devRef = New Infragistics.Win.Misc.UltraButton()
        Me.b_PP30 = New Infragistics.Win.Misc.UltraButton()
        Me.b_PP30Blanco = New Infragistics.Win.Misc.UltraButton()
        Me.b_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'b_Pecati
        '
        Me.b_Pecati.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.b_Pecati.Location = New System.Drawing.Point(20, 20)
        Me.b_Pecati.Name = "b_Pecati"
        Me.b_Pecati.Size = New System.Drawing.Size(170, 55)
        Me.b_Pecati.TabIndex = 0
        Me.b_Pecati.Text = "Печати"
        '
        'b_Snimi
        '
        Me.b_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.b_Snimi.Location = New System.Drawing.Point(205, 20)
        Me.b_Snimi.Name = "b_Snimi"
        Me.b_Snimi.Size = New System.Drawing.Size(170, 55)
        Me.b_Snimi.TabIndex = 1
        Me.b_Snimi.Text = "Само Сними"
        '
        'b_Kopija
        '
        Me.b_Kopija.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.b_Kopija.Location = New System.Drawing.Point(390, 20)
        Me.b_Kopija.Name = "b_Kopija"
        Me.b_Kopija.Size = New System.Drawing.Size(170, 55)
        Me.b_Kopija.TabIndex = 2
        Me.b_Kopija.Text = "Копија"
        '
        'b_PecatiFiskalna
        '
        Me.b_PecatiFiskalna.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.b_PecatiFiskalna.Location = New System.Drawing.Point(20, 90)
        Me.b_PecatiFiskalna.Name = "b_PecatiFiskalna"
        Me.b_PecatiFiskalna.Size = New System.Drawing.Size(170, 55)
        Me.b_PecatiFiskalna.TabIndex = 3
        Me.b_PecatiFiskalna.Text = "Печати + Фискална"
        '
        'b_Fiskalna
        '
        Me.b_Fiskalna.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.b_Fiskalna.Location = New System.Drawing.Point(205, 90)
        Me.b_Fiskalna.Name = "b_Fiskalna"
        Me.b_Fiskalna.Size = New System.Drawing.Size(170, 55)
        Me.b_Fiskalna.TabIndex = 4
        Me.b_Fiskalna.Text = "Фискална"
        '
        'b_bez_Ceni
        '
        Me.b_bez_Ceni.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.b_bez_Ceni.Location = New System.Drawing.Point(390, 90)
        Me.b_bez_Ceni.Name = "b_bez_Ceni"
        Me.b_bez_Ceni.Size = New System.Drawing.Size(170, 55)
        Me.b_bez_Ceni.TabIndex = 5
        Me.b_bez_Ceni.Text = "Печати без Цени"
        '
        'b_PecatiDeviza
        '
        Me.b_PecatiDeviza.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.b_PecatiDeviza.Location = New System.Drawing.Point(20, 160)
        Me.b_PecatiDeviza.Name = "b_PecatiDeviza"
        Me.b_PecatiDeviza.Size = New System.Drawing.Size(170, 55)
        Me.b_PecatiDeviza.TabIndex = 6
        Me.b_PecatiDeviza.Text = "Печати Девизна"
        '
        'b_Deviza
        '
        Me.b_Deviza.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.b_Deviza.Location = New System.Drawing.Point(205, 160)
        Me.b_Deviza.Name = "b_Deviza"
        Me.b_Deviza.Size = New System.Drawing.Size(170, 55)
        Me.b_Deviza.TabIndex = 7
        Me.b_Deviza.Text = "Девизна"
        '
        'b_devRef
        '
        Me.b_devRef.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.b_devRef.Location = New System.Drawing.Point(390, 160)
        Me.b_devRef.Name = "b_devRef"
        Me.b_devRef.Size = New System.Drawing.Size(170, 55)
        Me.b_devRef.TabIndex = 8
        Me.b_devRef.Text = "Печати со Девизи"
        '
        'b_PP30
        '
        Me.b_PP30.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.b_PP30.Location = New System.Drawing.Point(20, 230)
        Me.b_PP30.Name = "b_PP30"
        Me.b_PP30.Size = New System.Drawing.Size(170, 55)
        Me.b_PP30.TabIndex = 9
        Me.b_PP30.Text = "Печати + ПП30"
        '
        'b_PP30Blanco
        '
        Me.b_PP30Blanco.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.b_PP30Blanco.Location = New System.Drawing.Point(205, 230)
        Me.b_PP30Blanco.Name = "b_PP30Blanco"
        Me.b_PP30Blanco.Size = New System.Drawing.Size(170, 55)
        Me.b_PP30Blanco.TabIndex = 10
        Me.b_PP30Blanco.Text = "ПП30 Бланко"
        '
        'b_Otkazi
        '
        Me.b_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.b_Otkazi.Location = New System.Drawing.Point(390, 320)
        Me.b_Otkazi.Name = "b_Otkazi"
        Me.b_Otkazi.Size = New System.Drawing.Size(170, 55)
        Me.b_Otkazi.TabIndex = 11
        Me.b_Otkazi.Text = "Откажи"
        '
        'MatEX_Prodazba_Select_PrintFisk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 400)
        Me.Controls.Add(Me.b_Otkazi)
        Me.Controls.Add(Me.b_PP30Blanco)
        Me.Controls.Add(Me.b_PP30)
        Me.Controls.Add(Me.b_devRef)
        Me.Controls.Add(Me.b_Deviza)
        Me.Controls.Add(Me.b_PecatiDeviza)
        Me.Controls.Add(Me.b_bez_Ceni)
        Me.Controls.Add(Me.b_Fiskalna)
        Me.Controls.Add(Me.b_PecatiFiskalna)
        Me.Controls.Add(Me.b_Kopija)
        Me.Controls.Add(Me.b_Snimi)
        Me.Controls.Add(Me.b_Pecati)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MatEX_Prodazba_Select_PrintFisk"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Начин на печатење / Mënyra e printimit"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents b_Pecati As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_Kopija As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_PecatiFiskalna As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_Fiskalna As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_bez_Ceni As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_PecatiDeviza As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_Deviza As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_devRef As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_PP30 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_PP30Blanco As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_Otkazi As Infragistics.Win.Misc.UltraButton
End Class
