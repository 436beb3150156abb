<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Par_Restorant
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
        Me.chk_Active = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chk_Default_Login = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chk_Prom_Konobar = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chk_Masa_Regioni = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chk_Storno = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Cmimi = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Kampanja_Tip = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.num_Kampanja_Procent = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.num_Muzika_Art = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.DG = New EnterAsTabDataGridView()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        CType(Me.chk_Active, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Default_Login, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Prom_Konobar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Masa_Regioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Storno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_Kampanja_Procent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_Muzika_Art, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chk_Active
        '
        Me.chk_Active.Location = New System.Drawing.Point(20, 16)
        Me.chk_Active.Name = "chk_Active"
        Me.chk_Active.Size = New System.Drawing.Size(340, 25)
        Me.chk_Active.TabIndex = 0
        Me.chk_Active.Text = "Ресторан активен"
        '
        'chk_Default_Login
        '
        Me.chk_Default_Login.Location = New System.Drawing.Point(20, 48)
        Me.chk_Default_Login.Name = "chk_Default_Login"
        Me.chk_Default_Login.Size = New System.Drawing.Size(340, 25)
        Me.chk_Default_Login.TabIndex = 1
        Me.chk_Default_Login.Text = "Стандардна најава"
        '
        'chk_Prom_Konobar
        '
        Me.chk_Prom_Konobar.Location = New System.Drawing.Point(20, 80)
        Me.chk_Prom_Konobar.Name = "chk_Prom_Konobar"
        Me.chk_Prom_Konobar.Size = New System.Drawing.Size(340, 25)
        Me.chk_Prom_Konobar.TabIndex = 2
        Me.chk_Prom_Konobar.Text = "Промена на келнер"
        '
        'chk_Masa_Regioni
        '
        Me.chk_Masa_Regioni.Location = New System.Drawing.Point(20, 112)
        Me.chk_Masa_Regioni.Name = "chk_Masa_Regioni"
        Me.chk_Masa_Regioni.Size = New System.Drawing.Size(340, 25)
        Me.chk_Masa_Regioni.TabIndex = 3
        Me.chk_Masa_Regioni.Text = "Маси по региони"
        '
        'chk_Storno
        '
        Me.chk_Storno.Location = New System.Drawing.Point(20, 144)
        Me.chk_Storno.Name = "chk_Storno"
        Me.chk_Storno.Size = New System.Drawing.Size(340, 25)
        Me.chk_Storno.TabIndex = 4
        Me.chk_Storno.Text = "Дозволено сторно"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(390, 18)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(200, 24)
        Me.UltraLabel1.TabIndex = 5
        Me.UltraLabel1.Text = "Цена (S / ...)"
        '
        'txt_Cmimi
        '
        Me.txt_Cmimi.Location = New System.Drawing.Point(600, 16)
        Me.txt_Cmimi.Name = "txt_Cmimi"
        Me.txt_Cmimi.Size = New System.Drawing.Size(60, 25)
        Me.txt_Cmimi.TabIndex = 6
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(390, 50)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(200, 24)
        Me.UltraLabel2.TabIndex = 7
        Me.UltraLabel2.Text = "Кампања: тип (N / G)"
        '
        'txt_Kampanja_Tip
        '
        Me.txt_Kampanja_Tip.Location = New System.Drawing.Point(600, 48)
        Me.txt_Kampanja_Tip.Name = "txt_Kampanja_Tip"
        Me.txt_Kampanja_Tip.Size = New System.Drawing.Size(60, 25)
        Me.txt_Kampanja_Tip.TabIndex = 8
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(390, 82)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(200, 24)
        Me.UltraLabel3.TabIndex = 9
        Me.UltraLabel3.Text = "Кампања: процент"
        '
        'num_Kampanja_Procent
        '
        Me.num_Kampanja_Procent.Location = New System.Drawing.Point(600, 80)
        Me.num_Kampanja_Procent.Name = "num_Kampanja_Procent"
        Me.num_Kampanja_Procent.Size = New System.Drawing.Size(140, 25)
        Me.num_Kampanja_Procent.TabIndex = 10
        Me.num_Kampanja_Procent.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(390, 114)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(200, 24)
        Me.UltraLabel4.TabIndex = 11
        Me.UltraLabel4.Text = "Артикал музика"
        '
        'num_Muzika_Art
        '
        Me.num_Muzika_Art.Location = New System.Drawing.Point(600, 112)
        Me.num_Muzika_Art.Name = "num_Muzika_Art"
        Me.num_Muzika_Art.Size = New System.Drawing.Size(140, 25)
        Me.num_Muzika_Art.TabIndex = 12
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(20, 190)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(300, 24)
        Me.UltraLabel5.TabIndex = 13
        Me.UltraLabel5.Text = "Уреди / Pajisjet"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(20, 218)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(720, 290)
        Me.DG.TabIndex = 14
        Me.DG.AllowUserToAddRows = True
        Me.DG.AllowUserToDeleteRows = True
        '
        'btn_Snimi
        '
        Me.btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Snimi.Location = New System.Drawing.Point(470, 526)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(130, 55)
        Me.btn_Snimi.TabIndex = 15
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Otkazi
        '
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Otkazi.Location = New System.Drawing.Point(610, 526)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.Size = New System.Drawing.Size(130, 55)
        Me.btn_Otkazi.TabIndex = 16
        Me.btn_Otkazi.Text = "Откажи"
        '
        'Par_Restorant
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 600)
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.num_Muzika_Art)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.num_Kampanja_Procent)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.txt_Kampanja_Tip)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.txt_Cmimi)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.chk_Storno)
        Me.Controls.Add(Me.chk_Masa_Regioni)
        Me.Controls.Add(Me.chk_Prom_Konobar)
        Me.Controls.Add(Me.chk_Default_Login)
        Me.Controls.Add(Me.chk_Active)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Par_Restorant"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Параметри Ресторан / Parametrat e Restorantit"
        CType(Me.chk_Active, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Default_Login, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Prom_Konobar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Masa_Regioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Storno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_Kampanja_Procent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_Muzika_Art, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chk_Active As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chk_Default_Login As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chk_Prom_Konobar As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chk_Masa_Regioni As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chk_Storno As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Cmimi As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Kampanja_Tip As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents num_Kampanja_Procent As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents num_Muzika_Art As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DG As EnterAsTabDataGridView
    Friend WithEvents btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
End Class
