<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_PLT_Par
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
        Me.cmb_lloj_Dokumenti = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Dobavuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_fakturabr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_rokplacanje = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.chk_DobDDV = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chk_Plateno = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.cmb_datumPLateno = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.btn_stavki = New Infragistics.Win.Misc.UltraButton()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(130, 20)
        Me.UltraLabel1.Text = "Вид на документ"
        '
        'cmb_lloj_Dokumenti
        '
        Me.cmb_lloj_Dokumenti.Location = New System.Drawing.Point(150, 12)
        Me.cmb_lloj_Dokumenti.Name = "cmb_lloj_Dokumenti"
        Me.cmb_lloj_Dokumenti.Size = New System.Drawing.Size(330, 22)
        Me.cmb_lloj_Dokumenti.TabIndex = 0
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        ValueListItem1.DataValue = "663001"
        ValueListItem1.DisplayText = "663001 - Калкулација"
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        ValueListItem2.DataValue = "663201"
        ValueListItem2.DisplayText = "663201 - Повратница до добавувач"
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        ValueListItem3.DataValue = "663010"
        ValueListItem3.DisplayText = "663010 - Прием од организациона единица"
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        ValueListItem4.DataValue = "663020"
        ValueListItem4.DisplayText = "663020 - Сторно калкулација"
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        ValueListItem5.DataValue = "663130"
        ValueListItem5.DisplayText = "663130 - Кантарска белешка"
        Me.cmb_lloj_Dokumenti.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5})
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 45)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(130, 20)
        Me.UltraLabel2.Text = "Продажно место"
        '
        'cmb_ProdMesto
        '
        Me.cmb_ProdMesto.Location = New System.Drawing.Point(150, 42)
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        Me.cmb_ProdMesto.Size = New System.Drawing.Size(330, 22)
        Me.cmb_ProdMesto.TabIndex = 1
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 75)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(130, 20)
        Me.UltraLabel3.Text = "Добавувач"
        '
        'cmb_Dobavuvac
        '
        Me.cmb_Dobavuvac.Location = New System.Drawing.Point(150, 72)
        Me.cmb_Dobavuvac.Name = "cmb_Dobavuvac"
        Me.cmb_Dobavuvac.Size = New System.Drawing.Size(330, 22)
        Me.cmb_Dobavuvac.TabIndex = 2
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 105)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(130, 20)
        Me.UltraLabel4.Text = "Фактура број"
        '
        'txt_fakturabr
        '
        Me.txt_fakturabr.Location = New System.Drawing.Point(150, 102)
        Me.txt_fakturabr.Name = "txt_fakturabr"
        Me.txt_fakturabr.Size = New System.Drawing.Size(150, 22)
        Me.txt_fakturabr.TabIndex = 3
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(12, 135)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(130, 20)
        Me.UltraLabel5.Text = "Датум"
        '
        'cmb_data
        '
        Me.cmb_data.Location = New System.Drawing.Point(150, 132)
        Me.cmb_data.Name = "cmb_data"
        Me.cmb_data.Size = New System.Drawing.Size(150, 22)
        Me.cmb_data.TabIndex = 4
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(12, 165)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(130, 20)
        Me.UltraLabel6.Text = "Рок (денови)"
        '
        'txt_rokplacanje
        '
        Me.txt_rokplacanje.Location = New System.Drawing.Point(150, 162)
        Me.txt_rokplacanje.Name = "txt_rokplacanje"
        Me.txt_rokplacanje.Size = New System.Drawing.Size(150, 22)
        Me.txt_rokplacanje.TabIndex = 5
        '
        'chk_DobDDV
        '
        Me.chk_DobDDV.Location = New System.Drawing.Point(150, 192)
        Me.chk_DobDDV.Name = "chk_DobDDV"
        Me.chk_DobDDV.Size = New System.Drawing.Size(150, 22)
        Me.chk_DobDDV.TabIndex = 6
        Me.chk_DobDDV.Text = "Добавувач во ДДВ"
        '
        'chk_Plateno
        '
        Me.chk_Plateno.Location = New System.Drawing.Point(150, 222)
        Me.chk_Plateno.Name = "chk_Plateno"
        Me.chk_Plateno.Size = New System.Drawing.Size(150, 22)
        Me.chk_Plateno.TabIndex = 7
        Me.chk_Plateno.Text = "Платено"
        '
        'cmb_datumPLateno
        '
        Me.cmb_datumPLateno.Location = New System.Drawing.Point(320, 222)
        Me.cmb_datumPLateno.Name = "cmb_datumPLateno"
        Me.cmb_datumPLateno.Size = New System.Drawing.Size(150, 22)
        Me.cmb_datumPLateno.TabIndex = 8
        '
        'btn_stavki
        '
        Me.btn_stavki.Location = New System.Drawing.Point(250, 260)
        Me.btn_stavki.Name = "btn_stavki"
        Me.btn_stavki.Size = New System.Drawing.Size(105, 30)
        Me.btn_stavki.TabIndex = 9
        Me.btn_stavki.Text = "Ставки"
        '
        'btn_otkazi
        '
        Me.btn_otkazi.Location = New System.Drawing.Point(365, 260)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.Size = New System.Drawing.Size(105, 30)
        Me.btn_otkazi.TabIndex = 10
        Me.btn_otkazi.Text = "Откажи"
        '
        'MatEX_PLT_Par
        '
        Me.ClientSize = New System.Drawing.Size(484, 302)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.cmb_lloj_Dokumenti)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.cmb_ProdMesto)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.cmb_Dobavuvac)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.txt_fakturabr)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.cmb_data)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.txt_rokplacanje)
        Me.Controls.Add(Me.chk_DobDDV)
        Me.Controls.Add(Me.chk_Plateno)
        Me.Controls.Add(Me.cmb_datumPLateno)
        Me.Controls.Add(Me.btn_stavki)
        Me.Controls.Add(Me.btn_otkazi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MatEX_PLT_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Калкулација"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_lloj_Dokumenti As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Dobavuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_fakturabr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_rokplacanje As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents chk_DobDDV As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chk_Plateno As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents cmb_datumPLateno As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents btn_stavki As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
End Class
