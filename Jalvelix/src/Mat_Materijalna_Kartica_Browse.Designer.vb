<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Materijalna_Kartica_Browse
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
        Me.btn_print = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.col_Rbr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_TipDok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_BrDok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_BrFakt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Vlez = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Izlez = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Sostojba = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_Cena = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_NabProdCena = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_FinVlez = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_FinIzlez = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_FinSaldo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_EdMera = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt_VkVlez = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_VkIzlez = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Zal = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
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
        'btn_print
        '
        Me.btn_print.Location = New System.Drawing.Point(500, 12)
        Me.btn_print.Name = "btn_print"
        Me.btn_print.Size = New System.Drawing.Size(100, 28)
        Me.btn_print.TabIndex = 3
        Me.btn_print.Text = "Печати"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(605, 12)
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
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_Rbr, Me.col_Datum, Me.col_TipDok, Me.col_BrDok, Me.col_BrFakt, Me.col_Vlez, Me.col_Izlez, Me.col_Sostojba, Me.col_Cena, Me.col_NabProdCena, Me.col_FinVlez, Me.col_FinIzlez, Me.col_FinSaldo, Me.col_EdMera})
        Me.DG.Location = New System.Drawing.Point(12, 50)
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.Size = New System.Drawing.Size(960, 470)
        Me.DG.TabIndex = 6
        '
        'col_Rbr
        '
        Me.col_Rbr.HeaderText = "Р.бр."
        Me.col_Rbr.Name = "col_Rbr"
        Me.col_Rbr.ReadOnly = True
        Me.col_Rbr.Width = 50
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
        'col_Vlez
        '
        Me.col_Vlez.HeaderText = "Влез"
        Me.col_Vlez.Name = "col_Vlez"
        Me.col_Vlez.ReadOnly = True
        Me.col_Vlez.Width = 80
        Me.col_Vlez.DefaultCellStyle.Format = "N2"
        Me.col_Vlez.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_Izlez
        '
        Me.col_Izlez.HeaderText = "Излез"
        Me.col_Izlez.Name = "col_Izlez"
        Me.col_Izlez.ReadOnly = True
        Me.col_Izlez.Width = 80
        Me.col_Izlez.DefaultCellStyle.Format = "N2"
        Me.col_Izlez.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_Sostojba
        '
        Me.col_Sostojba.HeaderText = "Состојба"
        Me.col_Sostojba.Name = "col_Sostojba"
        Me.col_Sostojba.ReadOnly = True
        Me.col_Sostojba.Width = 90
        Me.col_Sostojba.DefaultCellStyle.Format = "N2"
        Me.col_Sostojba.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_Cena
        '
        Me.col_Cena.HeaderText = "Цена"
        Me.col_Cena.Name = "col_Cena"
        Me.col_Cena.ReadOnly = True
        Me.col_Cena.Width = 90
        Me.col_Cena.DefaultCellStyle.Format = "N2"
        Me.col_Cena.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_NabProdCena
        '
        Me.col_NabProdCena.HeaderText = "Наб./прод. цена"
        Me.col_NabProdCena.Name = "col_NabProdCena"
        Me.col_NabProdCena.ReadOnly = True
        Me.col_NabProdCena.Width = 100
        Me.col_NabProdCena.DefaultCellStyle.Format = "N2"
        Me.col_NabProdCena.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_FinVlez
        '
        Me.col_FinVlez.HeaderText = "Фин. влез"
        Me.col_FinVlez.Name = "col_FinVlez"
        Me.col_FinVlez.ReadOnly = True
        Me.col_FinVlez.Width = 100
        Me.col_FinVlez.DefaultCellStyle.Format = "N2"
        Me.col_FinVlez.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_FinIzlez
        '
        Me.col_FinIzlez.HeaderText = "Фин. излез"
        Me.col_FinIzlez.Name = "col_FinIzlez"
        Me.col_FinIzlez.ReadOnly = True
        Me.col_FinIzlez.Width = 100
        Me.col_FinIzlez.DefaultCellStyle.Format = "N2"
        Me.col_FinIzlez.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_FinSaldo
        '
        Me.col_FinSaldo.HeaderText = "Фин. салдо"
        Me.col_FinSaldo.Name = "col_FinSaldo"
        Me.col_FinSaldo.ReadOnly = True
        Me.col_FinSaldo.Width = 100
        Me.col_FinSaldo.DefaultCellStyle.Format = "N2"
        Me.col_FinSaldo.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        '
        'col_EdMera
        '
        Me.col_EdMera.HeaderText = "Ед. мера"
        Me.col_EdMera.Name = "col_EdMera"
        Me.col_EdMera.ReadOnly = True
        Me.col_EdMera.Visible = False
        '
        'txt_VkVlez
        '
        Me.txt_VkVlez.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt_VkVlez.Location = New System.Drawing.Point(300, 530)
        Me.txt_VkVlez.Name = "txt_VkVlez"
        Me.txt_VkVlez.ReadOnly = True
        Me.txt_VkVlez.Size = New System.Drawing.Size(110, 22)
        Me.txt_VkVlez.TabStop = False
        '
        'txt_VkIzlez
        '
        Me.txt_VkIzlez.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt_VkIzlez.Location = New System.Drawing.Point(420, 530)
        Me.txt_VkIzlez.Name = "txt_VkIzlez"
        Me.txt_VkIzlez.ReadOnly = True
        Me.txt_VkIzlez.Size = New System.Drawing.Size(110, 22)
        Me.txt_VkIzlez.TabStop = False
        '
        'txt_Zal
        '
        Me.txt_Zal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txt_Zal.Location = New System.Drawing.Point(540, 530)
        Me.txt_Zal.Name = "txt_Zal"
        Me.txt_Zal.ReadOnly = True
        Me.txt_Zal.Size = New System.Drawing.Size(110, 22)
        Me.txt_Zal.TabStop = False
        '
        'Mat_Materijalna_Kartica_Browse
        '
        Me.ClientSize = New System.Drawing.Size(984, 562)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.cmb_OD)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.cmb_Do)
        Me.Controls.Add(Me.btn_Osvezi)
        Me.Controls.Add(Me.btn_print)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.txt_VkVlez)
        Me.Controls.Add(Me.txt_VkIzlez)
        Me.Controls.Add(Me.txt_Zal)
        Me.Name = "Mat_Materijalna_Kartica_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Материјална картица"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_OD As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Do As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents btn_Osvezi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents col_Rbr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_TipDok As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_BrDok As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_BrFakt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Vlez As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Izlez As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Sostojba As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_Cena As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_NabProdCena As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_FinVlez As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_FinIzlez As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_FinSaldo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_EdMera As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt_VkVlez As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_VkIzlez As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Zal As Infragistics.Win.UltraWinEditors.UltraNumericEditor
End Class
