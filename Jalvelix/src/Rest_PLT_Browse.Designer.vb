<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rest_PLT_Browse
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
        Me.cmb_Magacin = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.btn_Prikazi = New Infragistics.Win.Misc.UltraButton()
        Me.DG = New EnterAsTabDataGridView()
        Me.btn_Nov = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Otvori = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_dataOD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DataDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Magacin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 16)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(80, 24)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Од"
        '
        'cmb_dataOD
        '
        Me.cmb_dataOD.Location = New System.Drawing.Point(90, 14)
        Me.cmb_dataOD.Name = "cmb_dataOD"
        Me.cmb_dataOD.Size = New System.Drawing.Size(140, 25)
        Me.cmb_dataOD.TabIndex = 1
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(245, 16)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(40, 24)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "До"
        '
        'cmb_DataDo
        '
        Me.cmb_DataDo.Location = New System.Drawing.Point(290, 14)
        Me.cmb_DataDo.Name = "cmb_DataDo"
        Me.cmb_DataDo.Size = New System.Drawing.Size(140, 25)
        Me.cmb_DataDo.TabIndex = 3
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(450, 16)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(90, 24)
        Me.UltraLabel3.TabIndex = 4
        Me.UltraLabel3.Text = "Магацин"
        '
        'cmb_Magacin
        '
        Me.cmb_Magacin.Location = New System.Drawing.Point(545, 14)
        Me.cmb_Magacin.Name = "cmb_Magacin"
        Me.cmb_Magacin.Size = New System.Drawing.Size(260, 25)
        Me.cmb_Magacin.TabIndex = 5
        '
        'btn_Prikazi
        '
        Me.btn_Prikazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Prikazi.Location = New System.Drawing.Point(820, 8)
        Me.btn_Prikazi.Name = "btn_Prikazi"
        Me.btn_Prikazi.Size = New System.Drawing.Size(140, 38)
        Me.btn_Prikazi.TabIndex = 6
        Me.btn_Prikazi.Text = "Прикажи"
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(12, 56)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(956, 460)
        Me.DG.TabIndex = 7
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.MultiSelect = False
        '
        'btn_Nov
        '
        Me.btn_Nov.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Nov.Location = New System.Drawing.Point(540, 528)
        Me.btn_Nov.Name = "btn_Nov"
        Me.btn_Nov.Size = New System.Drawing.Size(130, 55)
        Me.btn_Nov.TabIndex = 8
        Me.btn_Nov.Text = "Нов"
        '
        'btn_Otvori
        '
        Me.btn_Otvori.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Otvori.Location = New System.Drawing.Point(680, 528)
        Me.btn_Otvori.Name = "btn_Otvori"
        Me.btn_Otvori.Size = New System.Drawing.Size(130, 55)
        Me.btn_Otvori.TabIndex = 9
        Me.btn_Otvori.Text = "Отвори"
        '
        'btn_Izlez
        '
        Me.btn_Izlez.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_Izlez.Location = New System.Drawing.Point(838, 528)
        Me.btn_Izlez.Name = "btn_Izlez"
        Me.btn_Izlez.Size = New System.Drawing.Size(130, 55)
        Me.btn_Izlez.TabIndex = 10
        Me.btn_Izlez.Text = "Излез"
        '
        'Rest_PLT_Browse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 600)
        Me.Controls.Add(Me.btn_Izlez)
        Me.Controls.Add(Me.btn_Otvori)
        Me.Controls.Add(Me.btn_Nov)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.btn_Prikazi)
        Me.Controls.Add(Me.cmb_Magacin)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.cmb_DataDo)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.cmb_dataOD)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Rest_PLT_Browse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ресторан - Влез на Стока / Restoranti - Hyrja e Mallit"
        CType(Me.cmb_dataOD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DataDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Magacin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_dataOD As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_DataDo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Magacin As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btn_Prikazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DG As EnterAsTabDataGridView
    Friend WithEvents btn_Nov As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Otvori As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Izlez As Infragistics.Win.Misc.UltraButton
End Class
