<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_VlezniFakturi_Art_Browse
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
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_VlezniFakturi_Art_Browse))
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.txt_sifra = New System.Windows.Forms.TextBox()
        Me.btn_Insert = New Infragistics.Win.Misc.UltraButton()
        Me.DG = New Jalvelix.EnterAsTabDataGridView()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Insert)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_otkazi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_sifra)
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'btn_otkazi
        '
        Appearance12.Image = My.Resources.Resources.Close_24
        Me.btn_otkazi.Appearance = Appearance12
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010CalculatorButtonAlternate
        Me.btn_otkazi.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.btn_otkazi, "btn_otkazi")
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_sifra
        '
        resources.ApplyResources(Me.txt_sifra, "txt_sifra")
        Me.txt_sifra.Name = "txt_sifra"
        '
        'btn_Insert
        '
        Appearance19.Image = My.Resources.Resources._edit
        Me.btn_Insert.Appearance = Appearance19
        Me.btn_Insert.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.btn_Insert, "btn_Insert")
        Me.btn_Insert.Name = "btn_Insert"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Mat_VlezniFakturi_Art_Browse
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraPanel1)
        Me.KeyPreview = True
        Me.Name = "Mat_VlezniFakturi_Art_Browse"
        Me.ShowInTaskbar = False
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DG As EnterAsTabDataGridView
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_sifra As System.Windows.Forms.TextBox
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents btn_Insert As Infragistics.Win.Misc.UltraButton
End Class
