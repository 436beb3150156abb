<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POS_Kusur_Par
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(POS_Kusur_Par))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.t_uplata = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_zaNaplata = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_kusur = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.t_uplata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_zaNaplata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_kusur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        't_uplata
        '
        resources.ApplyResources(Me.t_uplata, "t_uplata")
        Me.t_uplata.MaskInput = "nnn,nnn.nn"
        Me.t_uplata.Name = "t_uplata"
        Me.t_uplata.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_uplata.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        't_zaNaplata
        '
        resources.ApplyResources(Me.t_zaNaplata, "t_zaNaplata")
        Me.t_zaNaplata.MaskInput = "nnn,nnn.nn"
        Me.t_zaNaplata.Name = "t_zaNaplata"
        Me.t_zaNaplata.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_zaNaplata.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_zaNaplata.ReadOnly = True
        Me.t_zaNaplata.TabStop = False
        '
        't_kusur
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.t_kusur.Appearance = Appearance1
        Me.t_kusur.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        resources.ApplyResources(Me.t_kusur, "t_kusur")
        Me.t_kusur.MaskInput = "nnn,nnn.nn"
        Me.t_kusur.Name = "t_kusur"
        Me.t_kusur.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_kusur.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_kusur.ReadOnly = True
        Me.t_kusur.TabStop = False
        '
        'UltraLabel1
        '
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.UltraLabel1.Appearance = Appearance2
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.UltraLabel2.Appearance = Appearance3
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel3.Appearance = Appearance4
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'POS_Kusur_Par
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.t_kusur)
        Me.Controls.Add(Me.t_zaNaplata)
        Me.Controls.Add(Me.t_uplata)
        Me.KeyPreview = True
        Me.Name = "POS_Kusur_Par"
        Me.ShowIcon = False
        CType(Me.t_uplata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_zaNaplata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_kusur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents t_uplata As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_zaNaplata As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_kusur As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
End Class
