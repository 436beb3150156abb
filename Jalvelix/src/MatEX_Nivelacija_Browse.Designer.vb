<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Nivelacija_Browse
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
        Me.col_NivBr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Sifra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_ArtNaziv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Kol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_S_Cena = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_N_Cena = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_S_Iznos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_N_Iznos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Zadolzi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_FID = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_NivBr, Me.col_Data, Me.col_Sifra, Me.col_ArtNaziv, Me.col_Kol, Me.col_S_Cena, Me.col_N_Cena, Me.col_S_Iznos, Me.col_N_Iznos, Me.col_Zadolzi, Me.col_FID})
        Me.DG.Location = New System.Drawing.Point(12, 50)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(968, 500)
        Me.DG.TabIndex = 20
        '
        'col_NivBr
        '
        Me.col_NivBr.HeaderText = "Нивелација бр."
        Me.col_NivBr.Name = "col_NivBr"
        Me.col_NivBr.ReadOnly = True
        Me.col_NivBr.Width = 80
        '
        'col_Data
        '
        Me.col_Data.HeaderText = "Датум"
        Me.col_Data.Name = "col_Data"
        Me.col_Data.ReadOnly = True
        Me.col_Data.Width = 90
        Me.col_Data.DefaultCellStyle.Format = "dd.MM.yyyy"
        '
        'col_Sifra
        '
        Me.col_Sifra.HeaderText = "Шифра"
        Me.col_Sifra.Name = "col_Sifra"
        Me.col_Sifra.ReadOnly = True
        Me.col_Sifra.Width = 80
        '
        'col_ArtNaziv
        '
        Me.col_ArtNaziv.HeaderText = "Артикал"
        Me.col_ArtNaziv.Name = "col_ArtNaziv"
        Me.col_ArtNaziv.ReadOnly = True
        Me.col_ArtNaziv.Width = 220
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
        'col_S_Cena
        '
        Me.col_S_Cena.HeaderText = "Стара цена"
        Me.col_S_Cena.Name = "col_S_Cena"
        Me.col_S_Cena.ReadOnly = True
        Me.col_S_Cena.Width = 90
        Me.col_S_Cena.DefaultCellStyle.Format = "N2"
        Me.col_S_Cena.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_N_Cena
        '
        Me.col_N_Cena.HeaderText = "Нова цена"
        Me.col_N_Cena.Name = "col_N_Cena"
        Me.col_N_Cena.ReadOnly = True
        Me.col_N_Cena.Width = 90
        Me.col_N_Cena.DefaultCellStyle.Format = "N2"
        Me.col_N_Cena.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_S_Iznos
        '
        Me.col_S_Iznos.HeaderText = "Стар износ"
        Me.col_S_Iznos.Name = "col_S_Iznos"
        Me.col_S_Iznos.ReadOnly = True
        Me.col_S_Iznos.Width = 100
        Me.col_S_Iznos.DefaultCellStyle.Format = "N2"
        Me.col_S_Iznos.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_N_Iznos
        '
        Me.col_N_Iznos.HeaderText = "Нов износ"
        Me.col_N_Iznos.Name = "col_N_Iznos"
        Me.col_N_Iznos.ReadOnly = True
        Me.col_N_Iznos.Width = 100
        Me.col_N_Iznos.DefaultCellStyle.Format = "N2"
        Me.col_N_Iznos.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_Zadolzi
        '
        Me.col_Zadolzi.HeaderText = "Разлика"
        Me.col_Zadolzi.Name = "col_Zadolzi"
        Me.col_Zadolzi.ReadOnly = True
        Me.col_Zadolzi.Width = 100
        Me.col_Zadolzi.DefaultCellStyle.Format = "N2"
        Me.col_Zadolzi.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_FID
        '
        Me.col_FID.HeaderText = "FID"
        Me.col_FID.Name = "col_FID"
        Me.col_FID.ReadOnly = True
        Me.col_FID.Visible = False
        '
        'MatEX_Nivelacija_Browse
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
        Me.Name = "MatEX_Nivelacija_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Нивелација на цени"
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
    Friend WithEvents col_NivBr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Data As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Sifra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_ArtNaziv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Kol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_S_Cena As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_N_Cena As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_S_Iznos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_N_Iznos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Zadolzi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_FID As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
