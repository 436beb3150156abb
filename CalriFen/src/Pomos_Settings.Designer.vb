<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pomos_Settings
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
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.G_pass = New System.Windows.Forms.TextBox()
        Me.G_User = New System.Windows.Forms.TextBox()
        Me.g_server = New System.Windows.Forms.TextBox()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.l_pass = New System.Windows.Forms.TextBox()
        Me.l_User = New System.Windows.Forms.TextBox()
        Me.l_server = New System.Windows.Forms.TextBox()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.chk_localServ = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.chk_localServ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraButton1
        '
        Appearance1.Image = My.Resources.Resources.F9_incizo_24
        Me.UltraButton1.Appearance = Appearance1
        Me.UltraButton1.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton1.Location = New System.Drawing.Point(199, 308)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(131, 53)
        Me.UltraButton1.TabIndex = 0
        Me.UltraButton1.Text = "Сними"
        '
        'UltraButton2
        '
        Appearance2.Image = My.Resources.Resources.Close_24
        Me.UltraButton2.Appearance = Appearance2
        Me.UltraButton2.ImageSize = New System.Drawing.Size(24, 24)
        Me.UltraButton2.Location = New System.Drawing.Point(404, 308)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(131, 53)
        Me.UltraButton2.TabIndex = 0
        Me.UltraButton2.Text = "Откажи"
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.G_pass)
        Me.UltraGroupBox1.Controls.Add(Me.G_User)
        Me.UltraGroupBox1.Controls.Add(Me.g_server)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel1)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(32, 64)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(279, 221)
        Me.UltraGroupBox1.TabIndex = 1
        Me.UltraGroupBox1.Text = "Главен сервер"
        '
        'G_pass
        '
        Me.G_pass.Location = New System.Drawing.Point(19, 179)
        Me.G_pass.Name = "G_pass"
        Me.G_pass.Size = New System.Drawing.Size(177, 22)
        Me.G_pass.TabIndex = 1
        '
        'G_User
        '
        Me.G_User.Location = New System.Drawing.Point(19, 112)
        Me.G_User.Name = "G_User"
        Me.G_User.Size = New System.Drawing.Size(177, 22)
        Me.G_User.TabIndex = 1
        '
        'g_server
        '
        Me.g_server.Location = New System.Drawing.Point(19, 55)
        Me.g_server.Name = "g_server"
        Me.g_server.Size = New System.Drawing.Size(177, 22)
        Me.g_server.TabIndex = 1
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(19, 150)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel3.TabIndex = 0
        Me.UltraLabel3.Text = "Лозинка :"
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(19, 83)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel2.TabIndex = 0
        Me.UltraLabel2.Text = "Усер :"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(19, 31)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Сервер :"
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox2.Controls.Add(Me.l_pass)
        Me.UltraGroupBox2.Controls.Add(Me.l_User)
        Me.UltraGroupBox2.Controls.Add(Me.l_server)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel6)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(404, 64)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(279, 221)
        Me.UltraGroupBox2.TabIndex = 1
        Me.UltraGroupBox2.Text = "Локален сервер"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(19, 150)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel4.TabIndex = 0
        Me.UltraLabel4.Text = "Лозинка :"
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(19, 83)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel5.TabIndex = 0
        Me.UltraLabel5.Text = "Усер :"
        '
        'l_pass
        '
        Me.l_pass.Location = New System.Drawing.Point(19, 179)
        Me.l_pass.Name = "l_pass"
        Me.l_pass.Size = New System.Drawing.Size(177, 22)
        Me.l_pass.TabIndex = 1
        '
        'l_User
        '
        Me.l_User.Location = New System.Drawing.Point(19, 112)
        Me.l_User.Name = "l_User"
        Me.l_User.Size = New System.Drawing.Size(177, 22)
        Me.l_User.TabIndex = 1
        '
        'l_server
        '
        Me.l_server.Location = New System.Drawing.Point(19, 55)
        Me.l_server.Name = "l_server"
        Me.l_server.Size = New System.Drawing.Size(177, 22)
        Me.l_server.TabIndex = 1
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(19, 31)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel6.TabIndex = 0
        Me.UltraLabel6.Text = "Сервер :"
        '
        'chk_localServ
        '
        Appearance3.FontData.BoldAsString = "True"
        Me.chk_localServ.Appearance = Appearance3
        Me.chk_localServ.Location = New System.Drawing.Point(241, 26)
        Me.chk_localServ.Name = "chk_localServ"
        Me.chk_localServ.Size = New System.Drawing.Size(257, 20)
        Me.chk_localServ.TabIndex = 2
        Me.chk_localServ.Text = "Работа преку локален Сервер"
        '
        'UltraButton3
        '
        Appearance4.Image = My.Resources.Resources.if_arrow_shuffle_216094
        Me.UltraButton3.Appearance = Appearance4
        Me.UltraButton3.ImageSize = New System.Drawing.Size(64, 64)
        Me.UltraButton3.Location = New System.Drawing.Point(317, 147)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(75, 61)
        Me.UltraButton3.TabIndex = 3
        '
        'Pomos_Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 388)
        Me.Controls.Add(Me.UltraButton3)
        Me.Controls.Add(Me.chk_localServ)
        Me.Controls.Add(Me.UltraGroupBox2)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.UltraButton2)
        Me.Controls.Add(Me.UltraButton1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Pomos_Settings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.chk_localServ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents G_pass As System.Windows.Forms.TextBox
    Friend WithEvents G_User As System.Windows.Forms.TextBox
    Friend WithEvents g_server As System.Windows.Forms.TextBox
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents l_pass As System.Windows.Forms.TextBox
    Friend WithEvents l_User As System.Windows.Forms.TextBox
    Friend WithEvents l_server As System.Windows.Forms.TextBox
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_localServ As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraButton3 As Infragistics.Win.Misc.UltraButton
End Class
