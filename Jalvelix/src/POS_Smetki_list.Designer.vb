<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class POS_Smetki_list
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
        Me.lbl_info = New Infragistics.Win.Misc.UltraLabel()
        Me.DG = New EnterAsTabDataGridView()
        Me.DG_Stavki = New EnterAsTabDataGridView()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_vkupno = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_zatvori = New Infragistics.Win.Misc.UltraButton()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Stavki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_info
        '
        Me.lbl_info.Location = New System.Drawing.Point(12, 12)
        Me.lbl_info.Name = "lbl_info"
        Me.lbl_info.Size = New System.Drawing.Size(836, 24)
        Me.lbl_info.TabIndex = 0
        Me.lbl_info.Text = ""
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(12, 44)
        Me.DG.Name = "DG"
        Me.DG.Size = New System.Drawing.Size(836, 220)
        Me.DG.TabIndex = 1
        Me.DG.ReadOnly = True
        Me.DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG.MultiSelect = False
        '
        'DG_Stavki
        '
        Me.DG_Stavki.AllowUserToAddRows = False
        Me.DG_Stavki.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Stavki.Location = New System.Drawing.Point(12, 272)
        Me.DG_Stavki.Name = "DG_Stavki"
        Me.DG_Stavki.Size = New System.Drawing.Size(836, 250)
        Me.DG_Stavki.TabIndex = 2
        Me.DG_Stavki.ReadOnly = True
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 540)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(100, 24)
        Me.UltraLabel1.TabIndex = 3
        Me.UltraLabel1.Text = "Вкупно:"
        '
        't_vkupno
        '
        Me.t_vkupno.Location = New System.Drawing.Point(118, 540)
        Me.t_vkupno.Name = "t_vkupno"
        Me.t_vkupno.Size = New System.Drawing.Size(200, 24)
        Me.t_vkupno.TabIndex = 4
        Me.t_vkupno.Text = ""
        '
        'btn_zatvori
        '
        Me.btn_zatvori.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_zatvori.Location = New System.Drawing.Point(718, 534)
        Me.btn_zatvori.Name = "btn_zatvori"
        Me.btn_zatvori.Size = New System.Drawing.Size(130, 50)
        Me.btn_zatvori.TabIndex = 5
        Me.btn_zatvori.Text = "Затвори"
        '
        'POS_Smetki_list
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 600)
        Me.Controls.Add(Me.btn_zatvori)
        Me.Controls.Add(Me.t_vkupno)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.DG_Stavki)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.lbl_info)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "POS_Smetki_list"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Сметки на Каса / Llogaritë e Arkës"
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Stavki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_info As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DG As EnterAsTabDataGridView
    Friend WithEvents DG_Stavki As EnterAsTabDataGridView
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_vkupno As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_zatvori As Infragistics.Win.Misc.UltraButton
End Class
