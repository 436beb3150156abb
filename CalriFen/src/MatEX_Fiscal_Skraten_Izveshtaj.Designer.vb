<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Fiscal_Skraten_Izveshtaj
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
        Me.lbl_Texti = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_Od = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_Do = New Infragistics.Win.Misc.UltraLabel()
        Me.c_od = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.c_do = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.b_prodolzi = New Infragistics.Win.Misc.UltraButton()
        Me.b_otkazi = New Infragistics.Win.Misc.UltraButton()
        CType(Me.c_od, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_do, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Texti
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lbl_Texti.Appearance = Appearance1
        Me.lbl_Texti.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Texti.Location = New System.Drawing.Point(29, 34)
        Me.lbl_Texti.Name = "lbl_Texti"
        Me.lbl_Texti.Size = New System.Drawing.Size(397, 23)
        Me.lbl_Texti.TabIndex = 0
        Me.lbl_Texti.Text = "UltraLabel1"
        '
        'lbl_Od
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lbl_Od.Appearance = Appearance2
        Me.lbl_Od.Location = New System.Drawing.Point(54, 88)
        Me.lbl_Od.Name = "lbl_Od"
        Me.lbl_Od.Size = New System.Drawing.Size(100, 23)
        Me.lbl_Od.TabIndex = 0
        Me.lbl_Od.Text = "UltraLabel1"
        '
        'lbl_Do
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lbl_Do.Appearance = Appearance3
        Me.lbl_Do.Location = New System.Drawing.Point(54, 133)
        Me.lbl_Do.Name = "lbl_Do"
        Me.lbl_Do.Size = New System.Drawing.Size(100, 23)
        Me.lbl_Do.TabIndex = 0
        Me.lbl_Do.Text = "UltraLabel1"
        '
        'c_od
        '
        Me.c_od.Location = New System.Drawing.Point(160, 88)
        Me.c_od.Name = "c_od"
        Me.c_od.Size = New System.Drawing.Size(144, 24)
        Me.c_od.TabIndex = 1
        '
        'c_do
        '
        Me.c_do.Location = New System.Drawing.Point(160, 129)
        Me.c_do.Name = "c_do"
        Me.c_do.Size = New System.Drawing.Size(144, 24)
        Me.c_do.TabIndex = 1
        '
        'b_prodolzi
        '
        Me.b_prodolzi.ButtonStyle = CType(20, Infragistics.Win.UIElementButtonStyle)
        Me.b_prodolzi.Location = New System.Drawing.Point(160, 191)
        Me.b_prodolzi.Name = "b_prodolzi"
        Me.b_prodolzi.Size = New System.Drawing.Size(117, 45)
        Me.b_prodolzi.TabIndex = 2
        Me.b_prodolzi.Text = "Продолжи"
        Me.b_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b_otkazi
        '
        Me.b_otkazi.ButtonStyle = CType(20, Infragistics.Win.UIElementButtonStyle)
        Me.b_otkazi.Location = New System.Drawing.Point(309, 191)
        Me.b_otkazi.Name = "b_otkazi"
        Me.b_otkazi.Size = New System.Drawing.Size(117, 45)
        Me.b_otkazi.TabIndex = 2
        Me.b_otkazi.Text = "Откажи"
        Me.b_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'MatEX_Fiscal_Skraten_Izveshtaj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 258)
        Me.Controls.Add(Me.b_otkazi)
        Me.Controls.Add(Me.b_prodolzi)
        Me.Controls.Add(Me.c_do)
        Me.Controls.Add(Me.c_od)
        Me.Controls.Add(Me.lbl_Do)
        Me.Controls.Add(Me.lbl_Od)
        Me.Controls.Add(Me.lbl_Texti)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "MatEX_Fiscal_Skraten_Izveshtaj"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Фискален Извештај"
        CType(Me.c_od, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_do, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Texti As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Od As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Do As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_od As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents c_do As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents b_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_otkazi As Infragistics.Win.Misc.UltraButton
End Class
