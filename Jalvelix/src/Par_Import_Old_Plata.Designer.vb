<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Par_Import_Old_Plata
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
        Me.cmb_Od = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Vo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.btn_Uvezi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_Od, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Vo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(20, 24)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(150, 24)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Од фирма"
        '
        'cmb_Od
        '
        Me.cmb_Od.Location = New System.Drawing.Point(180, 22)
        Me.cmb_Od.Name = "cmb_Od"
        Me.cmb_Od.Size = New System.Drawing.Size(390, 25)
        Me.cmb_Od.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(20, 64)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(150, 24)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Во фирма"
        '
        'cmb_Vo
        '
        Me.cmb_Vo.Location = New System.Drawing.Point(180, 62)
        Me.cmb_Vo.Name = "cmb_Vo"
        Me.cmb_Vo.Size = New System.Drawing.Size(390, 25)
        Me.cmb_Vo.TabIndex = 3
        '
        'btn_Uvezi
        '
        Me.btn_Uvezi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Uvezi.Location = New System.Drawing.Point(300, 160)
        Me.btn_Uvezi.Name = "btn_Uvezi"
        Me.btn_Uvezi.Size = New System.Drawing.Size(130, 55)
        Me.btn_Uvezi.TabIndex = 4
        Me.btn_Uvezi.Text = "Увези"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Izlez.Location = New System.Drawing.Point(440, 160)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(130, 55)
        Me.btn_Izlez.TabIndex = 5
        Me.btn_Izlez.Text = "Излез"
        '
        'Par_Import_Old_Plata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 250)
        Me.Controls.Add(Me.btn_Izlez)
        Me.Controls.Add(Me.btn_Uvezi)
        Me.Controls.Add(Me.cmb_Vo)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.cmb_Od)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Par_Import_Old_Plata"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Увоз Стари Податоци Плата / Import i Pagave të Vjetra"
        CType(Me.cmb_Od, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Vo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Od As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Vo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btn_Uvezi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Izlez As Infragistics.Win.Misc.UltraButton
End Class
