<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Plt_Buxhet_Kat_VredBod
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
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_vred = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_NovUpis = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Brisi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_opis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_vred, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.DG.Location = New System.Drawing.Point(10, 10)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(535, 250)
        Me.DG.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Шифра"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 80
        '
        'Column2
        '
        Me.Column2.HeaderText = "Опис"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 330
        '
        'Column3
        '
        Me.Column3.HeaderText = "Вредност"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 100
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(10, 275)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(150, 20)
        Me.UltraLabel1.Text = "Шифра"
        '
        't_sifra
        '
        Me.t_sifra.Location = New System.Drawing.Point(170, 272)
        Me.t_sifra.Name = "t_sifra"
        Me.t_sifra.Size = New System.Drawing.Size(80, 24)
        Me.t_sifra.TabIndex = 1
        Me.t_sifra.ReadOnly = True
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(10, 305)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(150, 20)
        Me.UltraLabel2.Text = "Опис"
        '
        't_opis
        '
        Me.t_opis.Location = New System.Drawing.Point(170, 302)
        Me.t_opis.Name = "t_opis"
        Me.t_opis.Size = New System.Drawing.Size(375, 24)
        Me.t_opis.TabIndex = 2
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(10, 335)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(150, 20)
        Me.UltraLabel3.Text = "Вредност"
        '
        't_vred
        '
        Me.t_vred.Location = New System.Drawing.Point(170, 332)
        Me.t_vred.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_vred.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_vred.Name = "t_vred"
        Me.t_vred.Size = New System.Drawing.Size(120, 24)
        Me.t_vred.TabIndex = 3
        '
        'btn_NovUpis
        '
        Me.btn_NovUpis.Location = New System.Drawing.Point(10, 375)
        Me.btn_NovUpis.Name = "btn_NovUpis"
        Me.btn_NovUpis.Size = New System.Drawing.Size(110, 36)
        Me.btn_NovUpis.TabIndex = 4
        Me.btn_NovUpis.Text = "Нов Упис"
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(130, 375)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(110, 36)
        Me.btn_Snimi.TabIndex = 5
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Brisi
        '
        Me.btn_Brisi.Location = New System.Drawing.Point(250, 375)
        Me.btn_Brisi.Name = "btn_Brisi"
        Me.btn_Brisi.Size = New System.Drawing.Size(110, 36)
        Me.btn_Brisi.TabIndex = 6
        Me.btn_Brisi.Text = "Бриши"
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(435, 375)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(110, 36)
        Me.btn_izlez.TabIndex = 7
        Me.btn_izlez.Text = "Излез"
        '
        'Plt_Buxhet_Kat_VredBod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 430)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.t_sifra)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.t_opis)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.t_vred)
        Me.Controls.Add(Me.btn_NovUpis)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Brisi)
        Me.Controls.Add(Me.btn_izlez)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KeyPreview = True
        Me.Name = "Plt_Buxhet_Kat_VredBod"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Вредност на бод"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_opis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_vred, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_sifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_opis As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_vred As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_NovUpis As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Brisi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
End Class
