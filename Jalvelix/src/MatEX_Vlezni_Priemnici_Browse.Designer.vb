<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Vlezni_Priemnici_Browse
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
        Me.cmb_OD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Do = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.btn_Osvezi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_new = New Infragistics.Win.Misc.UltraButton()
        Me.btn_update = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.col_FID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_TipDok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_BrDok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Dobavuvac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_DobEmri = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Sifra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_EmriArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Kol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Cena = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Iznos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(60, 20)
        Me.UltraLabel1.Text = "Од"
        '
        'cmb_OD
        '
        Me.cmb_OD.Location = New System.Drawing.Point(75, 12)
        Me.cmb_OD.Name = "cmb_OD"
        Me.cmb_OD.Size = New System.Drawing.Size(110, 22)
        Me.cmb_OD.TabIndex = 0
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(195, 15)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(60, 20)
        Me.UltraLabel2.Text = "До"
        '
        'cmb_Do
        '
        Me.cmb_Do.Location = New System.Drawing.Point(258, 12)
        Me.cmb_Do.Name = "cmb_Do"
        Me.cmb_Do.Size = New System.Drawing.Size(110, 22)
        Me.cmb_Do.TabIndex = 1
        '
        'btn_Osvezi
        '
        Me.btn_Osvezi.Location = New System.Drawing.Point(380, 12)
        Me.btn_Osvezi.Name = "btn_Osvezi"
        Me.btn_Osvezi.Size = New System.Drawing.Size(100, 28)
        Me.btn_Osvezi.TabIndex = 2
        Me.btn_Osvezi.Text = "Освежи"
        '
        'btn_new
        '
        Me.btn_new.Location = New System.Drawing.Point(500, 12)
        Me.btn_new.Name = "btn_new"
        Me.btn_new.Size = New System.Drawing.Size(100, 28)
        Me.btn_new.TabIndex = 3
        Me.btn_new.Text = "Нов"
        '
        'btn_update
        '
        Me.btn_update.Location = New System.Drawing.Point(605, 12)
        Me.btn_update.Name = "btn_update"
        Me.btn_update.Size = New System.Drawing.Size(100, 28)
        Me.btn_update.TabIndex = 4
        Me.btn_update.Text = "Измени"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(710, 12)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(100, 28)
        Me.btn_exit.TabIndex = 5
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
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_FID, Me.col_TipDok, Me.col_BrDok, Me.col_Datum, Me.col_Dobavuvac, Me.col_DobEmri, Me.col_Sifra, Me.col_EmriArt, Me.col_Kol, Me.col_Cena, Me.col_Iznos})
        Me.DG.Location = New System.Drawing.Point(12, 50)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(960, 500)
        Me.DG.TabIndex = 6
        '
        'col_FID
        '
        Me.col_FID.HeaderText = "FID"
        Me.col_FID.Name = "col_FID"
        Me.col_FID.ReadOnly = True
        Me.col_FID.Visible = False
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
        'col_Datum
        '
        Me.col_Datum.HeaderText = "Датум"
        Me.col_Datum.Name = "col_Datum"
        Me.col_Datum.ReadOnly = True
        Me.col_Datum.Width = 90
        Me.col_Datum.DefaultCellStyle.Format = "dd.MM.yyyy"
        '
        'col_Dobavuvac
        '
        Me.col_Dobavuvac.HeaderText = "Добавувач"
        Me.col_Dobavuvac.Name = "col_Dobavuvac"
        Me.col_Dobavuvac.ReadOnly = True
        Me.col_Dobavuvac.Width = 90
        '
        'col_DobEmri
        '
        Me.col_DobEmri.HeaderText = "Име"
        Me.col_DobEmri.Name = "col_DobEmri"
        Me.col_DobEmri.ReadOnly = True
        Me.col_DobEmri.Width = 200
        '
        'col_Sifra
        '
        Me.col_Sifra.HeaderText = "Шифра"
        Me.col_Sifra.Name = "col_Sifra"
        Me.col_Sifra.ReadOnly = True
        Me.col_Sifra.Width = 80
        '
        'col_EmriArt
        '
        Me.col_EmriArt.HeaderText = "Артикал"
        Me.col_EmriArt.Name = "col_EmriArt"
        Me.col_EmriArt.ReadOnly = True
        Me.col_EmriArt.Width = 220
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
        'col_Cena
        '
        Me.col_Cena.HeaderText = "Набавна цена"
        Me.col_Cena.Name = "col_Cena"
        Me.col_Cena.ReadOnly = True
        Me.col_Cena.Width = 100
        Me.col_Cena.DefaultCellStyle.Format = "N2"
        Me.col_Cena.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_Iznos
        '
        Me.col_Iznos.HeaderText = "Износ со ДДВ"
        Me.col_Iznos.Name = "col_Iznos"
        Me.col_Iznos.ReadOnly = True
        Me.col_Iznos.Width = 110
        Me.col_Iznos.DefaultCellStyle.Format = "N2"
        Me.col_Iznos.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'MatEX_Vlezni_Priemnici_Browse
        '
        Me.ClientSize = New System.Drawing.Size(984, 562)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.cmb_OD)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.cmb_Do)
        Me.Controls.Add(Me.btn_Osvezi)
        Me.Controls.Add(Me.btn_new)
        Me.Controls.Add(Me.btn_update)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.DG)
        Me.Name = "MatEX_Vlezni_Priemnici_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Влезни приемници - ставки"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_OD As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Do As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents btn_Osvezi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_new As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_update As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents col_FID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_TipDok As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_BrDok As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Dobavuvac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_DobEmri As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Sifra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_EmriArt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Kol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Cena As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Iznos As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
