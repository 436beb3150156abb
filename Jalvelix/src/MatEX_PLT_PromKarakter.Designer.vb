<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_PLT_PromKarakter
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
        Me.lbl_Dok = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_Dob = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_Faktura = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_Vred = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_Tip = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Dok = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Dob = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Faktura = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Vred = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_lloj_Dokumenti = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'lbl_Dok
        '
        Me.lbl_Dok.Location = New System.Drawing.Point(12, 15)
        Me.lbl_Dok.Name = "lbl_Dok"
        Me.lbl_Dok.Size = New System.Drawing.Size(180, 20)
        Me.lbl_Dok.Text = "Документ"
        '
        'lbl_Dob
        '
        Me.lbl_Dob.Location = New System.Drawing.Point(12, 45)
        Me.lbl_Dob.Name = "lbl_Dob"
        Me.lbl_Dob.Size = New System.Drawing.Size(180, 20)
        Me.lbl_Dob.Text = "Добавувач"
        '
        'lbl_Faktura
        '
        Me.lbl_Faktura.Location = New System.Drawing.Point(12, 75)
        Me.lbl_Faktura.Name = "lbl_Faktura"
        Me.lbl_Faktura.Size = New System.Drawing.Size(180, 20)
        Me.lbl_Faktura.Text = "Фактура"
        '
        'lbl_Vred
        '
        Me.lbl_Vred.Location = New System.Drawing.Point(12, 105)
        Me.lbl_Vred.Name = "lbl_Vred"
        Me.lbl_Vred.Size = New System.Drawing.Size(180, 20)
        Me.lbl_Vred.Text = "Набавна / продажна вредност"
        '
        'lbl_Tip
        '
        Me.lbl_Tip.Location = New System.Drawing.Point(12, 135)
        Me.lbl_Tip.Name = "lbl_Tip"
        Me.lbl_Tip.Size = New System.Drawing.Size(180, 20)
        Me.lbl_Tip.Text = "Нов вид на документ"
        '
        'txt_Dok
        '
        Me.txt_Dok.Location = New System.Drawing.Point(200, 15)
        Me.txt_Dok.Name = "txt_Dok"
        Me.txt_Dok.Size = New System.Drawing.Size(360, 20)
        '
        'txt_Dob
        '
        Me.txt_Dob.Location = New System.Drawing.Point(200, 45)
        Me.txt_Dob.Name = "txt_Dob"
        Me.txt_Dob.Size = New System.Drawing.Size(360, 20)
        '
        'txt_Faktura
        '
        Me.txt_Faktura.Location = New System.Drawing.Point(200, 75)
        Me.txt_Faktura.Name = "txt_Faktura"
        Me.txt_Faktura.Size = New System.Drawing.Size(360, 20)
        '
        'txt_Vred
        '
        Me.txt_Vred.Location = New System.Drawing.Point(200, 105)
        Me.txt_Vred.Name = "txt_Vred"
        Me.txt_Vred.Size = New System.Drawing.Size(360, 20)
        '
        'cmb_lloj_Dokumenti
        '
        Me.cmb_lloj_Dokumenti.Location = New System.Drawing.Point(200, 132)
        Me.cmb_lloj_Dokumenti.Name = "cmb_lloj_Dokumenti"
        Me.cmb_lloj_Dokumenti.Size = New System.Drawing.Size(360, 22)
        Me.cmb_lloj_Dokumenti.TabIndex = 9
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        ValueListItem1.DataValue = "663001"
        ValueListItem1.DisplayText = "663001 - Калкулација"
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        ValueListItem2.DataValue = "663010"
        ValueListItem2.DisplayText = "663010 - Прием од организациона единица"
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        ValueListItem3.DataValue = "663020"
        ValueListItem3.DisplayText = "663020 - Сторно калкулација"
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        ValueListItem4.DataValue = "663130"
        ValueListItem4.DisplayText = "663130 - Кантарска белешка"
        Me.cmb_lloj_Dokumenti.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4})
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(340, 170)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(105, 30)
        Me.btn_Snimi.TabIndex = 10
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_otkazi
        '
        Me.btn_otkazi.Location = New System.Drawing.Point(455, 170)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.Size = New System.Drawing.Size(105, 30)
        Me.btn_otkazi.TabIndex = 11
        Me.btn_otkazi.Text = "Откажи"
        '
        'MatEX_PLT_PromKarakter
        '
        Me.ClientSize = New System.Drawing.Size(574, 212)
        Me.Controls.Add(Me.lbl_Dok)
        Me.Controls.Add(Me.lbl_Dob)
        Me.Controls.Add(Me.lbl_Faktura)
        Me.Controls.Add(Me.lbl_Vred)
        Me.Controls.Add(Me.lbl_Tip)
        Me.Controls.Add(Me.txt_Dok)
        Me.Controls.Add(Me.txt_Dob)
        Me.Controls.Add(Me.txt_Faktura)
        Me.Controls.Add(Me.txt_Vred)
        Me.Controls.Add(Me.cmb_lloj_Dokumenti)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.btn_otkazi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MatEX_PLT_PromKarakter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Промени карактер на документ"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbl_Dok As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Dob As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Faktura As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Vred As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Tip As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Dok As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Dob As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Faktura As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Vred As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_lloj_Dokumenti As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
End Class
