<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Kalk_m2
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
        Me.t_Dolzina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Sirina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Parcinja = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_ok = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        CType(Me.t_Dolzina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Sirina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Parcinja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Должина (m)"
        '
        't_Dolzina
        '
        Me.t_Dolzina.Location = New System.Drawing.Point(140, 12)
        Me.t_Dolzina.Name = "t_Dolzina"
        Me.t_Dolzina.Size = New System.Drawing.Size(120, 21)
        Me.t_Dolzina.TabIndex = 1
        Me.t_Dolzina.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_Dolzina.MaskInput = "-nnnnnnnnn.nn"
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 45)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Ширина (m)"
        '
        't_Sirina
        '
        Me.t_Sirina.Location = New System.Drawing.Point(140, 42)
        Me.t_Sirina.Name = "t_Sirina"
        Me.t_Sirina.Size = New System.Drawing.Size(120, 21)
        Me.t_Sirina.TabIndex = 3
        Me.t_Sirina.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_Sirina.MaskInput = "-nnnnnnnnn.nn"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 75)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel3.TabIndex = 4
        Me.UltraLabel3.Text = "Парчиња"
        '
        't_Parcinja
        '
        Me.t_Parcinja.Location = New System.Drawing.Point(140, 72)
        Me.t_Parcinja.Name = "t_Parcinja"
        Me.t_Parcinja.Size = New System.Drawing.Size(120, 21)
        Me.t_Parcinja.TabIndex = 5
        Me.t_Parcinja.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_Parcinja.MaskInput = "-nnnnnnnnn.nn"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 105)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel4.TabIndex = 6
        Me.UltraLabel4.Text = "Вкупно m2"
        '
        't_Vkupno
        '
        Me.t_Vkupno.Location = New System.Drawing.Point(140, 102)
        Me.t_Vkupno.Name = "t_Vkupno"
        Me.t_Vkupno.Size = New System.Drawing.Size(120, 21)
        Me.t_Vkupno.TabIndex = 7
        Me.t_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.t_Vkupno.MaskInput = "-nnnnnnnnn.nn"
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(130, 175)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(100, 32)
        Me.btn_ok.TabIndex = 8
        Me.btn_ok.Text = "Прифати"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(240, 175)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(100, 32)
        Me.btn_exit.TabIndex = 9
        Me.btn_exit.Text = "Откажи"
        '
        'Mat_Kalk_m2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 230)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.t_Dolzina, Me.UltraLabel2, Me.t_Sirina, Me.UltraLabel3, Me.t_Parcinja, Me.UltraLabel4, Me.t_Vkupno, Me.btn_ok, Me.btn_exit})
        Me.Name = "Mat_Kalk_m2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Пресметка на површина (m2)"
        CType(Me.t_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Parcinja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Sirina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Dolzina, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Dolzina As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Sirina As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Parcinja As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Vkupno As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_ok As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
