<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Jalvelix_Start_Login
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Jalvelix_Start_Login))
        Me.b1 = New Infragistics.Win.Misc.UltraButton()
        Me.b2 = New Infragistics.Win.Misc.UltraButton()
        Me.b3 = New Infragistics.Win.Misc.UltraButton()
        Me.b4 = New Infragistics.Win.Misc.UltraButton()
        Me.b5 = New Infragistics.Win.Misc.UltraButton()
        Me.b6 = New Infragistics.Win.Misc.UltraButton()
        Me.b7 = New Infragistics.Win.Misc.UltraButton()
        Me.b8 = New Infragistics.Win.Misc.UltraButton()
        Me.b9 = New Infragistics.Win.Misc.UltraButton()
        Me.b_shprazet = New Infragistics.Win.Misc.UltraButton()
        Me.b0 = New Infragistics.Win.Misc.UltraButton()
        Me.b_fshejnjo = New Infragistics.Win.Misc.UltraButton()
        Me.t_Pass = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.b_login = New Infragistics.Win.Misc.UltraButton()
        Me.UltraPictureBox1 = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        Me.UltraPictureBox2 = New Infragistics.Win.UltraWinEditors.UltraPictureBox()
        CType(Me.t_Pass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'b1
        '
        Me.b1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b1.Location = New System.Drawing.Point(21, 167)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(79, 40)
        Me.b1.TabIndex = 2
        Me.b1.Text = "1"
        Me.b1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b2
        '
        Me.b2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b2.Location = New System.Drawing.Point(122, 167)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(79, 40)
        Me.b2.TabIndex = 3
        Me.b2.Text = "2"
        Me.b2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b3
        '
        Me.b3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b3.Location = New System.Drawing.Point(222, 167)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(79, 40)
        Me.b3.TabIndex = 4
        Me.b3.Text = "3"
        Me.b3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b4
        '
        Me.b4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b4.Location = New System.Drawing.Point(21, 233)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(79, 40)
        Me.b4.TabIndex = 5
        Me.b4.Text = "4"
        Me.b4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b5
        '
        Me.b5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b5.Location = New System.Drawing.Point(122, 233)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(79, 40)
        Me.b5.TabIndex = 6
        Me.b5.Text = "5"
        Me.b5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b6
        '
        Me.b6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b6.Location = New System.Drawing.Point(222, 233)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(79, 40)
        Me.b6.TabIndex = 7
        Me.b6.Text = "6"
        Me.b6.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b7
        '
        Me.b7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b7.Location = New System.Drawing.Point(21, 296)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(79, 40)
        Me.b7.TabIndex = 8
        Me.b7.Text = "7"
        Me.b7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b8
        '
        Me.b8.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b8.Location = New System.Drawing.Point(122, 296)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(79, 40)
        Me.b8.TabIndex = 9
        Me.b8.Text = "8"
        Me.b8.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b9
        '
        Me.b9.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b9.Location = New System.Drawing.Point(222, 296)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(79, 40)
        Me.b9.TabIndex = 10
        Me.b9.Text = "9"
        Me.b9.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b_shprazet
        '
        Me.b_shprazet.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b_shprazet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_shprazet.Location = New System.Drawing.Point(21, 358)
        Me.b_shprazet.Name = "b_shprazet"
        Me.b_shprazet.Size = New System.Drawing.Size(79, 40)
        Me.b_shprazet.TabIndex = 13
        Me.b_shprazet.Text = "___"
        Me.b_shprazet.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b0
        '
        Me.b0.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b0.Location = New System.Drawing.Point(122, 358)
        Me.b0.Name = "b0"
        Me.b0.Size = New System.Drawing.Size(79, 40)
        Me.b0.TabIndex = 11
        Me.b0.Text = "0"
        Me.b0.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b_fshejnjo
        '
        Me.b_fshejnjo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b_fshejnjo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_fshejnjo.Location = New System.Drawing.Point(222, 358)
        Me.b_fshejnjo.Name = "b_fshejnjo"
        Me.b_fshejnjo.Size = New System.Drawing.Size(79, 40)
        Me.b_fshejnjo.TabIndex = 12
        Me.b_fshejnjo.Text = "<--"
        Me.b_fshejnjo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        't_Pass
        '
        Me.t_Pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_Pass.Location = New System.Drawing.Point(21, 426)
        Me.t_Pass.Name = "t_Pass"
        Me.t_Pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.t_Pass.Size = New System.Drawing.Size(180, 31)
        Me.t_Pass.TabIndex = 0
        '
        'b_login
        '
        Me.b_login.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.b_login.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.b_login.Location = New System.Drawing.Point(222, 420)
        Me.b_login.Name = "b_login"
        Me.b_login.Size = New System.Drawing.Size(79, 40)
        Me.b_login.TabIndex = 1
        Me.b_login.Text = "Login"
        Me.b_login.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraPictureBox1
        '
        Me.UltraPictureBox1.BorderShadowColor = System.Drawing.Color.Empty
        Me.UltraPictureBox1.Image = CType(resources.GetObject("UltraPictureBox1.Image"), Object)
        Me.UltraPictureBox1.Location = New System.Drawing.Point(121, 21)
        Me.UltraPictureBox1.Name = "UltraPictureBox1"
        Me.UltraPictureBox1.Size = New System.Drawing.Size(180, 140)
        Me.UltraPictureBox1.TabIndex = 2
        '
        'UltraPictureBox2
        '
        Me.UltraPictureBox2.BorderShadowColor = System.Drawing.Color.Empty
        Me.UltraPictureBox2.Image = CType(resources.GetObject("UltraPictureBox2.Image"), Object)
        Me.UltraPictureBox2.Location = New System.Drawing.Point(21, 42)
        Me.UltraPictureBox2.Name = "UltraPictureBox2"
        Me.UltraPictureBox2.Size = New System.Drawing.Size(100, 100)
        Me.UltraPictureBox2.TabIndex = 3
        '
        'Jalvelix_Start_Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(333, 485)
        Me.Controls.Add(Me.UltraPictureBox2)
        Me.Controls.Add(Me.UltraPictureBox1)
        Me.Controls.Add(Me.t_Pass)
        Me.Controls.Add(Me.b_login)
        Me.Controls.Add(Me.b_fshejnjo)
        Me.Controls.Add(Me.b9)
        Me.Controls.Add(Me.b6)
        Me.Controls.Add(Me.b3)
        Me.Controls.Add(Me.b0)
        Me.Controls.Add(Me.b_shprazet)
        Me.Controls.Add(Me.b8)
        Me.Controls.Add(Me.b7)
        Me.Controls.Add(Me.b5)
        Me.Controls.Add(Me.b4)
        Me.Controls.Add(Me.b2)
        Me.Controls.Add(Me.b1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Jalvelix_Start_Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LOGIN"
        CType(Me.t_Pass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents b1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b5 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b6 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b7 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b8 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b9 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_shprazet As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b0 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents b_fshejnjo As Infragistics.Win.Misc.UltraButton
    Friend WithEvents t_Pass As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents b_login As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraPictureBox1 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UltraPictureBox2 As Infragistics.Win.UltraWinEditors.UltraPictureBox
End Class
