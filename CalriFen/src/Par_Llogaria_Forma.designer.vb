<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Par_Llogaria_Forma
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Par_Llogaria_Forma))
        Me.t_titulli1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.t_titulli2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.t_nentitulli1 = New System.Windows.Forms.TextBox()
        Me.T_nentitulli2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.t_llogaria = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.t_perdoruesi = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.t_data = New System.Windows.Forms.TextBox()
        Me.t_ora = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.t_nr = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.t_art = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.t_sasia = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.t_cmimi = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.t_Shuma = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_arka = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.t_shumagjith = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.t_lloggjat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.t_lloggjersi = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.Pic_Box = New System.Windows.Forms.PictureBox()
        Me.lbl_PicSelect = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label18 = New System.Windows.Forms.Label()
        CType(Me.t_lloggjat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_lloggjersi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Box, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        't_titulli1
        '
        resources.ApplyResources(Me.t_titulli1, "t_titulli1")
        Me.t_titulli1.Name = "t_titulli1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        't_titulli2
        '
        resources.ApplyResources(Me.t_titulli2, "t_titulli2")
        Me.t_titulli2.Name = "t_titulli2"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        't_nentitulli1
        '
        resources.ApplyResources(Me.t_nentitulli1, "t_nentitulli1")
        Me.t_nentitulli1.Name = "t_nentitulli1"
        '
        'T_nentitulli2
        '
        resources.ApplyResources(Me.T_nentitulli2, "T_nentitulli2")
        Me.T_nentitulli2.Name = "T_nentitulli2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        't_llogaria
        '
        resources.ApplyResources(Me.t_llogaria, "t_llogaria")
        Me.t_llogaria.Name = "t_llogaria"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        't_perdoruesi
        '
        resources.ApplyResources(Me.t_perdoruesi, "t_perdoruesi")
        Me.t_perdoruesi.Name = "t_perdoruesi"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        't_data
        '
        resources.ApplyResources(Me.t_data, "t_data")
        Me.t_data.Name = "t_data"
        '
        't_ora
        '
        resources.ApplyResources(Me.t_ora, "t_ora")
        Me.t_ora.Name = "t_ora"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        't_nr
        '
        resources.ApplyResources(Me.t_nr, "t_nr")
        Me.t_nr.Name = "t_nr"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        't_art
        '
        resources.ApplyResources(Me.t_art, "t_art")
        Me.t_art.Name = "t_art"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        't_sasia
        '
        resources.ApplyResources(Me.t_sasia, "t_sasia")
        Me.t_sasia.Name = "t_sasia"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        't_cmimi
        '
        resources.ApplyResources(Me.t_cmimi, "t_cmimi")
        Me.t_cmimi.Name = "t_cmimi"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        't_Shuma
        '
        resources.ApplyResources(Me.t_Shuma, "t_Shuma")
        Me.t_Shuma.Name = "t_Shuma"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'T_arka
        '
        resources.ApplyResources(Me.T_arka, "T_arka")
        Me.T_arka.Name = "T_arka"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        't_shumagjith
        '
        resources.ApplyResources(Me.t_shumagjith, "t_shumagjith")
        Me.t_shumagjith.Name = "t_shumagjith"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        't_lloggjat
        '
        resources.ApplyResources(Me.t_lloggjat, "t_lloggjat")
        Me.t_lloggjat.MaskInput = "nn"
        Me.t_lloggjat.Name = "t_lloggjat"
        Me.t_lloggjat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_lloggjat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_lloggjat.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        't_lloggjersi
        '
        resources.ApplyResources(Me.t_lloggjersi, "t_lloggjersi")
        Me.t_lloggjersi.MaskInput = "nn.nn"
        Me.t_lloggjersi.Name = "t_lloggjersi"
        Me.t_lloggjersi.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.t_lloggjersi.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_lloggjersi.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.OnMouseEnter
        '
        'UltraButton1
        '
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.Name = "UltraButton1"
        '
        'UltraButton2
        '
        resources.ApplyResources(Me.UltraButton2, "UltraButton2")
        Me.UltraButton2.Name = "UltraButton2"
        '
        'Pic_Box
        '
        Me.Pic_Box.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Pic_Box, "Pic_Box")
        Me.Pic_Box.Name = "Pic_Box"
        Me.Pic_Box.TabStop = False
        '
        'lbl_PicSelect
        '
        resources.ApplyResources(Me.lbl_PicSelect, "lbl_PicSelect")
        Me.lbl_PicSelect.Name = "lbl_PicSelect"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Par_Llogaria_Forma
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Pic_Box)
        Me.Controls.Add(Me.UltraButton2)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.t_lloggjersi)
        Me.Controls.Add(Me.t_lloggjat)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lbl_PicSelect)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_nentitulli2)
        Me.Controls.Add(Me.t_ora)
        Me.Controls.Add(Me.t_Shuma)
        Me.Controls.Add(Me.t_cmimi)
        Me.Controls.Add(Me.t_sasia)
        Me.Controls.Add(Me.t_shumagjith)
        Me.Controls.Add(Me.T_arka)
        Me.Controls.Add(Me.t_art)
        Me.Controls.Add(Me.t_nr)
        Me.Controls.Add(Me.t_perdoruesi)
        Me.Controls.Add(Me.t_data)
        Me.Controls.Add(Me.t_llogaria)
        Me.Controls.Add(Me.t_titulli2)
        Me.Controls.Add(Me.t_nentitulli1)
        Me.Controls.Add(Me.t_titulli1)
        Me.Name = "Par_Llogaria_Forma"
        CType(Me.t_lloggjat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_lloggjersi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Box, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents t_titulli1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents t_titulli2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents t_nentitulli1 As System.Windows.Forms.TextBox
    Friend WithEvents T_nentitulli2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents t_llogaria As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents t_perdoruesi As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents t_data As System.Windows.Forms.TextBox
    Friend WithEvents t_ora As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents t_nr As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents t_art As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents t_sasia As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents t_cmimi As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents t_Shuma As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents T_arka As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents t_shumagjith As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents t_lloggjat As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents t_lloggjersi As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Pic_Box As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PicSelect As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
