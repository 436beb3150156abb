<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vlezni_Devizni_Kal_Stavki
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
        Me.lbl_Zaglavje = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_Presmetaj = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.lbl_Vkupno = New Infragistics.Win.Misc.UltraLabel()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.col_Sifra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Naziv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_EdMera = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Kol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_DevCena = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_DevIznos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_DenIznos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Carina = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Trosoci = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_NabCena = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_NabIznos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_DDV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_MarzaPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_ProdBezDDV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_ProdSoDDV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Zaglavje
        '
        Me.lbl_Zaglavje.Location = New System.Drawing.Point(12, 8)
        Me.lbl_Zaglavje.Name = "lbl_Zaglavje"
        Me.lbl_Zaglavje.Size = New System.Drawing.Size(960, 40)
        Me.lbl_Zaglavje.Text = ""
        '
        'btn_Presmetaj
        '
        Me.btn_Presmetaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Presmetaj.Location = New System.Drawing.Point(540, 522)
        Me.btn_Presmetaj.Name = "btn_Presmetaj"
        Me.btn_Presmetaj.Size = New System.Drawing.Size(105, 30)
        Me.btn_Presmetaj.TabIndex = 2
        Me.btn_Presmetaj.Text = "Пресметај"
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Snimi.Location = New System.Drawing.Point(650, 522)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(105, 30)
        Me.btn_Snimi.TabIndex = 3
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Print
        '
        Me.btn_Print.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Print.Location = New System.Drawing.Point(760, 522)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(105, 30)
        Me.btn_Print.TabIndex = 4
        Me.btn_Print.Text = "Печати"
        '
        'btn_Otkazi
        '
        Me.btn_Otkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Otkazi.Location = New System.Drawing.Point(870, 522)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.Size = New System.Drawing.Size(105, 30)
        Me.btn_Otkazi.TabIndex = 5
        Me.btn_Otkazi.Text = "Откажи"
        '
        'lbl_Vkupno
        '
        Me.lbl_Vkupno.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_Vkupno.Location = New System.Drawing.Point(12, 528)
        Me.lbl_Vkupno.Name = "lbl_Vkupno"
        Me.lbl_Vkupno.Size = New System.Drawing.Size(520, 22)
        Me.lbl_Vkupno.Text = ""
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = True
        Me.DG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_Sifra, Me.col_Naziv, Me.col_EdMera, Me.col_Kol, Me.col_DevCena, Me.col_DevIznos, Me.col_DenIznos, Me.col_Carina, Me.col_Trosoci, Me.col_NabCena, Me.col_NabIznos, Me.col_DDV, Me.col_MarzaPer, Me.col_ProdBezDDV, Me.col_ProdSoDDV})
        Me.DG.Location = New System.Drawing.Point(12, 52)
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        Me.DG.Size = New System.Drawing.Size(1260, 462)
        Me.DG.TabIndex = 0
        '
        'col_Sifra
        '
        Me.col_Sifra.HeaderText = "Шифра"
        Me.col_Sifra.Name = "col_Sifra"
        Me.col_Sifra.Width = 70
        '
        'col_Naziv
        '
        Me.col_Naziv.HeaderText = "Артикал"
        Me.col_Naziv.Name = "col_Naziv"
        Me.col_Naziv.Width = 180
        Me.col_Naziv.ReadOnly = True
        '
        'col_EdMera
        '
        Me.col_EdMera.HeaderText = "Ед.м."
        Me.col_EdMera.Name = "col_EdMera"
        Me.col_EdMera.Width = 45
        Me.col_EdMera.ReadOnly = True
        '
        'col_Kol
        '
        Me.col_Kol.HeaderText = "Количина"
        Me.col_Kol.Name = "col_Kol"
        Me.col_Kol.Width = 70
        Me.col_Kol.DefaultCellStyle.Format = "N2"
        Me.col_Kol.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_DevCena
        '
        Me.col_DevCena.HeaderText = "Дев. цена"
        Me.col_DevCena.Name = "col_DevCena"
        Me.col_DevCena.Width = 80
        Me.col_DevCena.DefaultCellStyle.Format = "N4"
        Me.col_DevCena.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_DevIznos
        '
        Me.col_DevIznos.HeaderText = "Дев. износ"
        Me.col_DevIznos.Name = "col_DevIznos"
        Me.col_DevIznos.Width = 90
        Me.col_DevIznos.ReadOnly = True
        Me.col_DevIznos.DefaultCellStyle.Format = "N2"
        Me.col_DevIznos.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_DenIznos
        '
        Me.col_DenIznos.HeaderText = "Износ ден."
        Me.col_DenIznos.Name = "col_DenIznos"
        Me.col_DenIznos.Width = 100
        Me.col_DenIznos.ReadOnly = True
        Me.col_DenIznos.DefaultCellStyle.Format = "N2"
        Me.col_DenIznos.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_Carina
        '
        Me.col_Carina.HeaderText = "Царина"
        Me.col_Carina.Name = "col_Carina"
        Me.col_Carina.Width = 80
        Me.col_Carina.ReadOnly = True
        Me.col_Carina.DefaultCellStyle.Format = "N2"
        Me.col_Carina.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_Trosoci
        '
        Me.col_Trosoci.HeaderText = "Трошоци"
        Me.col_Trosoci.Name = "col_Trosoci"
        Me.col_Trosoci.Width = 80
        Me.col_Trosoci.ReadOnly = True
        Me.col_Trosoci.DefaultCellStyle.Format = "N2"
        Me.col_Trosoci.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_NabCena
        '
        Me.col_NabCena.HeaderText = "Наб. цена"
        Me.col_NabCena.Name = "col_NabCena"
        Me.col_NabCena.Width = 90
        Me.col_NabCena.ReadOnly = True
        Me.col_NabCena.DefaultCellStyle.Format = "N2"
        Me.col_NabCena.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_NabIznos
        '
        Me.col_NabIznos.HeaderText = "Наб. износ"
        Me.col_NabIznos.Name = "col_NabIznos"
        Me.col_NabIznos.Width = 100
        Me.col_NabIznos.ReadOnly = True
        Me.col_NabIznos.DefaultCellStyle.Format = "N2"
        Me.col_NabIznos.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_DDV
        '
        Me.col_DDV.HeaderText = "ДДВ %"
        Me.col_DDV.Name = "col_DDV"
        Me.col_DDV.Width = 50
        Me.col_DDV.ReadOnly = True
        Me.col_DDV.DefaultCellStyle.Format = "N0"
        Me.col_DDV.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_MarzaPer
        '
        Me.col_MarzaPer.HeaderText = "Маржа %"
        Me.col_MarzaPer.Name = "col_MarzaPer"
        Me.col_MarzaPer.Width = 70
        Me.col_MarzaPer.DefaultCellStyle.Format = "N2"
        Me.col_MarzaPer.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_ProdBezDDV
        '
        Me.col_ProdBezDDV.HeaderText = "Прод. без ДДВ"
        Me.col_ProdBezDDV.Name = "col_ProdBezDDV"
        Me.col_ProdBezDDV.Width = 90
        Me.col_ProdBezDDV.ReadOnly = True
        Me.col_ProdBezDDV.DefaultCellStyle.Format = "N2"
        Me.col_ProdBezDDV.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_ProdSoDDV
        '
        Me.col_ProdSoDDV.HeaderText = "Прод. со ДДВ"
        Me.col_ProdSoDDV.Name = "col_ProdSoDDV"
        Me.col_ProdSoDDV.Width = 90
        Me.col_ProdSoDDV.ReadOnly = True
        Me.col_ProdSoDDV.DefaultCellStyle.Format = "N2"
        Me.col_ProdSoDDV.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'Vlezni_Devizni_Kal_Stavki
        '
        Me.ClientSize = New System.Drawing.Size(1284, 562)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.lbl_Zaglavje)
        Me.Controls.Add(Me.btn_Presmetaj)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_Print)
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Controls.Add(Me.lbl_Vkupno)
        Me.KeyPreview = True
        Me.Name = "Vlezni_Devizni_Kal_Stavki"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Девизна калкулација - ставки"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbl_Zaglavje As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_Presmetaj As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lbl_Vkupno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents col_Sifra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Naziv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_EdMera As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Kol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_DevCena As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_DevIznos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_DenIznos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Carina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Trosoci As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_NabCena As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_NabIznos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_DDV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_MarzaPer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_ProdBezDDV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_ProdSoDDV As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
