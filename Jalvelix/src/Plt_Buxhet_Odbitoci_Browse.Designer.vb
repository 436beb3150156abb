<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Plt_Buxhet_Odbitoci_Browse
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
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_embg = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_suma = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_OdDatum = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.c_DoDatum = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.chk_BezKraj = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.btn_NovUpis = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Brisi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_embg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_suma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_OdDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c_DoDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_BezKraj, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.DG.Location = New System.Drawing.Point(10, 10)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(640, 250)
        Me.DG.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "ЕМБГ"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 120
        '
        'Column2
        '
        Me.Column2.HeaderText = "Име и презиме"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 210
        '
        'Column3
        '
        Me.Column3.HeaderText = "Износ"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 100
        '
        'Column4
        '
        Me.Column4.HeaderText = "Од датум"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 95
        '
        'Column5
        '
        Me.Column5.HeaderText = "До датум"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 95
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(10, 275)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(150, 20)
        Me.UltraLabel1.Text = "ЕМБГ"
        '
        't_embg
        '
        Me.t_embg.Location = New System.Drawing.Point(170, 272)
        Me.t_embg.Name = "t_embg"
        Me.t_embg.Size = New System.Drawing.Size(150, 24)
        Me.t_embg.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(10, 305)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(150, 20)
        Me.UltraLabel2.Text = "Износ"
        '
        't_suma
        '
        Me.t_suma.Location = New System.Drawing.Point(170, 302)
        Me.t_suma.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.t_suma.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_suma.Name = "t_suma"
        Me.t_suma.Size = New System.Drawing.Size(120, 24)
        Me.t_suma.TabIndex = 2
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(10, 335)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(150, 20)
        Me.UltraLabel3.Text = "Од датум"
        '
        'c_OdDatum
        '
        Me.c_OdDatum.Location = New System.Drawing.Point(170, 332)
        Me.c_OdDatum.Name = "c_OdDatum"
        Me.c_OdDatum.Size = New System.Drawing.Size(120, 24)
        Me.c_OdDatum.TabIndex = 3
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(10, 365)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(150, 20)
        Me.UltraLabel4.Text = "До датум"
        '
        'c_DoDatum
        '
        Me.c_DoDatum.Location = New System.Drawing.Point(170, 362)
        Me.c_DoDatum.Name = "c_DoDatum"
        Me.c_DoDatum.Size = New System.Drawing.Size(120, 24)
        Me.c_DoDatum.TabIndex = 4
        '
        'chk_BezKraj
        '
        Me.chk_BezKraj.Location = New System.Drawing.Point(310, 362)
        Me.chk_BezKraj.Name = "chk_BezKraj"
        Me.chk_BezKraj.Size = New System.Drawing.Size(200, 24)
        Me.chk_BezKraj.TabIndex = 5
        Me.chk_BezKraj.Text = "Без краен датум"
        '
        'btn_NovUpis
        '
        Me.btn_NovUpis.Location = New System.Drawing.Point(10, 410)
        Me.btn_NovUpis.Name = "btn_NovUpis"
        Me.btn_NovUpis.Size = New System.Drawing.Size(110, 36)
        Me.btn_NovUpis.TabIndex = 6
        Me.btn_NovUpis.Text = "Нов Упис"
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(130, 410)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(110, 36)
        Me.btn_Snimi.TabIndex = 7
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Brisi
        '
        Me.btn_Brisi.Location = New System.Drawing.Point(250, 410)
        Me.btn_Brisi.Name = "btn_Brisi"
        Me.btn_Brisi.Size = New System.Drawing.Size(110, 36)
        Me.btn_Brisi.TabIndex = 8
        Me.btn_Brisi.Text = "Бриши"
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(540, 410)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(110, 36)
        Me.btn_izlez.TabIndex = 9
        Me.btn_izlez.Text = "Излез"
        '
        'Plt_Buxhet_Odbitoci_Browse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 470)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.t_embg)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.t_suma)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.c_OdDatum)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.c_DoDatum)
        Me.Controls.Add(Me.chk_BezKraj)
        Me.Controls.Add(Me.btn_NovUpis)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Brisi)
        Me.Controls.Add(Me.btn_izlez)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KeyPreview = True
        Me.Name = "Plt_Buxhet_Odbitoci_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Други одбитоци"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_embg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_suma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_OdDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_DoDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_BezKraj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_embg As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_suma As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_OdDatum As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_DoDatum As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents chk_BezKraj As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents btn_NovUpis As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Brisi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
End Class
