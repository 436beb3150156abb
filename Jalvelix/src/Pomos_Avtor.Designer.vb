<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pomos_Avtor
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
        Me.lbl_Programa = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_Tip = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_Firma = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_Baza = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_Zatvori = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(20, 24)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(150, 24)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Програма"
        '
        'lbl_Programa
        '
        Me.lbl_Programa.Location = New System.Drawing.Point(180, 24)
        Me.lbl_Programa.Name = "lbl_Programa"
        Me.lbl_Programa.Size = New System.Drawing.Size(360, 24)
        Me.lbl_Programa.TabIndex = 1
        Me.lbl_Programa.Text = ""
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(20, 60)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(150, 24)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Верзија / Лиценца"
        '
        'lbl_Tip
        '
        Me.lbl_Tip.Location = New System.Drawing.Point(180, 60)
        Me.lbl_Tip.Name = "lbl_Tip"
        Me.lbl_Tip.Size = New System.Drawing.Size(360, 24)
        Me.lbl_Tip.TabIndex = 3
        Me.lbl_Tip.Text = ""
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(20, 96)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(150, 24)
        Me.UltraLabel3.TabIndex = 4
        Me.UltraLabel3.Text = "Фирма"
        '
        'lbl_Firma
        '
        Me.lbl_Firma.Location = New System.Drawing.Point(180, 96)
        Me.lbl_Firma.Name = "lbl_Firma"
        Me.lbl_Firma.Size = New System.Drawing.Size(360, 24)
        Me.lbl_Firma.TabIndex = 5
        Me.lbl_Firma.Text = ""
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(20, 132)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(150, 24)
        Me.UltraLabel4.TabIndex = 6
        Me.UltraLabel4.Text = "Сервер / База"
        '
        'lbl_Baza
        '
        Me.lbl_Baza.Location = New System.Drawing.Point(180, 132)
        Me.lbl_Baza.Name = "lbl_Baza"
        Me.lbl_Baza.Size = New System.Drawing.Size(360, 24)
        Me.lbl_Baza.TabIndex = 7
        Me.lbl_Baza.Text = ""
        '
        'btn_Zatvori
        '
        Me.btn_Zatvori.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Zatvori.Location = New System.Drawing.Point(410, 200)
        Me.btn_Zatvori.Name = "btn_Zatvori"
        Me.btn_Zatvori.Size = New System.Drawing.Size(130, 55)
        Me.btn_Zatvori.TabIndex = 8
        Me.btn_Zatvori.Text = "Затвори"
        '
        'Pomos_Avtor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 280)
        Me.Controls.Add(Me.btn_Zatvori)
        Me.Controls.Add(Me.lbl_Baza)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.lbl_Firma)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.lbl_Tip)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.lbl_Programa)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Pomos_Avtor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "За Програмата / Për Programin"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Programa As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Tip As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Firma As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Baza As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_Zatvori As Infragistics.Win.Misc.UltraButton
End Class
