<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX__Tovarni_List_Par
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
        Me.cmb_OE = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_brdok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Klient = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_brfak = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Trans = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_regtab = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.d_utovar = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.d_istovar = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_mesto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_zabel = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_prevzema = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.DG = New System.Windows.Forms.DataGridView()
        Me.DG_Col0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG_Col4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_save = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_OE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Klient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Trans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_utovar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d_istovar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(110, 21)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Орг. единица"
        '
        'cmb_OE
        '
        Me.cmb_OE.Location = New System.Drawing.Point(125, 12)
        Me.cmb_OE.Name = "cmb_OE"
        Me.cmb_OE.Size = New System.Drawing.Size(250, 21)
        Me.cmb_OE.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(390, 15)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(80, 21)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Број"
        '
        't_brdok
        '
        Me.t_brdok.Location = New System.Drawing.Point(470, 12)
        Me.t_brdok.Name = "t_brdok"
        Me.t_brdok.Size = New System.Drawing.Size(90, 21)
        Me.t_brdok.TabIndex = 3
        Me.t_brdok.MaskInput = "nnnnnnnnn"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 45)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(110, 21)
        Me.UltraLabel3.TabIndex = 4
        Me.UltraLabel3.Text = "Купувач"
        '
        'cmb_Klient
        '
        Me.cmb_Klient.Location = New System.Drawing.Point(125, 42)
        Me.cmb_Klient.Name = "cmb_Klient"
        Me.cmb_Klient.Size = New System.Drawing.Size(250, 21)
        Me.cmb_Klient.TabIndex = 5
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(390, 45)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(80, 21)
        Me.UltraLabel4.TabIndex = 6
        Me.UltraLabel4.Text = "Фактура"
        '
        't_brfak
        '
        Me.t_brfak.Location = New System.Drawing.Point(470, 42)
        Me.t_brfak.Name = "t_brfak"
        Me.t_brfak.Size = New System.Drawing.Size(150, 21)
        Me.t_brfak.TabIndex = 7
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(12, 75)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(110, 21)
        Me.UltraLabel5.TabIndex = 8
        Me.UltraLabel5.Text = "Превозник"
        '
        'cmb_Trans
        '
        Me.cmb_Trans.Location = New System.Drawing.Point(125, 72)
        Me.cmb_Trans.Name = "cmb_Trans"
        Me.cmb_Trans.Size = New System.Drawing.Size(250, 21)
        Me.cmb_Trans.TabIndex = 9
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(390, 75)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(80, 21)
        Me.UltraLabel6.TabIndex = 10
        Me.UltraLabel6.Text = "Рег. таблица"
        '
        't_regtab
        '
        Me.t_regtab.Location = New System.Drawing.Point(470, 72)
        Me.t_regtab.Name = "t_regtab"
        Me.t_regtab.Size = New System.Drawing.Size(150, 21)
        Me.t_regtab.TabIndex = 11
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Location = New System.Drawing.Point(12, 105)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(110, 21)
        Me.UltraLabel7.TabIndex = 12
        Me.UltraLabel7.Text = "Утовар"
        '
        'd_utovar
        '
        Me.d_utovar.Location = New System.Drawing.Point(125, 102)
        Me.d_utovar.Name = "d_utovar"
        Me.d_utovar.Size = New System.Drawing.Size(110, 21)
        Me.d_utovar.TabIndex = 13
        Me.d_utovar.MaskInput = "dd.mm.yyyy"
        '
        'UltraLabel8
        '
        Me.UltraLabel8.Location = New System.Drawing.Point(250, 105)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(70, 21)
        Me.UltraLabel8.TabIndex = 14
        Me.UltraLabel8.Text = "Истовар"
        '
        'd_istovar
        '
        Me.d_istovar.Location = New System.Drawing.Point(320, 102)
        Me.d_istovar.Name = "d_istovar"
        Me.d_istovar.Size = New System.Drawing.Size(110, 21)
        Me.d_istovar.TabIndex = 15
        Me.d_istovar.MaskInput = "dd.mm.yyyy"
        '
        'UltraLabel9
        '
        Me.UltraLabel9.Location = New System.Drawing.Point(440, 105)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(90, 21)
        Me.UltraLabel9.TabIndex = 16
        Me.UltraLabel9.Text = "Место истовар"
        '
        't_mesto
        '
        Me.t_mesto.Location = New System.Drawing.Point(530, 102)
        Me.t_mesto.Name = "t_mesto"
        Me.t_mesto.Size = New System.Drawing.Size(210, 21)
        Me.t_mesto.TabIndex = 17
        '
        'UltraLabel10
        '
        Me.UltraLabel10.Location = New System.Drawing.Point(12, 135)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(110, 21)
        Me.UltraLabel10.TabIndex = 18
        Me.UltraLabel10.Text = "Забелешка"
        '
        't_zabel
        '
        Me.t_zabel.Location = New System.Drawing.Point(125, 132)
        Me.t_zabel.Name = "t_zabel"
        Me.t_zabel.Size = New System.Drawing.Size(250, 21)
        Me.t_zabel.TabIndex = 19
        '
        'UltraLabel11
        '
        Me.UltraLabel11.Location = New System.Drawing.Point(390, 135)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(80, 21)
        Me.UltraLabel11.TabIndex = 20
        Me.UltraLabel11.Text = "Превзема"
        '
        't_prevzema
        '
        Me.t_prevzema.Location = New System.Drawing.Point(470, 132)
        Me.t_prevzema.Name = "t_prevzema"
        Me.t_prevzema.Size = New System.Drawing.Size(270, 21)
        Me.t_prevzema.TabIndex = 21
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = True
        Me.DG.AllowUserToDeleteRows = True
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DG_Col0, Me.DG_Col1, Me.DG_Col2, Me.DG_Col3, Me.DG_Col4})
        Me.DG.ReadOnly = False
        Me.DG.RowHeadersVisible = False
        Me.DG.Location = New System.Drawing.Point(12, 165)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(728, 330)
        Me.DG.TabIndex = 22
        Me.DG_Col0.HeaderText = "Артикл"
        Me.DG_Col0.Name = "DG_Col0"
        Me.DG_Col0.Width = 330
        Me.DG_Col1.HeaderText = "Количина"
        Me.DG_Col1.Name = "DG_Col1"
        Me.DG_Col1.Width = 110
        Me.DG_Col2.HeaderText = "Бруто"
        Me.DG_Col2.Name = "DG_Col2"
        Me.DG_Col2.Width = 110
        Me.DG_Col3.HeaderText = "Зафатнина"
        Me.DG_Col3.Name = "DG_Col3"
        Me.DG_Col3.Width = 110
        Me.DG_Col4.HeaderText = "Шифра"
        Me.DG_Col4.Name = "DG_Col4"
        Me.DG_Col4.Width = 10
        Me.DG_Col4.Visible = False
        '
        'btn_save
        '
        Me.btn_save.Location = New System.Drawing.Point(520, 510)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(105, 35)
        Me.btn_save.TabIndex = 23
        Me.btn_save.Text = "Зачувај"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(635, 510)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(105, 35)
        Me.btn_exit.TabIndex = 24
        Me.btn_exit.Text = "Излез"
        '
        'MatEX__Tovarni_List_Par
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 560)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.cmb_OE, Me.UltraLabel2, Me.t_brdok, Me.UltraLabel3, Me.cmb_Klient, Me.UltraLabel4, Me.t_brfak, Me.UltraLabel5, Me.cmb_Trans, Me.UltraLabel6, Me.t_regtab, Me.UltraLabel7, Me.d_utovar, Me.UltraLabel8, Me.d_istovar, Me.UltraLabel9, Me.t_mesto, Me.UltraLabel10, Me.t_zabel, Me.UltraLabel11, Me.t_prevzema, Me.DG, Me.btn_save, Me.btn_exit})
        Me.Name = "MatEX__Tovarni_List_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Товарен лист"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_istovar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d_utovar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Trans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Klient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_OE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_OE As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_brdok As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Klient As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_brfak As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Trans As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_regtab As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents d_utovar As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents d_istovar As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_mesto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_zabel As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_prevzema As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents DG_Col0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_Col4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_save As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
