<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Fiscal_DataOra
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
        Dim UltraLabel1Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel2Appearance = New Infragistics.Win.Appearance()
        Me.btn_stavki = New Infragistics.Win.Misc.UltraButton()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.c_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.c_Cas = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.c_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_Cas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_stavki
        '
        Me.btn_stavki.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btn_stavki.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.btn_stavki.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_stavki.Location = New System.Drawing.Point(70, 212)
        Me.btn_stavki.Margin = New System.Windows.Forms.Padding(4)
        Me.btn_stavki.Name = "btn_stavki"
        Me.btn_stavki.Size = New System.Drawing.Size(140, 44)
        Me.btn_stavki.TabIndex = 11
        Me.btn_stavki.Text = "Продолжи"
        Me.btn_stavki.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_otkazi
        '
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btn_otkazi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.btn_otkazi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_otkazi.Location = New System.Drawing.Point(290, 212)
        Me.btn_otkazi.Margin = New System.Windows.Forms.Padding(4)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.Size = New System.Drawing.Size(140, 44)
        Me.btn_otkazi.TabIndex = 12
        Me.btn_otkazi.Text = "Откажи"
        Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'c_data
        '
        Me.c_data.Location = New System.Drawing.Point(229, 46)
        Me.c_data.Margin = New System.Windows.Forms.Padding(4)
        Me.c_data.MaskInput = "{date}"
        Me.c_data.Name = "c_data"
        Me.c_data.Size = New System.Drawing.Size(140, 24)
        Me.c_data.TabIndex = 13
        '
        'c_Cas
        '
        Me.c_Cas.Location = New System.Drawing.Point(229, 103)
        Me.c_Cas.Margin = New System.Windows.Forms.Padding(4)
        Me.c_Cas.MaskInput = "{LOC}hh:mm"
        Me.c_Cas.Name = "c_Cas"
        Me.c_Cas.Size = New System.Drawing.Size(140, 24)
        Me.c_Cas.TabIndex = 13
        '
        'UltraLabel1
        '
        UltraLabel1Appearance.TextHAlignAsString = "Right"
        Me.UltraLabel1.Appearance = UltraLabel1Appearance
        Me.UltraLabel1.Location = New System.Drawing.Point(110, 50)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel1.TabIndex = 14
        Me.UltraLabel1.Text = "Датум :"
        '
        'UltraLabel2
        '
        UltraLabel2Appearance.TextHAlignAsString = "Right"
        Me.UltraLabel2.Appearance = UltraLabel2Appearance
        Me.UltraLabel2.Location = New System.Drawing.Point(110, 107)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel2.TabIndex = 14
        Me.UltraLabel2.Text = "Час :"
        '
        'MatEX_Fiscal_DataOra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 283)
        Me.ControlBox = False
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.c_Cas)
        Me.Controls.Add(Me.c_data)
        Me.Controls.Add(Me.btn_stavki)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "MatEX_Fiscal_DataOra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Промена на Датум и Час на Фискалниот Апарат"
        CType(Me.c_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_Cas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_stavki As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents c_data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents c_Cas As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
End Class
