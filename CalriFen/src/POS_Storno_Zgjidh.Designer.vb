<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POS_Storno_Zgjidh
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.b_Kesh = New Infragistics.Win.Misc.UltraButton()
        Me.b_kart = New Infragistics.Win.Misc.UltraButton()
        Me.b_otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'b_Kesh
        '
        Appearance1.Image = Global.Jalvelix.My.Resources.Resources._money_Pari_48
        Me.b_Kesh.Appearance = Appearance1
        Me.b_Kesh.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        Me.b_Kesh.ImageSize = New System.Drawing.Size(32, 32)
        Me.b_Kesh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.b_Kesh.Location = New System.Drawing.Point(12, 12)
        Me.b_Kesh.Name = "b_Kesh"
        Me.b_Kesh.Size = New System.Drawing.Size(257, 93)
        Me.b_Kesh.TabIndex = 6
        Me.b_Kesh.Text = "F5  -  Сторно Кеш (пари)"
        Me.b_Kesh.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b_kart
        '
        Appearance2.Image = Global.Jalvelix.My.Resources.Resources.credit_card_24
        Me.b_kart.Appearance = Appearance2
        Me.b_kart.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        Me.b_kart.ImageSize = New System.Drawing.Size(32, 32)
        Me.b_kart.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.b_kart.Location = New System.Drawing.Point(327, 12)
        Me.b_kart.Name = "b_kart"
        Me.b_kart.Size = New System.Drawing.Size(257, 93)
        Me.b_kart.TabIndex = 6
        Me.b_kart.Text = "F8  -  Сторно Картица"
        Me.b_kart.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b_otkazi
        '
        Appearance3.Image = Global.Jalvelix.My.Resources.Resources.Close_24
        Me.b_otkazi.Appearance = Appearance3
        Me.b_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        Me.b_otkazi.ImageSize = New System.Drawing.Size(32, 32)
        Me.b_otkazi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.b_otkazi.Location = New System.Drawing.Point(175, 141)
        Me.b_otkazi.Name = "b_otkazi"
        Me.b_otkazi.Size = New System.Drawing.Size(257, 93)
        Me.b_otkazi.TabIndex = 6
        Me.b_otkazi.Text = "ESC  -  Oткажи"
        Me.b_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'POS_Storno_Zgjidh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 253)
        Me.ControlBox = False
        Me.Controls.Add(Me.b_otkazi)
        Me.Controls.Add(Me.b_kart)
        Me.Controls.Add(Me.b_Kesh)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "POS_Storno_Zgjidh"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Одбери начин на СТОРНО"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents b_Kesh As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_kart As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_otkazi As Infragistics.Win.Misc.UltraButton
End Class
