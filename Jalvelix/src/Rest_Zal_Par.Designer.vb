<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rest_Zal_Par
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
        Me.cmb_dataOD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_DataDo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Magacin = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.btn_Pecati = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_dataOD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DataDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Magacin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(20, 22)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(170, 24)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Датум Од"
        '
        'cmb_dataOD
        '
        Me.cmb_dataOD.Location = New System.Drawing.Point(200, 20)
        Me.cmb_dataOD.Name = "cmb_dataOD"
        Me.cmb_dataOD.Size = New System.Drawing.Size(160, 25)
        Me.cmb_dataOD.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(20, 58)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(170, 24)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Датум До"
        '
        'cmb_DataDo
        '
        Me.cmb_DataDo.Location = New System.Drawing.Point(200, 56)
        Me.cmb_DataDo.Name = "cmb_DataDo"
        Me.cmb_DataDo.Size = New System.Drawing.Size(160, 25)
        Me.cmb_DataDo.TabIndex = 3
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(20, 94)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(170, 24)
        Me.UltraLabel3.TabIndex = 4
        Me.UltraLabel3.Text = "Орг. Единица"
        '
        'cmb_ProdMesto
        '
        Me.cmb_ProdMesto.Location = New System.Drawing.Point(200, 92)
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        Me.cmb_ProdMesto.Size = New System.Drawing.Size(370, 25)
        Me.cmb_ProdMesto.TabIndex = 5
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(20, 130)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(170, 24)
        Me.UltraLabel4.TabIndex = 6
        Me.UltraLabel4.Text = "Внатрешен Магацин"
        '
        'cmb_Magacin
        '
        Me.cmb_Magacin.Location = New System.Drawing.Point(200, 128)
        Me.cmb_Magacin.Name = "cmb_Magacin"
        Me.cmb_Magacin.Size = New System.Drawing.Size(370, 25)
        Me.cmb_Magacin.TabIndex = 7
        '
        'btn_Pecati
        '
        Me.btn_Pecati.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Pecati.Location = New System.Drawing.Point(300, 210)
        Me.btn_Pecati.Name = "btn_Pecati"
        Me.btn_Pecati.Size = New System.Drawing.Size(130, 55)
        Me.btn_Pecati.TabIndex = 8
        Me.btn_Pecati.Text = "Печати"
        '
        'btn_Otkazi
        '
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Otkazi.Location = New System.Drawing.Point(440, 210)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.Size = New System.Drawing.Size(130, 55)
        Me.btn_Otkazi.TabIndex = 9
        Me.btn_Otkazi.Text = "Откажи"
        '
        'Rest_Zal_Par
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 300)
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Controls.Add(Me.btn_Pecati)
        Me.Controls.Add(Me.cmb_Magacin)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.cmb_ProdMesto)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.cmb_DataDo)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.cmb_dataOD)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Rest_Zal_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Залиха Ресторан / Stoku i Restorantit"
        CType(Me.cmb_dataOD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DataDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Magacin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_dataOD As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_DataDo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Magacin As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btn_Pecati As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
End Class
