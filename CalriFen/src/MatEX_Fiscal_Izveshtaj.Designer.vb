<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Fiscal_Izveshtaj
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
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_Fiscal_Izveshtaj))
        Me.opt_sel = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.btn_stavki = New Infragistics.Win.Misc.UltraButton
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton
        CType(Me.opt_sel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'opt_sel
        '
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Me.opt_sel.Appearance = Appearance4
        ValueListItem1.DataValue = "0"
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        Me.opt_sel.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1})
        Me.opt_sel.ItemSpacingVertical = 20
        resources.ApplyResources(Me.opt_sel, "opt_sel")
        Me.opt_sel.Name = "opt_sel"
        '
        'btn_stavki
        '
        Me.btn_stavki.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010CommandButton
        resources.ApplyResources(Me.btn_stavki, "btn_stavki")
        Me.btn_stavki.Name = "btn_stavki"
        Me.btn_stavki.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_otkazi
        '
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010CommandButton
        resources.ApplyResources(Me.btn_otkazi, "btn_otkazi")
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'MatEX_Fiscal_Izveshtaj
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_stavki)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Controls.Add(Me.opt_sel)
        Me.Name = "MatEX_Fiscal_Izveshtaj"
        CType(Me.opt_sel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents opt_sel As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents btn_stavki As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
End Class
