<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class plt_Buxhet_Presmetka_Par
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
        Me.t_mesec = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_godina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Vcitaj = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Presmetaj = New Infragistics.Win.Misc.UltraButton()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.btn_Otvori = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.btn_F1 = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Brisi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        Me.ReportViewer1 = New Telerik.ReportViewer.WinForms.ReportViewer()
        CType(Me.t_mesec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_godina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(10, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(60, 20)
        Me.UltraLabel1.Text = "Месец"
        '
        't_mesec
        '
        Me.t_mesec.Location = New System.Drawing.Point(70, 12)
        Me.t_mesec.Name = "t_mesec"
        Me.t_mesec.Size = New System.Drawing.Size(60, 24)
        Me.t_mesec.TabIndex = 0
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(150, 15)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(60, 20)
        Me.UltraLabel2.Text = "Година"
        '
        't_godina
        '
        Me.t_godina.Location = New System.Drawing.Point(210, 12)
        Me.t_godina.Name = "t_godina"
        Me.t_godina.Size = New System.Drawing.Size(80, 24)
        Me.t_godina.TabIndex = 1
        '
        'btn_Vcitaj
        '
        Me.btn_Vcitaj.Location = New System.Drawing.Point(310, 6)
        Me.btn_Vcitaj.Name = "btn_Vcitaj"
        Me.btn_Vcitaj.Size = New System.Drawing.Size(110, 36)
        Me.btn_Vcitaj.TabIndex = 2
        Me.btn_Vcitaj.Text = "Прикажи"
        '
        'btn_Presmetaj
        '
        Me.btn_Presmetaj.Location = New System.Drawing.Point(430, 6)
        Me.btn_Presmetaj.Name = "btn_Presmetaj"
        Me.btn_Presmetaj.Size = New System.Drawing.Size(140, 36)
        Me.btn_Presmetaj.TabIndex = 3
        Me.btn_Presmetaj.Text = "Нова пресметка"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.DG.Location = New System.Drawing.Point(10, 50)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(860, 440)
        Me.DG.TabIndex = 4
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
        Me.Column2.HeaderText = "ЕМБГ"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 115
        '
        'Column3
        '
        Me.Column3.HeaderText = "Презиме"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 150
        '
        'Column4
        '
        Me.Column4.HeaderText = "Име"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 130
        '
        'Column5
        '
        Me.Column5.HeaderText = "Часови"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 70
        '
        'Column6
        '
        Me.Column6.HeaderText = "Бруто"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 110
        '
        'Column7
        '
        Me.Column7.HeaderText = "Нето"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 110
        '
        'Column8
        '
        Me.Column8.HeaderText = "За исплата"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 110
        '
        'btn_Otvori
        '
        Me.btn_Otvori.Location = New System.Drawing.Point(10, 505)
        Me.btn_Otvori.Name = "btn_Otvori"
        Me.btn_Otvori.Size = New System.Drawing.Size(110, 36)
        Me.btn_Otvori.TabIndex = 5
        Me.btn_Otvori.Text = "Отвори"
        '
        'btn_Print
        '
        Me.btn_Print.Location = New System.Drawing.Point(130, 505)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(110, 36)
        Me.btn_Print.TabIndex = 6
        Me.btn_Print.Text = "Печати"
        '
        'btn_F1
        '
        Me.btn_F1.Location = New System.Drawing.Point(250, 505)
        Me.btn_F1.Name = "btn_F1"
        Me.btn_F1.Size = New System.Drawing.Size(110, 36)
        Me.btn_F1.TabIndex = 7
        Me.btn_F1.Text = "Образец Ф1"
        '
        'btn_Brisi
        '
        Me.btn_Brisi.Location = New System.Drawing.Point(370, 505)
        Me.btn_Brisi.Name = "btn_Brisi"
        Me.btn_Brisi.Size = New System.Drawing.Size(110, 36)
        Me.btn_Brisi.TabIndex = 8
        Me.btn_Brisi.Text = "Бриши"
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(760, 505)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(110, 36)
        Me.btn_izlez.TabIndex = 9
        Me.btn_izlez.Text = "Излез"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(880, 500)
        Me.ReportViewer1.TabIndex = 10
        '
        'plt_Buxhet_Presmetka_Par
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 560)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.t_mesec)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.t_godina)
        Me.Controls.Add(Me.btn_Vcitaj)
        Me.Controls.Add(Me.btn_Presmetaj)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Otvori)
        Me.Controls.Add(Me.btn_Print)
        Me.Controls.Add(Me.btn_F1)
        Me.Controls.Add(Me.btn_Brisi)
        Me.Controls.Add(Me.btn_izlez)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KeyPreview = True
        Me.Name = "plt_Buxhet_Presmetka_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Пресметка на плата"
        CType(Me.t_mesec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_godina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_mesec As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_godina As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_Vcitaj As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Presmetaj As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_Otvori As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_F1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Brisi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ReportViewer1 As Telerik.ReportViewer.WinForms.ReportViewer
End Class
