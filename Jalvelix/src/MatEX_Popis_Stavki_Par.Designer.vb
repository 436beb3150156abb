<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Popis_Stavki_Par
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
        Me.btn_prazna = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.col_Rbr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Sifra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Emri = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_EdMera = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Kol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_NabCena = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_ProdCena = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.btn_print.Text = "Пописна листа"
        '
        'btn_prazna
        '
        Me.btn_prazna.Location = New System.Drawing.Point(970, 8)
        Me.btn_prazna.Name = "btn_prazna"
        Me.btn_prazna.Size = New System.Drawing.Size(105, 30)
        Me.btn_prazna.TabIndex = 8
        Me.btn_prazna.Text = "Празна листа"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(1080, 8)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(105, 30)
        Me.btn_exit.TabIndex = 9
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
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_Rbr, Me.col_Sifra, Me.col_Emri, Me.col_EdMera, Me.col_Kol, Me.col_NabCena, Me.col_ProdCena, Me.col_Datum})
        Me.DG.Location = New System.Drawing.Point(12, 50)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(1068, 500)
        Me.DG.TabIndex = 20
        '
        'col_Rbr
        '
        Me.col_Rbr.HeaderText = "Р.бр."
        Me.col_Rbr.Name = "col_Rbr"
        Me.col_Rbr.ReadOnly = True
        Me.col_Rbr.Width = 50
        '
        'col_Sifra
        '
        Me.col_Sifra.HeaderText = "Шифра"
        Me.col_Sifra.Name = "col_Sifra"
        Me.col_Sifra.ReadOnly = True
        Me.col_Sifra.Width = 80
        '
        'col_Emri
        '
        Me.col_Emri.HeaderText = "Артикал"
        Me.col_Emri.Name = "col_Emri"
        Me.col_Emri.ReadOnly = True
        Me.col_Emri.Width = 240
        '
        'col_EdMera
        '
        Me.col_EdMera.HeaderText = "Ед. мера"
        Me.col_EdMera.Name = "col_EdMera"
        Me.col_EdMera.ReadOnly = True
        Me.col_EdMera.Width = 60
        '
        'col_Kol
        '
        Me.col_Kol.HeaderText = "Количина"
        Me.col_Kol.Name = "col_Kol"
        Me.col_Kol.ReadOnly = True
        Me.col_Kol.Width = 80
        Me.col_Kol.DefaultCellStyle.Format = "N2"
        Me.col_Kol.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_NabCena
        '
        Me.col_NabCena.HeaderText = "Набавна цена"
        Me.col_NabCena.Name = "col_NabCena"
        Me.col_NabCena.ReadOnly = True
        Me.col_NabCena.Width = 100
        Me.col_NabCena.DefaultCellStyle.Format = "N2"
        Me.col_NabCena.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_ProdCena
        '
        Me.col_ProdCena.HeaderText = "Продажна цена"
        Me.col_ProdCena.Name = "col_ProdCena"
        Me.col_ProdCena.ReadOnly = True
        Me.col_ProdCena.Width = 100
        Me.col_ProdCena.DefaultCellStyle.Format = "N2"
        Me.col_ProdCena.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_Datum
        '
        Me.col_Datum.HeaderText = "Датум"
        Me.col_Datum.Name = "col_Datum"
        Me.col_Datum.ReadOnly = True
        Me.col_Datum.Width = 90
        Me.col_Datum.DefaultCellStyle.Format = "dd.MM.yyyy"
        '
        'MatEX_Popis_Stavki_Par
        '
        Me.ClientSize = New System.Drawing.Size(1084, 562)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.cmb_ProdMesto)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.cmb_OD)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.cmb_Do)
        Me.Controls.Add(Me.btn_Prikazi)
        Me.Controls.Add(Me.btn_print)
        Me.Controls.Add(Me.btn_prazna)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.DG)
        Me.Name = "MatEX_Popis_Stavki_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Попис"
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
    Friend WithEvents btn_prazna As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents col_Rbr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Sifra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Emri As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_EdMera As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Kol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_NabCena As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_ProdCena As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Datum As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
