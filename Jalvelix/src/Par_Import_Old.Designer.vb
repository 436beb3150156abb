<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Par_Import_Old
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
        Me.lbl_Baza = New Infragistics.Win.Misc.UltraLabel()
        Me.lst_Tabeli = New System.Windows.Forms.CheckedListBox()
        Me.btn_Uvezi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Izlez = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(20, 16)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(200, 24)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Од база / Nga databaza:"
        '
        'lbl_Baza
        '
        Me.lbl_Baza.Location = New System.Drawing.Point(220, 16)
        Me.lbl_Baza.Name = "lbl_Baza"
        Me.lbl_Baza.Size = New System.Drawing.Size(280, 24)
        Me.lbl_Baza.TabIndex = 1
        Me.lbl_Baza.Text = ""
        '
        'lst_Tabeli
        '
        Me.lst_Tabeli.Location = New System.Drawing.Point(20, 50)
        Me.lst_Tabeli.Name = "lst_Tabeli"
        Me.lst_Tabeli.Size = New System.Drawing.Size(480, 280)
        Me.lst_Tabeli.TabIndex = 2
        Me.lst_Tabeli.CheckOnClick = True
        '
        'btn_Uvezi
        '
        Me.btn_Uvezi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Uvezi.Location = New System.Drawing.Point(230, 360)
        Me.btn_Uvezi.Name = "btn_Uvezi"
        Me.btn_Uvezi.Size = New System.Drawing.Size(130, 55)
        Me.btn_Uvezi.TabIndex = 3
        Me.btn_Uvezi.Text = "Увези"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Izlez.Location = New System.Drawing.Point(370, 360)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(130, 55)
        Me.btn_Izlez.TabIndex = 4
        Me.btn_Izlez.Text = "Излез"
        '
        'Par_Import_Old
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 440)
        Me.Controls.Add(Me.btn_Izlez)
        Me.Controls.Add(Me.btn_Uvezi)
        Me.Controls.Add(Me.lst_Tabeli)
        Me.Controls.Add(Me.lbl_Baza)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Par_Import_Old"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Увоз Стари Податоци / Import i të Dhënave të Vjetra"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Baza As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lst_Tabeli As System.Windows.Forms.CheckedListBox
    Friend WithEvents btn_Uvezi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Izlez As Infragistics.Win.Misc.UltraButton
End Class
