<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Financii_Kupuvaci_Par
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
        Me.cmb_Kupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_tip = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_vidplac = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_save = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_OE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_tip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_vidplac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_iznos, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'cmb_OE
        '
        Me.cmb_OE.Location = New System.Drawing.Point(140, 12)
        Me.cmb_OE.Name = "cmb_OE"
        Me.cmb_OE.Size = New System.Drawing.Size(360, 21)
        Me.cmb_OE.TabIndex = 1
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
        Me.cmb_Kupuvac.Size = New System.Drawing.Size(360, 21)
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
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 105)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel4.TabIndex = 6
        Me.UltraLabel4.Text = "Вид документ"
        '
        'cmb_tip
        '
        Me.cmb_tip.Location = New System.Drawing.Point(140, 102)
        Me.cmb_tip.Name = "cmb_tip"
        Me.cmb_tip.Size = New System.Drawing.Size(240, 21)
        Me.cmb_tip.TabIndex = 7
        Dim cmb_tip_Item0 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_tip_Item0.DataValue = "663550"
        cmb_tip_Item0.DisplayText = "Фактура"
        Dim cmb_tip_Item1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_tip_Item1.DataValue = "663660"
        cmb_tip_Item1.DisplayText = "Испратница"
        Dim cmb_tip_Item2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_tip_Item2.DataValue = "663552"
        cmb_tip_Item2.DisplayText = "Повратница од Купувач"
        Dim cmb_tip_Item3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_tip_Item3.DataValue = "663556"
        cmb_tip_Item3.DisplayText = "Месечна Фактура"
        Me.cmb_tip.Items.AddRange(New Infragistics.Win.ValueListItem() {cmb_tip_Item0, cmb_tip_Item1, cmb_tip_Item2, cmb_tip_Item3})
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(12, 135)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel5.TabIndex = 8
        Me.UltraLabel5.Text = "Опис"
        '
        't_opis
        '
        Me.t_opis.Location = New System.Drawing.Point(140, 132)
        Me.t_opis.Name = "t_opis"
        Me.t_opis.Size = New System.Drawing.Size(360, 21)
        Me.t_opis.TabIndex = 9
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Location = New System.Drawing.Point(290, 165)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(80, 21)
        Me.UltraLabel7.TabIndex = 10
        Me.UltraLabel7.Text = "Плаќање"
        '
        'cmb_vidplac
        '
        Me.cmb_vidplac.Location = New System.Drawing.Point(370, 162)
        Me.cmb_vidplac.Name = "cmb_vidplac"
        Me.cmb_vidplac.Size = New System.Drawing.Size(130, 21)
        Me.cmb_vidplac.TabIndex = 11
        Dim cmb_vidplac_Item0 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_vidplac_Item0.DataValue = "G"
        cmb_vidplac_Item0.DisplayText = "Готовина"
        Dim cmb_vidplac_Item1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_vidplac_Item1.DataValue = "Z"
        cmb_vidplac_Item1.DisplayText = "Жиро сметка"
        Dim cmb_vidplac_Item2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_vidplac_Item2.DataValue = "K"
        cmb_vidplac_Item2.DisplayText = "Картичка"
        Me.cmb_vidplac.Items.AddRange(New Infragistics.Win.ValueListItem() {cmb_vidplac_Item0, cmb_vidplac_Item1, cmb_vidplac_Item2})
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(12, 165)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel6.TabIndex = 12
        Me.UltraLabel6.Text = "Износ"
        '
        't_iznos
        '
        Me.t_iznos.Location = New System.Drawing.Point(140, 162)
        Me.t_iznos.Name = "t_iznos"
        Me.t_iznos.Size = New System.Drawing.Size(140, 21)
        Me.t_iznos.TabIndex = 13
        Me.t_iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_iznos.MaskInput = "-nnnnnnnnn.nn"
        '
        'btn_save
        '
        Me.btn_save.Location = New System.Drawing.Point(300, 210)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(100, 32)
        Me.btn_save.TabIndex = 14
        Me.btn_save.Text = "Зачувај"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(405, 210)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(100, 32)
        Me.btn_exit.TabIndex = 15
        Me.btn_exit.Text = "Излез"
        '
        'MatEX_Financii_Kupuvaci_Par
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 260)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.cmb_OE, Me.UltraLabel2, Me.cmb_Kupuvac, Me.UltraLabel3, Me.cmb_data, Me.UltraLabel4, Me.cmb_tip, Me.UltraLabel5, Me.t_opis, Me.UltraLabel7, Me.cmb_vidplac, Me.UltraLabel6, Me.t_iznos, Me.btn_save, Me.btn_exit})
        Me.Name = "MatEX_Financii_Kupuvaci_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Купувачи - уплата"
        CType(Me.t_iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_vidplac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_tip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_OE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_OE As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Kupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_tip As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_opis As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_vidplac As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_iznos As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_save As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
