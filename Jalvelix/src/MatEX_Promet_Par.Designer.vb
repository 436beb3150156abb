<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Promet_Par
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
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_OD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.cmb_Do = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_grupa = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Nacin = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_grupa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Nacin, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.cmb_ProdMesto.Size = New System.Drawing.Size(360, 21)
        Me.cmb_ProdMesto.TabIndex = 1
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 45)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel3.TabIndex = 2
        Me.UltraLabel3.Text = "Период"
        '
        'cmb_OD
        '
        Me.cmb_OD.Location = New System.Drawing.Point(140, 42)
        Me.cmb_OD.Name = "cmb_OD"
        Me.cmb_OD.Size = New System.Drawing.Size(110, 21)
        Me.cmb_OD.TabIndex = 3
        Me.cmb_OD.MaskInput = "dd.mm.yyyy"
        '
        'cmb_Do
        '
        Me.cmb_Do.Location = New System.Drawing.Point(260, 42)
        Me.cmb_Do.Name = "cmb_Do"
        Me.cmb_Do.Size = New System.Drawing.Size(110, 21)
        Me.cmb_Do.TabIndex = 4
        Me.cmb_Do.MaskInput = "dd.mm.yyyy"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 75)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel4.TabIndex = 5
        Me.UltraLabel4.Text = "Група"
        '
        'cmb_grupa
        '
        Me.cmb_grupa.Location = New System.Drawing.Point(140, 72)
        Me.cmb_grupa.Name = "cmb_grupa"
        Me.cmb_grupa.Size = New System.Drawing.Size(360, 21)
        Me.cmb_grupa.TabIndex = 6
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 105)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel2.TabIndex = 7
        Me.UltraLabel2.Text = "Начин"
        '
        'cmb_Nacin
        '
        Me.cmb_Nacin.Location = New System.Drawing.Point(140, 102)
        Me.cmb_Nacin.Name = "cmb_Nacin"
        Me.cmb_Nacin.Size = New System.Drawing.Size(240, 21)
        Me.cmb_Nacin.TabIndex = 8
        Dim cmb_Nacin_Item0 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_Nacin_Item0.DataValue = "G"
        cmb_Nacin_Item0.DisplayText = "Збирно по артикл"
        Dim cmb_Nacin_Item1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_Nacin_Item1.DataValue = "D"
        cmb_Nacin_Item1.DisplayText = "По документи"
        Me.cmb_Nacin.Items.AddRange(New Infragistics.Win.ValueListItem() {cmb_Nacin_Item0, cmb_Nacin_Item1})
        '
        'btn_Print
        '
        Me.btn_Print.Location = New System.Drawing.Point(300, 210)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(100, 32)
        Me.btn_Print.TabIndex = 9
        Me.btn_Print.Text = "Печати"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(405, 210)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(100, 32)
        Me.btn_exit.TabIndex = 10
        Me.btn_exit.Text = "Излез"
        '
        'MatEX_Promet_Par
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 260)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.cmb_ProdMesto, Me.UltraLabel3, Me.cmb_OD, Me.cmb_Do, Me.UltraLabel4, Me.cmb_grupa, Me.UltraLabel2, Me.cmb_Nacin, Me.btn_Print, Me.btn_exit})
        Me.Name = "MatEX_Promet_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Промет по артикли"
        CType(Me.cmb_Nacin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_grupa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_OD As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents cmb_Do As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_grupa As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Nacin As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents btn_Print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
