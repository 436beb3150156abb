<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Trgovska_Kniga_Par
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
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.col_Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_TipDok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_BrDok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_BrFakt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_DataFakt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_NabVred = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_ProdVred = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Promet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Saldo = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(860, 8)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(105, 30)
        Me.btn_exit.TabIndex = 7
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
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_Datum, Me.col_TipDok, Me.col_BrDok, Me.col_BrFakt, Me.col_DataFakt, Me.col_NabVred, Me.col_ProdVred, Me.col_Promet, Me.col_Saldo})
        Me.DG.Location = New System.Drawing.Point(12, 50)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(968, 500)
        Me.DG.TabIndex = 20
        '
        'col_Datum
        '
        Me.col_Datum.HeaderText = "Датум"
        Me.col_Datum.Name = "col_Datum"
        Me.col_Datum.ReadOnly = True
        Me.col_Datum.Width = 90
        Me.col_Datum.DefaultCellStyle.Format = "dd.MM.yyyy"
        '
        'col_TipDok
        '
        Me.col_TipDok.HeaderText = "Тип"
        Me.col_TipDok.Name = "col_TipDok"
        Me.col_TipDok.ReadOnly = True
        Me.col_TipDok.Width = 70
        '
        'col_BrDok
        '
        Me.col_BrDok.HeaderText = "Број"
        Me.col_BrDok.Name = "col_BrDok"
        Me.col_BrDok.ReadOnly = True
        Me.col_BrDok.Width = 70
        '
        'col_BrFakt
        '
        Me.col_BrFakt.HeaderText = "Фактура"
        Me.col_BrFakt.Name = "col_BrFakt"
        Me.col_BrFakt.ReadOnly = True
        Me.col_BrFakt.Width = 100
        '
        'col_DataFakt
        '
        Me.col_DataFakt.HeaderText = "Датум фактура"
        Me.col_DataFakt.Name = "col_DataFakt"
        Me.col_DataFakt.ReadOnly = True
        Me.col_DataFakt.Width = 90
        Me.col_DataFakt.DefaultCellStyle.Format = "dd.MM.yyyy"
        '
        'col_NabVred
        '
        Me.col_NabVred.HeaderText = "Набавна вредност"
        Me.col_NabVred.Name = "col_NabVred"
        Me.col_NabVred.ReadOnly = True
        Me.col_NabVred.Width = 110
        Me.col_NabVred.DefaultCellStyle.Format = "N2"
        Me.col_NabVred.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_ProdVred
        '
        Me.col_ProdVred.HeaderText = "Продажна вредност"
        Me.col_ProdVred.Name = "col_ProdVred"
        Me.col_ProdVred.ReadOnly = True
        Me.col_ProdVred.Width = 110
        Me.col_ProdVred.DefaultCellStyle.Format = "N2"
        Me.col_ProdVred.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_Promet
        '
        Me.col_Promet.HeaderText = "Дневен промет"
        Me.col_Promet.Name = "col_Promet"
        Me.col_Promet.ReadOnly = True
        Me.col_Promet.Width = 110
        Me.col_Promet.DefaultCellStyle.Format = "N2"
        Me.col_Promet.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_Saldo
        '
        Me.col_Saldo.HeaderText = "Салдо"
        Me.col_Saldo.Name = "col_Saldo"
        Me.col_Saldo.ReadOnly = True
        Me.col_Saldo.Width = 110
        Me.col_Saldo.DefaultCellStyle.Format = "N2"
        Me.col_Saldo.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'MatEX_Trgovska_Kniga_Par
        '
        Me.ClientSize = New System.Drawing.Size(984, 562)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.cmb_ProdMesto)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.cmb_OD)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.cmb_Do)
        Me.Controls.Add(Me.btn_Prikazi)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.DG)
        Me.Name = "MatEX_Trgovska_Kniga_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Трговска книга"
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
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents col_Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_TipDok As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_BrDok As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_BrFakt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_DataFakt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_NabVred As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_ProdVred As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Promet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Saldo As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
