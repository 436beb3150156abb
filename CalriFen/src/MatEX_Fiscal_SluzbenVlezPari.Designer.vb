<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Fiscal_SluzbenVlezPari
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_Fiscal_SluzbenVlezPari))
        Me.t_iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.t_iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        't_iznos
        '
        resources.ApplyResources(Me.t_iznos, "t_iznos")
        Me.t_iznos.MaskInput = "-nnn,nnn,nnn"
        Me.t_iznos.Name = "t_iznos"
        Me.t_iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'btn_prodolzi
        '
        resources.ApplyResources(Me.btn_prodolzi, "btn_prodolzi")
        Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_otkazi
        '
        resources.ApplyResources(Me.btn_otkazi, "btn_otkazi")
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.VisualStudio2005Button
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'MatEX_Fiscal_SluzbenVlezPari
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.t_iznos)
        Me.Name = "MatEX_Fiscal_SluzbenVlezPari"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        CType(Me.t_iznos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents t_iznos As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
End Class
