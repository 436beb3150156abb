<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_EX_Kontrolen_Popis_Browse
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_OD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Do = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.btn_Prikazi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_print = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.col_FID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_BrDok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Stavki = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Razlika = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(110, 20)
        Me.UltraLabel1.Text = "Продажно место"
        '
        'cmb_ProdMesto
        '
        Me.cmb_ProdMesto.Location = New System.Drawing.Point(125, 12)
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        Me.cmb_ProdMesto.Size = New System.Drawing.Size(300, 22)
        Me.cmb_ProdMesto.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(440, 15)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(30, 20)
        Me.UltraLabel2.Text = "Од"
        '
        'cmb_OD
        '
        Me.cmb_OD.Location = New System.Drawing.Point(475, 12)
        Me.cmb_OD.Name = "cmb_OD"
        Me.cmb_OD.Size = New System.Drawing.Size(110, 22)
        Me.cmb_OD.TabIndex = 3
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(595, 15)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(30, 20)
        Me.UltraLabel3.Text = "До"
        '
        'cmb_Do
        '
        Me.cmb_Do.Location = New System.Drawing.Point(630, 12)
        Me.cmb_Do.Name = "cmb_Do"
        Me.cmb_Do.Size = New System.Drawing.Size(110, 22)
        Me.cmb_Do.TabIndex = 5
        '
        'btn_Prikazi
        '
        Me.btn_Prikazi.Location = New System.Drawing.Point(750, 8)
        Me.btn_Prikazi.Name = "btn_Prikazi"
        Me.btn_Prikazi.Size = New System.Drawing.Size(105, 30)
        Me.btn_Prikazi.TabIndex = 6
        Me.btn_Prikazi.Text = "Прикажи"
        '
        'btn_print
        '
        Me.btn_print.Location = New System.Drawing.Point(860, 8)
        Me.btn_print.Name = "btn_print"
        Me.btn_print.Size = New System.Drawing.Size(105, 30)
        Me.btn_print.TabIndex = 7
        Me.btn_print.Text = "Печати"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(970, 8)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(105, 30)
        Me.btn_exit.TabIndex = 8
        Me.btn_exit.Text = "Излез"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_FID, Me.col_BrDok, Me.col_Datum, Me.col_Stavki, Me.col_Razlika})
        Me.DG.Location = New System.Drawing.Point(12, 50)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(968, 500)
        Me.DG.TabIndex = 20
        '
        'col_FID
        '
        Me.col_FID.HeaderText = "FID"
        Me.col_FID.Name = "col_FID"
        Me.col_FID.ReadOnly = True
        Me.col_FID.Visible = False
        '
        'col_BrDok
        '
        Me.col_BrDok.HeaderText = "Број"
        Me.col_BrDok.Name = "col_BrDok"
        Me.col_BrDok.ReadOnly = True
        Me.col_BrDok.Width = 80
        '
        'col_Datum
        '
        Me.col_Datum.HeaderText = "Датум"
        Me.col_Datum.Name = "col_Datum"
        Me.col_Datum.ReadOnly = True
        Me.col_Datum.Width = 90
        Me.col_Datum.DefaultCellStyle.Format = "dd.MM.yyyy"
        '
        'col_Stavki
        '
        Me.col_Stavki.HeaderText = "Ставки"
        Me.col_Stavki.Name = "col_Stavki"
        Me.col_Stavki.ReadOnly = True
        Me.col_Stavki.Width = 80
        '
        'col_Razlika
        '
        Me.col_Razlika.HeaderText = "Разлика (кол.)"
        Me.col_Razlika.Name = "col_Razlika"
        Me.col_Razlika.ReadOnly = True
        Me.col_Razlika.Width = 110
        Me.col_Razlika.DefaultCellStyle.Format = "N2"
        Me.col_Razlika.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'Mat_EX_Kontrolen_Popis_Browse
        '
        Me.ClientSize = New System.Drawing.Size(984, 562)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.cmb_ProdMesto)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.cmb_OD)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.cmb_Do)
        Me.Controls.Add(Me.btn_Prikazi)
        Me.Controls.Add(Me.btn_print)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.DG)
        Me.Name = "Mat_EX_Kontrolen_Popis_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Контролен попис"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_OD As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Do As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents btn_Prikazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents col_FID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_BrDok As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Stavki As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Razlika As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
