<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Obvelix_Opomena_Par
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
        Me.cmb_Zgrada = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_DatumDo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_DoPari = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Vid = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_Zgrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DatumDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_DoPari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Vid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Објект"
        '
        'cmb_Zgrada
        '
        Me.cmb_Zgrada.Location = New System.Drawing.Point(140, 12)
        Me.cmb_Zgrada.Name = "cmb_Zgrada"
        Me.cmb_Zgrada.Size = New System.Drawing.Size(360, 21)
        Me.cmb_Zgrada.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 45)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Долг до датум"
        '
        'cmb_DatumDo
        '
        Me.cmb_DatumDo.Location = New System.Drawing.Point(140, 42)
        Me.cmb_DatumDo.Name = "cmb_DatumDo"
        Me.cmb_DatumDo.Size = New System.Drawing.Size(120, 21)
        Me.cmb_DatumDo.TabIndex = 3
        Me.cmb_DatumDo.MaskInput = "dd.mm.yyyy"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 75)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel3.TabIndex = 4
        Me.UltraLabel3.Text = "Долг поголем од"
        '
        't_DoPari
        '
        Me.t_DoPari.Location = New System.Drawing.Point(140, 72)
        Me.t_DoPari.Name = "t_DoPari"
        Me.t_DoPari.Size = New System.Drawing.Size(120, 21)
        Me.t_DoPari.TabIndex = 5
        Me.t_DoPari.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_DoPari.MaskInput = "-nnnnnnnnn.nn"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 105)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel4.TabIndex = 6
        Me.UltraLabel4.Text = "Опомена"
        '
        'cmb_Vid
        '
        Me.cmb_Vid.Location = New System.Drawing.Point(140, 102)
        Me.cmb_Vid.Name = "cmb_Vid"
        Me.cmb_Vid.Size = New System.Drawing.Size(240, 21)
        Me.cmb_Vid.TabIndex = 7
        Dim cmb_Vid_Item0 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_Vid_Item0.DataValue = "O"
        cmb_Vid_Item0.DisplayText = "Опомена"
        Dim cmb_Vid_Item1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_Vid_Item1.DataValue = "A"
        cmb_Vid_Item1.DisplayText = "Опомена пред адвокат"
        Dim cmb_Vid_Item2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        cmb_Vid_Item2.DataValue = "M"
        cmb_Vid_Item2.DisplayText = "Опомена МК/SQ"
        Me.cmb_Vid.Items.AddRange(New Infragistics.Win.ValueListItem() {cmb_Vid_Item0, cmb_Vid_Item1, cmb_Vid_Item2})
        '
        'btn_Print
        '
        Me.btn_Print.Location = New System.Drawing.Point(300, 210)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(100, 32)
        Me.btn_Print.TabIndex = 8
        Me.btn_Print.Text = "Печати"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(405, 210)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(100, 32)
        Me.btn_exit.TabIndex = 9
        Me.btn_exit.Text = "Излез"
        '
        'MatEX_Obvelix_Opomena_Par
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 260)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.cmb_Zgrada, Me.UltraLabel2, Me.cmb_DatumDo, Me.UltraLabel3, Me.t_DoPari, Me.UltraLabel4, Me.cmb_Vid, Me.btn_Print, Me.btn_exit})
        Me.Name = "MatEX_Obvelix_Opomena_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ObveLix - Опомени"
        CType(Me.cmb_Vid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_DoPari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DatumDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Zgrada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Zgrada As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_DatumDo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_DoPari As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Vid As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents btn_Print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
