<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_POS_Select_PrintFisk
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_POS_Select_PrintFisk))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.B_Ispratnica = New Infragistics.Win.Misc.UltraButton()
        Me.b_Faktura = New Infragistics.Win.Misc.UltraButton()
        Me.b_IspratFiskalna = New Infragistics.Win.Misc.UltraButton()
        Me.b_Fiskalna = New Infragistics.Win.Misc.UltraButton()
        Me.B_OTKAZI = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'B_Ispratnica
        '
        resources.ApplyResources(Me.B_Ispratnica, "B_Ispratnica")
        Appearance1.Image = My.Resources.Resources._32_invoice
        Appearance1.ImageHAlign = Infragistics.Win.HAlign.Left
        Appearance1.ImageVAlign = Infragistics.Win.VAlign.Middle
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.B_Ispratnica.Appearance = Appearance1
        Me.B_Ispratnica.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.B_Ispratnica.ImageSize = New System.Drawing.Size(48, 48)
        Me.B_Ispratnica.Name = "B_Ispratnica"
        Me.B_Ispratnica.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b_Faktura
        '
        resources.ApplyResources(Me.b_Faktura, "b_Faktura")
        Appearance2.Image = My.Resources.Resources._novNalog
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.b_Faktura.Appearance = Appearance2
        Me.b_Faktura.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.b_Faktura.ImageSize = New System.Drawing.Size(48, 48)
        Me.b_Faktura.Name = "b_Faktura"
        Me.b_Faktura.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b_IspratFiskalna
        '
        resources.ApplyResources(Me.b_IspratFiskalna, "b_IspratFiskalna")
        Appearance3.Image = My.Resources.Resources._Fiskalna_Print_74_48
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.b_IspratFiskalna.Appearance = Appearance3
        Me.b_IspratFiskalna.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.b_IspratFiskalna.ImageSize = New System.Drawing.Size(90, 50)
        Me.b_IspratFiskalna.Name = "b_IspratFiskalna"
        Me.b_IspratFiskalna.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b_Fiskalna
        '
        resources.ApplyResources(Me.b_Fiskalna, "b_Fiskalna")
        Appearance4.Image = My.Resources.Resources._Fiskalna_48
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.b_Fiskalna.Appearance = Appearance4
        Me.b_Fiskalna.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.b_Fiskalna.ImageSize = New System.Drawing.Size(60, 60)
        Me.b_Fiskalna.Name = "b_Fiskalna"
        Me.b_Fiskalna.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'B_OTKAZI
        '
        resources.ApplyResources(Me.B_OTKAZI, "B_OTKAZI")
        Appearance5.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.B_OTKAZI.Appearance = Appearance5
        Me.B_OTKAZI.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.B_OTKAZI.ImageSize = New System.Drawing.Size(60, 60)
        Me.B_OTKAZI.Name = "B_OTKAZI"
        Me.B_OTKAZI.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'MatEX_POS_Select_PrintFisk
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.B_OTKAZI)
        Me.Controls.Add(Me.b_Fiskalna)
        Me.Controls.Add(Me.b_IspratFiskalna)
        Me.Controls.Add(Me.b_Faktura)
        Me.Controls.Add(Me.B_Ispratnica)
        Me.Name = "MatEX_POS_Select_PrintFisk"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents B_Ispratnica As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_Faktura As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_IspratFiskalna As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_Fiskalna As Infragistics.Win.Misc.UltraButton
    Friend WithEvents B_OTKAZI As Infragistics.Win.Misc.UltraButton
End Class
