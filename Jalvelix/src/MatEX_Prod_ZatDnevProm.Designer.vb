<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Prod_ZatDnevProm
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
        Me.DG = New EnterAsTabDataGridView()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_vkupno = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_zatvori_promet = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 16)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(190, 24)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Организациона Единица"
        '
        'cmb_ProdMesto
        '
        Me.cmb_ProdMesto.Location = New System.Drawing.Point(210, 14)
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        Me.cmb_ProdMesto.Size = New System.Drawing.Size(400, 25)
        Me.cmb_ProdMesto.TabIndex = 1
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(12, 52)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(796, 300)
        Me.DG.TabIndex = 2
        Me.DG.ReadOnly = True
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 366)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(100, 24)
        Me.UltraLabel2.TabIndex = 3
        Me.UltraLabel2.Text = "Вкупно:"
        '
        't_vkupno
        '
        Me.t_vkupno.Location = New System.Drawing.Point(118, 366)
        Me.t_vkupno.Name = "t_vkupno"
        Me.t_vkupno.Size = New System.Drawing.Size(200, 24)
        Me.t_vkupno.TabIndex = 4
        Me.t_vkupno.Text = ""
        '
        'btn_zatvori_promet
        '
        Me.btn_zatvori_promet.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_zatvori_promet.Location = New System.Drawing.Point(470, 400)
        Me.btn_zatvori_promet.Name = "btn_zatvori_promet"
        Me.btn_zatvori_promet.Size = New System.Drawing.Size(200, 55)
        Me.btn_zatvori_promet.TabIndex = 5
        Me.btn_zatvori_promet.Text = "Затвори Промет"
        '
        'btn_izlez
        '
        Me.btn_izlez.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_izlez.Location = New System.Drawing.Point(678, 400)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(130, 55)
        Me.btn_izlez.TabIndex = 6
        Me.btn_izlez.Text = "Излез"
        '
        'MatEX_Prod_ZatDnevProm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 470)
        Me.Controls.Add(Me.btn_izlez)
        Me.Controls.Add(Me.btn_zatvori_promet)
        Me.Controls.Add(Me.t_vkupno)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.cmb_ProdMesto)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "MatEX_Prod_ZatDnevProm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Затворање Дневен Промет / Mbyllja e Qarkullimit Ditor"
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents DG As EnterAsTabDataGridView
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_vkupno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_zatvori_promet As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
End Class
