<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Par_Korisnici_Browse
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DG = New EnterAsTabDataGridView()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Mbiemri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Pass = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.num_Level = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_OE = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Tel = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.chk_Kujna = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chk_Shank = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.btn_nov = New Infragistics.Win.Misc.UltraButton()
        Me.btn_snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_brishi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_Level, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Kujna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Shank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(12, 12)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(796, 290)
        Me.DG.TabIndex = 0
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.MultiSelect = False
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 318)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel1.TabIndex = 1
        Me.UltraLabel1.Text = "Име"
        '
        'txt_Emri
        '
        Me.txt_Emri.Location = New System.Drawing.Point(140, 316)
        Me.txt_Emri.Name = "txt_Emri"
        Me.txt_Emri.Size = New System.Drawing.Size(250, 25)
        Me.txt_Emri.TabIndex = 2
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(410, 318)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel2.TabIndex = 3
        Me.UltraLabel2.Text = "Презиме"
        '
        'txt_Mbiemri
        '
        Me.txt_Mbiemri.Location = New System.Drawing.Point(540, 316)
        Me.txt_Mbiemri.Name = "txt_Mbiemri"
        Me.txt_Mbiemri.Size = New System.Drawing.Size(250, 25)
        Me.txt_Mbiemri.TabIndex = 4
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 354)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel3.TabIndex = 5
        Me.UltraLabel3.Text = "Лозинка"
        '
        'txt_Pass
        '
        Me.txt_Pass.Location = New System.Drawing.Point(140, 352)
        Me.txt_Pass.Name = "txt_Pass"
        Me.txt_Pass.Size = New System.Drawing.Size(250, 25)
        Me.txt_Pass.TabIndex = 6
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(410, 354)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel4.TabIndex = 7
        Me.UltraLabel4.Text = "Ниво (1-9)"
        '
        'num_Level
        '
        Me.num_Level.Location = New System.Drawing.Point(540, 352)
        Me.num_Level.Name = "num_Level"
        Me.num_Level.Size = New System.Drawing.Size(80, 25)
        Me.num_Level.TabIndex = 8
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(12, 390)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel5.TabIndex = 9
        Me.UltraLabel5.Text = "Орг. Единица"
        '
        'txt_OE
        '
        Me.txt_OE.Location = New System.Drawing.Point(140, 388)
        Me.txt_OE.Name = "txt_OE"
        Me.txt_OE.Size = New System.Drawing.Size(250, 25)
        Me.txt_OE.TabIndex = 10
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(410, 390)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel6.TabIndex = 11
        Me.UltraLabel6.Text = "Телефон"
        '
        'txt_Tel
        '
        Me.txt_Tel.Location = New System.Drawing.Point(540, 388)
        Me.txt_Tel.Name = "txt_Tel"
        Me.txt_Tel.Size = New System.Drawing.Size(250, 25)
        Me.txt_Tel.TabIndex = 12
        '
        'chk_Kujna
        '
        Me.chk_Kujna.Location = New System.Drawing.Point(140, 426)
        Me.chk_Kujna.Name = "chk_Kujna"
        Me.chk_Kujna.Size = New System.Drawing.Size(200, 25)
        Me.chk_Kujna.TabIndex = 13
        Me.chk_Kujna.Text = "Кујна"
        '
        'chk_Shank
        '
        Me.chk_Shank.Location = New System.Drawing.Point(410, 426)
        Me.chk_Shank.Name = "chk_Shank"
        Me.chk_Shank.Size = New System.Drawing.Size(200, 25)
        Me.chk_Shank.TabIndex = 14
        Me.chk_Shank.Text = "Шанк"
        '
        'btn_nov
        '
        Me.btn_nov.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_nov.Location = New System.Drawing.Point(140, 520)
        Me.btn_nov.Name = "btn_nov"
        Me.btn_nov.Size = New System.Drawing.Size(130, 55)
        Me.btn_nov.TabIndex = 15
        Me.btn_nov.Text = "Нов"
        '
        'btn_snimi
        '
        Me.btn_snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_snimi.Location = New System.Drawing.Point(280, 520)
        Me.btn_snimi.Name = "btn_snimi"
        Me.btn_snimi.Size = New System.Drawing.Size(130, 55)
        Me.btn_snimi.TabIndex = 16
        Me.btn_snimi.Text = "Сними"
        '
        'btn_brishi
        '
        Me.btn_brishi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_brishi.Location = New System.Drawing.Point(420, 520)
        Me.btn_brishi.Name = "btn_brishi"
        Me.btn_brishi.Size = New System.Drawing.Size(130, 55)
        Me.btn_brishi.TabIndex = 17
        Me.btn_brishi.Text = "Избриши"
        '
        'btn_izlez
        '
        Me.btn_izlez.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_izlez.Location = New System.Drawing.Point(678, 520)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(130, 55)
        Me.btn_izlez.TabIndex = 18
        Me.btn_izlez.Text = "Излез"
        '
        'Par_Korisnici_Browse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 600)
        Me.Controls.Add(Me.btn_izlez)
        Me.Controls.Add(Me.btn_brishi)
        Me.Controls.Add(Me.btn_snimi)
        Me.Controls.Add(Me.btn_nov)
        Me.Controls.Add(Me.chk_Shank)
        Me.Controls.Add(Me.chk_Kujna)
        Me.Controls.Add(Me.txt_Tel)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.txt_OE)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.num_Level)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.txt_Pass)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.txt_Mbiemri)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.txt_Emri)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.DG)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Par_Korisnici_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Корисници / Shfrytëzuesit"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_Level, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Kujna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Shank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG As EnterAsTabDataGridView
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Mbiemri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Pass As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents num_Level As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_OE As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Tel As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents chk_Kujna As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chk_Shank As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents btn_nov As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_brishi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
End Class
