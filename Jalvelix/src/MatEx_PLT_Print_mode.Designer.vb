<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEx_PLT_Print_mode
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
        Me.b_Pecati = New Infragistics.Win.Misc.UltraButton()
        Me.b_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.b_PecatiTiketS = New Infragistics.Win.Misc.UltraButton()
        Me.b_PecatiTiketB = New Infragistics.Win.Misc.UltraButton()
        Me.b_TiketS = New Infragistics.Win.Misc.UltraButton()
        Me.b_TiketB = New Infragistics.Win.Misc.UltraButton()
        Me.b_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'b_Pecati
        '
        Me.b_Pecati.Location = New System.Drawing.Point(12, 12)
        Me.b_Pecati.Name = "b_Pecati"
        Me.b_Pecati.Size = New System.Drawing.Size(260, 34)
        Me.b_Pecati.TabIndex = 0
        Me.b_Pecati.Text = "Сними + Печати"
        '
        'b_Snimi
        '
        Me.b_Snimi.Location = New System.Drawing.Point(12, 52)
        Me.b_Snimi.Name = "b_Snimi"
        Me.b_Snimi.Size = New System.Drawing.Size(260, 34)
        Me.b_Snimi.TabIndex = 1
        Me.b_Snimi.Text = "Само Сними"
        '
        'b_PecatiTiketS
        '
        Me.b_PecatiTiketS.Location = New System.Drawing.Point(12, 92)
        Me.b_PecatiTiketS.Name = "b_PecatiTiketS"
        Me.b_PecatiTiketS.Size = New System.Drawing.Size(260, 34)
        Me.b_PecatiTiketS.TabIndex = 2
        Me.b_PecatiTiketS.Text = "Печати + Етикети"
        '
        'b_PecatiTiketB
        '
        Me.b_PecatiTiketB.Location = New System.Drawing.Point(12, 132)
        Me.b_PecatiTiketB.Name = "b_PecatiTiketB"
        Me.b_PecatiTiketB.Size = New System.Drawing.Size(260, 34)
        Me.b_PecatiTiketB.TabIndex = 3
        Me.b_PecatiTiketB.Text = "Печати + Етикети (Bluetooth)"
        '
        'b_TiketS
        '
        Me.b_TiketS.Location = New System.Drawing.Point(12, 172)
        Me.b_TiketS.Name = "b_TiketS"
        Me.b_TiketS.Size = New System.Drawing.Size(260, 34)
        Me.b_TiketS.TabIndex = 4
        Me.b_TiketS.Text = "Сними + Етикети"
        '
        'b_TiketB
        '
        Me.b_TiketB.Location = New System.Drawing.Point(12, 212)
        Me.b_TiketB.Name = "b_TiketB"
        Me.b_TiketB.Size = New System.Drawing.Size(260, 34)
        Me.b_TiketB.TabIndex = 5
        Me.b_TiketB.Text = "Сними + Етикети (Bluetooth)"
        '
        'b_Otkazi
        '
        Me.b_Otkazi.Location = New System.Drawing.Point(12, 252)
        Me.b_Otkazi.Name = "b_Otkazi"
        Me.b_Otkazi.Size = New System.Drawing.Size(260, 34)
        Me.b_Otkazi.TabIndex = 6
        Me.b_Otkazi.Text = "Откажи"
        '
        'MatEx_PLT_Print_mode
        '
        Me.ClientSize = New System.Drawing.Size(284, 296)
        Me.Controls.Add(Me.b_Pecati)
        Me.Controls.Add(Me.b_Snimi)
        Me.Controls.Add(Me.b_PecatiTiketS)
        Me.Controls.Add(Me.b_PecatiTiketB)
        Me.Controls.Add(Me.b_TiketS)
        Me.Controls.Add(Me.b_TiketB)
        Me.Controls.Add(Me.b_Otkazi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MatEx_PLT_Print_mode"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Начин на снимање / печатење"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents b_Pecati As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_PecatiTiketS As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_PecatiTiketB As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_TiketS As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_TiketB As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_Otkazi As Infragistics.Win.Misc.UltraButton
End Class
