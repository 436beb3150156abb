<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Plt_PDDGI_TeDhenatDetalisht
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
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_embg = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_ime = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_bruto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_odbitoci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_danOsl = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_persDan = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_neto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Brisi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.t_embg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_ime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_bruto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_odbitoci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_danOsl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_persDan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_neto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(10, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(60, 20)
        Me.UltraLabel1.Text = "ЕМБГ"
        '
        't_embg
        '
        Me.t_embg.Location = New System.Drawing.Point(70, 12)
        Me.t_embg.Name = "t_embg"
        Me.t_embg.Size = New System.Drawing.Size(150, 24)
        Me.t_embg.TabIndex = 0
        Me.t_embg.ReadOnly = True
        '
        't_ime
        '
        Me.t_ime.Location = New System.Drawing.Point(230, 12)
        Me.t_ime.Name = "t_ime"
        Me.t_ime.Size = New System.Drawing.Size(300, 24)
        Me.t_ime.TabIndex = 1
        Me.t_ime.ReadOnly = True
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9})
        Me.DG.Location = New System.Drawing.Point(10, 45)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(800, 250)
        Me.DG.TabIndex = 2
        '
        'Column1
        '
        Me.Column1.HeaderText = "ID"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        '
        'Column2
        '
        Me.Column2.HeaderText = "Месец"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "Година"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 70
        '
        'Column4
        '
        Me.Column4.HeaderText = "Шифра"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 70
        '
        'Column5
        '
        Me.Column5.HeaderText = "Бруто"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 110
        '
        'Column6
        '
        Me.Column6.HeaderText = "Одбитоци"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 100
        '
        'Column7
        '
        Me.Column7.HeaderText = "Дан. ослоб."
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 100
        '
        'Column8
        '
        Me.Column8.HeaderText = "Перс. данок"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 100
        '
        'Column9
        '
        Me.Column9.HeaderText = "Нето исплата"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 110
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(10, 310)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(110, 20)
        Me.UltraLabel2.Text = "Бруто"
        '
        't_bruto
        '
        Me.t_bruto.Location = New System.Drawing.Point(120, 307)
        Me.t_bruto.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_bruto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_bruto.Name = "t_bruto"
        Me.t_bruto.Size = New System.Drawing.Size(120, 24)
        Me.t_bruto.TabIndex = 3
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(260, 310)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(90, 20)
        Me.UltraLabel3.Text = "Одбитоци"
        '
        't_odbitoci
        '
        Me.t_odbitoci.Location = New System.Drawing.Point(350, 307)
        Me.t_odbitoci.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_odbitoci.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_odbitoci.Name = "t_odbitoci"
        Me.t_odbitoci.Size = New System.Drawing.Size(120, 24)
        Me.t_odbitoci.TabIndex = 4
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(500, 310)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(90, 20)
        Me.UltraLabel4.Text = "Дан. ослоб."
        '
        't_danOsl
        '
        Me.t_danOsl.Location = New System.Drawing.Point(590, 307)
        Me.t_danOsl.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_danOsl.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_danOsl.Name = "t_danOsl"
        Me.t_danOsl.Size = New System.Drawing.Size(120, 24)
        Me.t_danOsl.TabIndex = 5
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(10, 340)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(110, 20)
        Me.UltraLabel5.Text = "Перс. данок"
        '
        't_persDan
        '
        Me.t_persDan.Location = New System.Drawing.Point(120, 337)
        Me.t_persDan.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_persDan.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_persDan.Name = "t_persDan"
        Me.t_persDan.Size = New System.Drawing.Size(120, 24)
        Me.t_persDan.TabIndex = 6
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(260, 340)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(90, 20)
        Me.UltraLabel6.Text = "Нето исплата"
        '
        't_neto
        '
        Me.t_neto.Location = New System.Drawing.Point(350, 337)
        Me.t_neto.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_neto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_neto.Name = "t_neto"
        Me.t_neto.Size = New System.Drawing.Size(120, 24)
        Me.t_neto.TabIndex = 7
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(10, 420)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(110, 36)
        Me.btn_Snimi.TabIndex = 8
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Brisi
        '
        Me.btn_Brisi.Location = New System.Drawing.Point(130, 420)
        Me.btn_Brisi.Name = "btn_Brisi"
        Me.btn_Brisi.Size = New System.Drawing.Size(110, 36)
        Me.btn_Brisi.TabIndex = 9
        Me.btn_Brisi.Text = "Бриши"
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(700, 420)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(110, 36)
        Me.btn_izlez.TabIndex = 10
        Me.btn_izlez.Text = "Излез"
        '
        'Plt_PDDGI_TeDhenatDetalisht
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 470)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.t_embg)
        Me.Controls.Add(Me.t_ime)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.t_bruto)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.t_odbitoci)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.t_danOsl)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.t_persDan)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.t_neto)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Brisi)
        Me.Controls.Add(Me.btn_izlez)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KeyPreview = True
        Me.Name = "Plt_PDDGI_TeDhenatDetalisht"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ПДД-ГИ детално"
        CType(Me.t_embg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_ime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_bruto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_odbitoci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_danOsl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_persDan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_neto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_embg As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_ime As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_bruto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_odbitoci As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_danOsl As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_persDan As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_neto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Brisi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
End Class
