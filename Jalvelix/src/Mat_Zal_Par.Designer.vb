<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Zal_Par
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_GrupaArt = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_dataOD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_DataDo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.chk_PoTezina = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(120, 20)
        Me.UltraLabel1.Text = "Продажно место"
        '
        'cmb_ProdMesto
        '
        Me.cmb_ProdMesto.Location = New System.Drawing.Point(140, 12)
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        Me.cmb_ProdMesto.Size = New System.Drawing.Size(330, 22)
        Me.cmb_ProdMesto.TabIndex = 0
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 45)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(120, 20)
        Me.UltraLabel2.Text = "Група артикли"
        '
        'cmb_GrupaArt
        '
        Me.cmb_GrupaArt.Location = New System.Drawing.Point(140, 42)
        Me.cmb_GrupaArt.Name = "cmb_GrupaArt"
        Me.cmb_GrupaArt.Size = New System.Drawing.Size(330, 22)
        Me.cmb_GrupaArt.TabIndex = 1
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 75)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(120, 20)
        Me.UltraLabel3.Text = "Од датум"
        '
        'cmb_dataOD
        '
        Me.cmb_dataOD.Location = New System.Drawing.Point(140, 72)
        Me.cmb_dataOD.Name = "cmb_dataOD"
        Me.cmb_dataOD.Size = New System.Drawing.Size(120, 22)
        Me.cmb_dataOD.TabIndex = 2
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 105)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(120, 20)
        Me.UltraLabel4.Text = "До датум"
        '
        'cmb_DataDo
        '
        Me.cmb_DataDo.Location = New System.Drawing.Point(140, 102)
        Me.cmb_DataDo.Name = "cmb_DataDo"
        Me.cmb_DataDo.Size = New System.Drawing.Size(120, 22)
        Me.cmb_DataDo.TabIndex = 3
        '
        'chk_PoTezina
        '
        Me.chk_PoTezina.Location = New System.Drawing.Point(140, 132)
        Me.chk_PoTezina.Name = "chk_PoTezina"
        Me.chk_PoTezina.Size = New System.Drawing.Size(200, 20)
        Me.chk_PoTezina.TabIndex = 4
        Me.chk_PoTezina.Text = "По тежина"
        '
        'btn_prodolzi
        '
        Me.btn_prodolzi.Location = New System.Drawing.Point(250, 170)
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.Size = New System.Drawing.Size(105, 30)
        Me.btn_prodolzi.TabIndex = 5
        Me.btn_prodolzi.Text = "Продолжи"
        '
        'btn_otkazi
        '
        Me.btn_otkazi.Location = New System.Drawing.Point(365, 170)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.Size = New System.Drawing.Size(105, 30)
        Me.btn_otkazi.TabIndex = 6
        Me.btn_otkazi.Text = "Откажи"
        '
        'Mat_Zal_Par
        '
        Me.ClientSize = New System.Drawing.Size(484, 212)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.cmb_ProdMesto)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.cmb_GrupaArt)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.cmb_dataOD)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.cmb_DataDo)
        Me.Controls.Add(Me.chk_PoTezina)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.btn_otkazi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Mat_Zal_Par"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Залиха - параметри"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_GrupaArt As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_dataOD As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_DataDo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents chk_PoTezina As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
End Class
