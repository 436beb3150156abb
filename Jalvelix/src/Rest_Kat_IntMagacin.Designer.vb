<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rest_Kat_IntMagacin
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
        Me.DG = New EnterAsTabDataGridView()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Brishi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(12, 12)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(676, 400)
        Me.DG.TabIndex = 0
        Me.DG.AllowUserToAddRows = True
        '
        'btn_Snimi
        '
        Me.btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Snimi.Location = New System.Drawing.Point(270, 428)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(130, 55)
        Me.btn_Snimi.TabIndex = 1
        Me.btn_Snimi.Text = "Сними"
        '
        'btn_Brishi
        '
        Me.btn_Brishi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Brishi.Location = New System.Drawing.Point(410, 428)
        Me.btn_Brishi.Name = "btn_Brishi"
        Me.btn_Brishi.Size = New System.Drawing.Size(130, 55)
        Me.btn_Brishi.TabIndex = 2
        Me.btn_Brishi.Text = "Избриши"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Izlez.Location = New System.Drawing.Point(558, 428)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(130, 55)
        Me.btn_Izlez.TabIndex = 3
        Me.btn_Izlez.Text = "Излез"
        '
        'Rest_Kat_IntMagacin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 500)
        Me.Controls.Add(Me.btn_Izlez)
        Me.Controls.Add(Me.btn_Brishi)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.DG)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Rest_Kat_IntMagacin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Внатрешни Магацини / Magazinat e Brendshme"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG As EnterAsTabDataGridView
    Friend WithEvents btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Brishi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Izlez As Infragistics.Win.Misc.UltraButton
End Class
