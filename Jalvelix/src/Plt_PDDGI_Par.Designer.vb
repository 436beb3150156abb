<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Plt_PDDGI_Par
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
        Me.c_firma = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_MesecOd = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_GodinaOd = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_MesecDo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_GodinaDo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Ok = New Infragistics.Win.Misc.UltraButton()
        Me.btn_izlez = New Infragistics.Win.Misc.UltraButton()
        CType(Me.c_firma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_MesecOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_GodinaOd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_MesecDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_GodinaDo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(10, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(70, 20)
        Me.UltraLabel1.Text = "Фирма"
        '
        'c_firma
        '
        Me.c_firma.Location = New System.Drawing.Point(90, 12)
        Me.c_firma.Name = "c_firma"
        Me.c_firma.Size = New System.Drawing.Size(320, 24)
        Me.c_firma.TabIndex = 0
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(10, 55)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(70, 20)
        Me.UltraLabel2.Text = "Од месец"
        '
        't_MesecOd
        '
        Me.t_MesecOd.Location = New System.Drawing.Point(90, 52)
        Me.t_MesecOd.Name = "t_MesecOd"
        Me.t_MesecOd.Size = New System.Drawing.Size(60, 24)
        Me.t_MesecOd.TabIndex = 1
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(170, 55)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(60, 20)
        Me.UltraLabel3.Text = "Година"
        '
        't_GodinaOd
        '
        Me.t_GodinaOd.Location = New System.Drawing.Point(240, 52)
        Me.t_GodinaOd.Name = "t_GodinaOd"
        Me.t_GodinaOd.Size = New System.Drawing.Size(80, 24)
        Me.t_GodinaOd.TabIndex = 2
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(10, 95)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(70, 20)
        Me.UltraLabel4.Text = "До месец"
        '
        't_MesecDo
        '
        Me.t_MesecDo.Location = New System.Drawing.Point(90, 92)
        Me.t_MesecDo.Name = "t_MesecDo"
        Me.t_MesecDo.Size = New System.Drawing.Size(60, 24)
        Me.t_MesecDo.TabIndex = 3
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(170, 95)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(60, 20)
        Me.UltraLabel5.Text = "Година"
        '
        't_GodinaDo
        '
        Me.t_GodinaDo.Location = New System.Drawing.Point(240, 92)
        Me.t_GodinaDo.Name = "t_GodinaDo"
        Me.t_GodinaDo.Size = New System.Drawing.Size(80, 24)
        Me.t_GodinaDo.TabIndex = 4
        '
        'btn_Ok
        '
        Me.btn_Ok.Location = New System.Drawing.Point(10, 190)
        Me.btn_Ok.Name = "btn_Ok"
        Me.btn_Ok.Size = New System.Drawing.Size(110, 36)
        Me.btn_Ok.TabIndex = 5
        Me.btn_Ok.Text = "Прикажи"
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(310, 190)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(110, 36)
        Me.btn_izlez.TabIndex = 6
        Me.btn_izlez.Text = "Излез"
        '
        'Plt_PDDGI_Par
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 250)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.c_firma)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.t_MesecOd)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.t_GodinaOd)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.t_MesecDo)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.t_GodinaDo)
        Me.Controls.Add(Me.btn_Ok)
        Me.Controls.Add(Me.btn_izlez)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.KeyPreview = True
        Me.Name = "Plt_PDDGI_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ПДД-ГИ"
        CType(Me.c_firma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_MesecOd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_GodinaOd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_MesecDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_GodinaDo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_firma As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_MesecOd As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_GodinaOd As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_MesecDo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_GodinaDo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_Ok As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
End Class
