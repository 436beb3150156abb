<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POS_CC_Par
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POS_CC_Par))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.t_cc = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_pari = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_uplata = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        CType(Me.t_cc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_pari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_uplata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        't_cc
        '
        resources.ApplyResources(Me.t_cc, "t_cc")
        Me.t_cc.MaskInput = "-nnn,nnn,nnn"
        Me.t_cc.Name = "t_cc"
        Me.t_cc.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        't_pari
        '
        resources.ApplyResources(Me.t_pari, "t_pari")
        Me.t_pari.MaskInput = "-nnn,nnn,nnn"
        Me.t_pari.Name = "t_pari"
        Me.t_pari.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_pari.ReadOnly = True
        Me.t_pari.TabStop = False
        '
        't_uplata
        '
        resources.ApplyResources(Me.t_uplata, "t_uplata")
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.t_uplata.Appearance = Appearance1
        Me.t_uplata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t_uplata.MaskInput = "-nnn,nnn,nnn"
        Me.t_uplata.Name = "t_uplata"
        Me.t_uplata.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_uplata.ReadOnly = True
        Me.t_uplata.TabStop = False
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.UltraLabel1.Appearance = Appearance2
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.UltraLabel2.Appearance = Appearance3
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel3.Appearance = Appearance4
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'btn_prodolzi
        '
        resources.ApplyResources(Me.btn_prodolzi, "btn_prodolzi")
        Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton1
        '
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'POS_CC_Par
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.t_uplata)
        Me.Controls.Add(Me.t_pari)
        Me.Controls.Add(Me.t_cc)
        Me.Name = "POS_CC_Par"
        Me.ShowIcon = False
        CType(Me.t_cc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_pari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_uplata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents t_cc As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_pari As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_uplata As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
End Class
