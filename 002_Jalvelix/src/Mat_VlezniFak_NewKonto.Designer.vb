<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_VlezniFak_NewKonto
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
        Me.t_Konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_save = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(100, 21)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Конто"
        '
        't_Konto
        '
        Me.t_Konto.Location = New System.Drawing.Point(115, 12)
        Me.t_Konto.Name = "t_Konto"
        Me.t_Konto.Size = New System.Drawing.Size(120, 21)
        Me.t_Konto.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 45)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(100, 21)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Назив"
        '
        't_Emri
        '
        Me.t_Emri.Location = New System.Drawing.Point(115, 42)
        Me.t_Emri.Name = "t_Emri"
        Me.t_Emri.Size = New System.Drawing.Size(330, 21)
        Me.t_Emri.TabIndex = 3
        '
        'btn_save
        '
        Me.btn_save.Location = New System.Drawing.Point(235, 115)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(100, 32)
        Me.btn_save.TabIndex = 4
        Me.btn_save.Text = "Зачувај"
        '
        'btn_exit
        '
        Me.btn_exit.Location = New System.Drawing.Point(345, 115)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(100, 32)
        Me.btn_exit.TabIndex = 5
        Me.btn_exit.Text = "Излез"
        '
        'Mat_VlezniFak_NewKonto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 170)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.UltraLabel1, Me.t_Konto, Me.UltraLabel2, Me.t_Emri, Me.btn_save, Me.btn_exit})
        Me.Name = "Mat_VlezniFak_NewKonto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Нова аналитичка сметка"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Konto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btn_save As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
End Class
