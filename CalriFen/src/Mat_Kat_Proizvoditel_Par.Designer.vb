<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Kat_Proizvoditel_Par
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
        Dim btn_Otkazi_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BTN_PRODOLZI_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Kat_Proizvoditel_Par))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.BTN_PRODOLZI = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_id = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        CType(Me.t_opis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_emri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Otkazi
        '
        btn_Otkazi_Appearance.Image = My.Resources.Resources.Close_24
        Me.btn_Otkazi.Appearance = btn_Otkazi_Appearance
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'BTN_PRODOLZI
        '
        BTN_PRODOLZI_Appearance.Image = My.Resources.Resources.F9_incizo_24
        Me.BTN_PRODOLZI.Appearance = BTN_PRODOLZI_Appearance
        Me.BTN_PRODOLZI.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.BTN_PRODOLZI.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.BTN_PRODOLZI, "BTN_PRODOLZI")
        Me.BTN_PRODOLZI.Name = "BTN_PRODOLZI"
        Me.BTN_PRODOLZI.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel2
        '
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.UltraLabel2.Appearance = Appearance3
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel13
        '
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel13.Appearance = Appearance4
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.UltraLabel1.Appearance = Appearance5
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        't_opis
        '
        resources.ApplyResources(Me.t_opis, "t_opis")
        Me.t_opis.MaxLength = 50
        Me.t_opis.Name = "t_opis"
        '
        't_id
        '
        resources.ApplyResources(Me.t_id, "t_id")
        Me.t_id.MaxLength = 13
        Me.t_id.Name = "t_id"
        Me.t_id.ReadOnly = True
        Me.t_id.TabStop = False
        '
        't_emri
        '
        resources.ApplyResources(Me.t_emri, "t_emri")
        Me.t_emri.MaxLength = 150
        Me.t_emri.Name = "t_emri"
        '
        'Mat_Kat_Proizvoditel_Par
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Controls.Add(Me.BTN_PRODOLZI)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.t_opis)
        Me.Controls.Add(Me.t_id)
        Me.Controls.Add(Me.t_emri)
        Me.Name = "Mat_Kat_Proizvoditel_Par"
        CType(Me.t_opis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_emri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents BTN_PRODOLZI As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_opis As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_id As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
