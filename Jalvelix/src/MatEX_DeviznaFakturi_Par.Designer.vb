<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_DeviznaFakturi_Par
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
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Kupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_brdok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_BrFakt = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Valuta = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_kurs = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Valuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kurs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Орг. единица"
        '
        'cmb_ProdMesto
        '
        Me.cmb_ProdMesto.Location = New System.Drawing.Point(140, 12)
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        Me.cmb_ProdMesto.Size = New System.Drawing.Size(380, 21)
        Me.cmb_ProdMesto.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 45)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Купувач"
        '
        'cmb_Kupuvac
        '
        Me.cmb_Kupuvac.Location = New System.Drawing.Point(140, 42)
        Me.cmb_Kupuvac.Name = "cmb_Kupuvac"
        Me.cmb_Kupuvac.Size = New System.Drawing.Size(380, 21)
        Me.cmb_Kupuvac.TabIndex = 3
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 75)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel3.TabIndex = 4
        Me.UltraLabel3.Text = "Датум"
        '
        'cmb_data
        '
        Me.cmb_data.Location = New System.Drawing.Point(140, 72)
        Me.cmb_data.Name = "cmb_data"
        Me.cmb_data.Size = New System.Drawing.Size(120, 21)
        Me.cmb_data.TabIndex = 5
        Me.cmb_data.MaskInput = "dd.mm.yyyy"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(280, 75)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(60, 21)
        Me.UltraLabel4.TabIndex = 6
        Me.UltraLabel4.Text = "Број"
        '
        'txt_brdok
        '
        Me.txt_brdok.Location = New System.Drawing.Point(340, 72)
        Me.txt_brdok.Name = "txt_brdok"
        Me.txt_brdok.Size = New System.Drawing.Size(80, 21)
        Me.txt_brdok.TabIndex = 7
        Me.txt_brdok.MaskInput = "nnnnnnnnn"
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(12, 105)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel5.TabIndex = 8
        Me.UltraLabel5.Text = "Фактура бр."
        '
        'txt_BrFakt
        '
        Me.txt_BrFakt.Location = New System.Drawing.Point(140, 102)
        Me.txt_BrFakt.Name = "txt_BrFakt"
        Me.txt_BrFakt.Size = New System.Drawing.Size(200, 21)
        Me.txt_BrFakt.TabIndex = 9
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(12, 135)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel6.TabIndex = 10
        Me.UltraLabel6.Text = "Валута"
        '
        'cmb_Valuta
        '
        Me.cmb_Valuta.Location = New System.Drawing.Point(140, 132)
        Me.cmb_Valuta.Name = "cmb_Valuta"
        Me.cmb_Valuta.Size = New System.Drawing.Size(100, 21)
        Me.cmb_Valuta.TabIndex = 11
        Dim cmb_Valuta_Item0 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_Valuta_Item0.DataValue = "EUR"
        cmb_Valuta_Item0.DisplayText = "EUR"
        Dim cmb_Valuta_Item1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_Valuta_Item1.DataValue = "USD"
        cmb_Valuta_Item1.DisplayText = "USD"
        Dim cmb_Valuta_Item2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_Valuta_Item2.DataValue = "CHF"
        cmb_Valuta_Item2.DisplayText = "CHF"
        Dim cmb_Valuta_Item3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_Valuta_Item3.DataValue = "GBP"
        cmb_Valuta_Item3.DisplayText = "GBP"
        Me.cmb_Valuta.Items.AddRange(New Infragistics.Win.ValueListItem() {cmb_Valuta_Item0, cmb_Valuta_Item1, cmb_Valuta_Item2, cmb_Valuta_Item3})
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Location = New System.Drawing.Point(260, 135)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(60, 21)
        Me.UltraLabel7.TabIndex = 12
        Me.UltraLabel7.Text = "Курс"
        '
        'txt_kurs
        '
        Me.txt_kurs.Location = New System.Drawing.Point(320, 132)
        Me.txt_kurs.Name = "txt_kurs"
        Me.txt_kurs.Size = New System.Drawing.Size(100, 21)
        Me.txt_kurs.TabIndex = 13
        Me.txt_kurs.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_kurs.MaskInput = "-nnnnnnnnn.nn"
        '
        'UltraLabel8
        '
        Me.UltraLabel8.Location = New System.Drawing.Point(12, 165)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel8.TabIndex = 14
        Me.UltraLabel8.Text = "Опис"
        '
        'txt_Opis
        '
        Me.txt_Opis.Location = New System.Drawing.Point(140, 162)
        Me.txt_Opis.Name = "txt_Opis"
        Me.txt_Opis.Size = New System.Drawing.Size(380, 21)
        Me.txt_Opis.TabIndex = 15
        '
        'btn_prodolzi
        '
        Me.btn_prodolzi.Location = New System.Drawing.Point(310, 280)
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.Size = New System.Drawing.Size(100, 32)
        Me.btn_prodolzi.TabIndex = 16
        Me.btn_prodolzi.Text = "Продолжи"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(420, 280)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(100, 32)
        Me.btn_exit.TabIndex = 17
        Me.btn_exit.Text = "Излез"
        '
        'MatEX_DeviznaFakturi_Par
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 330)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.cmb_ProdMesto, Me.UltraLabel2, Me.cmb_Kupuvac, Me.UltraLabel3, Me.cmb_data, Me.UltraLabel4, Me.txt_brdok, Me.UltraLabel5, Me.txt_BrFakt, Me.UltraLabel6, Me.cmb_Valuta, Me.UltraLabel7, Me.txt_kurs, Me.UltraLabel8, Me.txt_Opis, Me.btn_prodolzi, Me.btn_exit})
        Me.Name = "MatEX_DeviznaFakturi_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Девизна фактура"
        CType(Me.txt_kurs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Valuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Kupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_brdok As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_BrFakt As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Valuta As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_kurs As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Opis As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
