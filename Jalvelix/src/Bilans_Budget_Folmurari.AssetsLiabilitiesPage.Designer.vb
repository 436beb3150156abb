Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraLabel156.Location = New System.Drawing.Point(8, 484)
        Me.UltraLabel156.Name = "UltraLabel156"
        Me.UltraLabel156.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel156.TabIndex = 86
        Me.UltraLabel156.Text = " IV. ИЗВОРИ НА ДРУГИ СРЕДСТВА   Извори на други средства"
        Me.bs186.Location = New System.Drawing.Point(856, 94)
        Me.bs186.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs186.Name = "bs186"
        Me.bs186.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs186.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs186.Size = New System.Drawing.Size(136, 24)
        Me.bs186.TabIndex = 131
        Me.UltraLabel157.Location = New System.Drawing.Point(8, 454)
        Me.UltraLabel157.Name = "UltraLabel157"
        Me.UltraLabel157.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel157.TabIndex = 85
        Me.UltraLabel157.Text = " з) Пасивни временски разграничувања"
        Appearance144.TextHAlignAsString = "Center"
        Me.UltraLabel158.Appearance = Appearance144
        Me.UltraLabel158.Location = New System.Drawing.Point(644, 214)
        Me.UltraLabel158.Name = "UltraLabel158"
        Me.UltraLabel158.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel158.TabIndex = 76
        Me.UltraLabel158.Text = "190"
        Me.UltraLabel159.Location = New System.Drawing.Point(8, 424)
        Me.UltraLabel159.Name = "UltraLabel159"
        Me.UltraLabel159.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel159.TabIndex = 75
        Me.UltraLabel159.Text = " ж) Краткорочни обврски за плати и други обврски спрема вработените"
        Me.pbs186.Location = New System.Drawing.Point(714, 94)
        Me.pbs186.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs186.Name = "pbs186"
        Me.pbs186.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs186.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs186.Size = New System.Drawing.Size(136, 24)
        Me.pbs186.TabIndex = 142
        Me.UltraLabel160.Location = New System.Drawing.Point(8, 394)
        Me.UltraLabel160.Name = "UltraLabel160"
        Me.UltraLabel160.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel160.TabIndex = 74
        Me.UltraLabel160.Text = " е) Обврски за даноци и придонеси од добивка"
        Appearance145.TextHAlignAsString = "Center"
        Me.UltraLabel161.Appearance = Appearance145
        Me.UltraLabel161.Location = New System.Drawing.Point(644, 184)
        Me.UltraLabel161.Name = "UltraLabel161"
        Me.UltraLabel161.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel161.TabIndex = 77
        Me.UltraLabel161.Text = "189"
        Me.UltraLabel162.Location = New System.Drawing.Point(8, 364)
        Me.UltraLabel162.Name = "UltraLabel162"
        Me.UltraLabel162.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel162.TabIndex = 80
        Me.UltraLabel162.Text = " ѓ) Финасиски и пресметковни односи"
        Me.bs185.Location = New System.Drawing.Point(856, 64)
        Me.bs185.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs185.Name = "bs185"
        Me.bs185.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs185.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs185.Size = New System.Drawing.Size(136, 24)
        Me.bs185.TabIndex = 141
        Me.UltraLabel163.Location = New System.Drawing.Point(8, 334)
        Me.UltraLabel163.Name = "UltraLabel163"
        Me.UltraLabel163.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel163.TabIndex = 79
        Me.UltraLabel163.Text = " Обврски за други даноци и придонеси"
        Appearance146.TextHAlignAsString = "Center"
        Me.UltraLabel164.Appearance = Appearance146
        Me.UltraLabel164.Location = New System.Drawing.Point(644, 154)
        Me.UltraLabel164.Name = "UltraLabel164"
        Me.UltraLabel164.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel164.TabIndex = 78
        Me.UltraLabel164.Text = "188"
        Me.UltraLabel165.Location = New System.Drawing.Point(8, 304)
        Me.UltraLabel165.Name = "UltraLabel165"
        Me.UltraLabel165.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel165.TabIndex = 88
        Me.UltraLabel165.Text = "Обврски за даноци и придонеси по договор за дело и авторско дело"
        Me.pbs185.Location = New System.Drawing.Point(714, 64)
        Me.pbs185.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs185.Name = "pbs185"
        Me.pbs185.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs185.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs185.Size = New System.Drawing.Size(136, 24)
        Me.pbs185.TabIndex = 139
        Me.UltraLabel166.Location = New System.Drawing.Point(8, 274)
        Me.UltraLabel166.Name = "UltraLabel166"
        Me.UltraLabel166.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel166.TabIndex = 98
        Me.UltraLabel166.Text = " Обврски за царини и царински давачки"
        Appearance147.TextHAlignAsString = "Center"
        Me.UltraLabel167.Appearance = Appearance147
        Me.UltraLabel167.Location = New System.Drawing.Point(644, 124)
        Me.UltraLabel167.Name = "UltraLabel167"
        Me.UltraLabel167.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel167.TabIndex = 97
        Me.UltraLabel167.Text = "187"
        Me.UltraLabel168.Location = New System.Drawing.Point(8, 244)
        Me.UltraLabel168.Name = "UltraLabel168"
        Me.UltraLabel168.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel168.TabIndex = 96
        Me.UltraLabel168.Text = " Обврски за акцизи"
        Me.bs184.Location = New System.Drawing.Point(856, 34)
        Me.bs184.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs184.Name = "bs184"
        Me.bs184.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs184.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs184.Size = New System.Drawing.Size(136, 24)
        Me.bs184.TabIndex = 115
        Me.UltraLabel169.Location = New System.Drawing.Point(8, 214)
        Me.UltraLabel169.Name = "UltraLabel169"
        Me.UltraLabel169.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel169.TabIndex = 99
        Me.UltraLabel169.Text = " Обврски за  данок на додадена вредност"
        Appearance148.TextHAlignAsString = "Center"
        Me.UltraLabel170.Appearance = Appearance148
        Me.UltraLabel170.Location = New System.Drawing.Point(644, 94)
        Me.UltraLabel170.Name = "UltraLabel170"
        Me.UltraLabel170.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel170.TabIndex = 102
        Me.UltraLabel170.Text = "186"
        Me.UltraLabel171.Location = New System.Drawing.Point(8, 184)
        Me.UltraLabel171.Name = "UltraLabel171"
        Me.UltraLabel171.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel171.TabIndex = 101
        Me.UltraLabel171.Text = " д) Обврски  спрема државата и други институцииза  (190 до 194)" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.pbs184.Location = New System.Drawing.Point(714, 34)
        Me.pbs184.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs184.Name = "pbs184"
        Me.pbs184.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs184.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs184.Size = New System.Drawing.Size(136, 24)
        Me.pbs184.TabIndex = 111
        Me.UltraLabel172.Location = New System.Drawing.Point(8, 154)
        Me.UltraLabel172.Name = "UltraLabel172"
        Me.UltraLabel172.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel172.TabIndex = 100
        Me.UltraLabel172.Text = " Обврски по запирање на работниците"
        Appearance149.TextHAlignAsString = "Center"
        Me.UltraLabel173.Appearance = Appearance149
        Me.UltraLabel173.Location = New System.Drawing.Point(644, 64)
        Me.UltraLabel173.Name = "UltraLabel173"
        Me.UltraLabel173.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel173.TabIndex = 91
        Me.UltraLabel173.Text = "185"
        Me.UltraLabel174.Location = New System.Drawing.Point(8, 124)
        Me.UltraLabel174.Name = "UltraLabel174"
        Me.UltraLabel174.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel174.TabIndex = 90
        Me.UltraLabel174.Text = " Обврски спрема работниците"
        Me.bs183.Location = New System.Drawing.Point(856, 4)
        Me.bs183.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs183.Name = "bs183"
        Me.bs183.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs183.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs183.Size = New System.Drawing.Size(136, 24)
        Me.bs183.TabIndex = 126
        Me.UltraLabel175.Location = New System.Drawing.Point(8, 94)
        Me.UltraLabel175.Name = "UltraLabel175"
        Me.UltraLabel175.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel175.TabIndex = 89
        Me.UltraLabel175.Text = " Други краткорочни финасиски обврски"
        Appearance150.TextHAlignAsString = "Center"
        Me.UltraLabel176.Appearance = Appearance150
        Me.UltraLabel176.Location = New System.Drawing.Point(644, 34)
        Me.UltraLabel176.Name = "UltraLabel176"
        Me.UltraLabel176.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel176.TabIndex = 92
        Me.UltraLabel176.Text = "184"
        Me.UltraLabel177.Location = New System.Drawing.Point(8, 64)
        Me.UltraLabel177.Name = "UltraLabel177"
        Me.UltraLabel177.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel177.TabIndex = 95
        Me.UltraLabel177.Text = " Обврски за вложени средства во земјата"
        Me.pbs183.Location = New System.Drawing.Point(714, 4)
        Me.pbs183.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs183.Name = "pbs183"
        Me.pbs183.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs183.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs183.Size = New System.Drawing.Size(136, 24)
        Me.pbs183.TabIndex = 118
        Me.UltraLabel178.Location = New System.Drawing.Point(8, 34)
        Me.UltraLabel178.Name = "UltraLabel178"
        Me.UltraLabel178.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel178.TabIndex = 94
        Me.UltraLabel178.Text = " Обврски за кредити во странаство"
        Appearance151.TextHAlignAsString = "Center"
        Me.UltraLabel179.Appearance = Appearance151
        Me.UltraLabel179.Location = New System.Drawing.Point(644, 4)
        Me.UltraLabel179.Name = "UltraLabel179"
        Me.UltraLabel179.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel179.TabIndex = 93
        Me.UltraLabel179.Text = "183"
        Me.UltraLabel180.Location = New System.Drawing.Point(8, 4)
        Me.UltraLabel180.Name = "UltraLabel180"
        Me.UltraLabel180.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel180.TabIndex = 81
        Me.UltraLabel180.Text = " Обврски за кредити во земјата"
        Me.UltraTabPageControl12.Controls.Add(Me.UltraGroupBox2)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraGroupBox1)
        Me.UltraTabPageControl12.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl12.Name = "UltraTabPageControl12"
        Me.UltraTabPageControl12.Size = New System.Drawing.Size(1000, 573)
        Me.UltraGroupBox2.Controls.Add(Me.pvkupraz)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel375)
        Me.UltraGroupBox2.Controls.Add(Me.pvkuppas)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel374)
        Me.UltraGroupBox2.Controls.Add(Me.pvkupakt)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel373)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(28, 94)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(456, 136)
        Me.UltraGroupBox2.TabIndex = 115
        Me.UltraGroupBox2.Text = "ПРЕТХОДНА ГОДИНА"
        Me.pvkupraz.Location = New System.Drawing.Point(277, 86)
        Me.pvkupraz.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pvkupraz.Name = "pvkupraz"
        Me.pvkupraz.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pvkupraz.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pvkupraz.Size = New System.Drawing.Size(136, 24)
        Me.pvkupraz.TabIndex = 113
        Appearance154.TextHAlignAsString = "Right"
        Me.UltraLabel375.Appearance = Appearance154
        Me.UltraLabel375.Location = New System.Drawing.Point(37, 86)
        Me.UltraLabel375.Name = "UltraLabel375"
        Me.UltraLabel375.Size = New System.Drawing.Size(234, 23)
        Me.UltraLabel375.TabIndex = 112
        Me.UltraLabel375.Text = "Вкупна РАЗЛИКА :"
        Me.pvkuppas.Location = New System.Drawing.Point(277, 56)
        Me.pvkuppas.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pvkuppas.Name = "pvkuppas"
        Me.pvkuppas.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pvkuppas.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pvkuppas.Size = New System.Drawing.Size(136, 24)
        Me.pvkuppas.TabIndex = 113
        Appearance155.TextHAlignAsString = "Right"
        Me.UltraLabel374.Appearance = Appearance155
        Me.UltraLabel374.Location = New System.Drawing.Point(37, 56)
        Me.UltraLabel374.Name = "UltraLabel374"
        Me.UltraLabel374.Size = New System.Drawing.Size(234, 23)
        Me.UltraLabel374.TabIndex = 112
        Me.UltraLabel374.Text = "Вкупна ПАСИВА :"
        Me.pvkupakt.Location = New System.Drawing.Point(277, 26)
        Me.pvkupakt.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pvkupakt.Name = "pvkupakt"
        Me.pvkupakt.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pvkupakt.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pvkupakt.Size = New System.Drawing.Size(136, 24)
        Me.pvkupakt.TabIndex = 113
        Appearance156.TextHAlignAsString = "Right"
        Me.UltraLabel373.Appearance = Appearance156
        Me.UltraLabel373.Location = New System.Drawing.Point(37, 26)
        Me.UltraLabel373.Name = "UltraLabel373"
        Me.UltraLabel373.Size = New System.Drawing.Size(234, 23)
        Me.UltraLabel373.TabIndex = 112
        Me.UltraLabel373.Text = "Вкупна АКТИВА :"
        Me.UltraGroupBox1.Controls.Add(Me.trazlika)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel378)
        Me.UltraGroupBox1.Controls.Add(Me.tvkuppas)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel377)
        Me.UltraGroupBox1.Controls.Add(Me.tvkupaktiva)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel376)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(506, 94)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(454, 137)
        Me.UltraGroupBox1.TabIndex = 114
        Me.UltraGroupBox1.Text = "ТЕКОВНА ГОДИНА"
        Me.trazlika.Location = New System.Drawing.Point(274, 86)
        Me.trazlika.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.trazlika.Name = "trazlika"
        Me.trazlika.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.trazlika.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.trazlika.Size = New System.Drawing.Size(136, 24)
        Me.trazlika.TabIndex = 113
        Appearance157.TextHAlignAsString = "Right"
        Me.UltraLabel378.Appearance = Appearance157
        Me.UltraLabel378.Location = New System.Drawing.Point(34, 86)
        Me.UltraLabel378.Name = "UltraLabel378"
        Me.UltraLabel378.Size = New System.Drawing.Size(234, 23)
        Me.UltraLabel378.TabIndex = 112
        Me.UltraLabel378.Text = "Вкупна РАЗЛИКА :"
        Me.tvkuppas.Location = New System.Drawing.Point(274, 56)
        Me.tvkuppas.MaskInput = "nnn,nnn,nnn,nnn"
        Me.tvkuppas.Name = "tvkuppas"
        Me.tvkuppas.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.tvkuppas.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tvkuppas.Size = New System.Drawing.Size(136, 24)
        Me.tvkuppas.TabIndex = 113
        Appearance158.TextHAlignAsString = "Right"
        Me.UltraLabel377.Appearance = Appearance158
        Me.UltraLabel377.Location = New System.Drawing.Point(34, 56)
        Me.UltraLabel377.Name = "UltraLabel377"
        Me.UltraLabel377.Size = New System.Drawing.Size(234, 23)
        Me.UltraLabel377.TabIndex = 112
        Me.UltraLabel377.Text = "Вкупна ПАСИВА :"
        Me.tvkupaktiva.Location = New System.Drawing.Point(274, 26)
        Me.tvkupaktiva.MaskInput = "nnn,nnn,nnn,nnn"
        Me.tvkupaktiva.Name = "tvkupaktiva"
        Me.tvkupaktiva.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.tvkupaktiva.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tvkupaktiva.Size = New System.Drawing.Size(136, 24)
        Me.tvkupaktiva.TabIndex = 113
        Appearance159.TextHAlignAsString = "Right"
        Me.UltraLabel376.Appearance = Appearance159
        Me.UltraLabel376.Location = New System.Drawing.Point(34, 26)
        Me.UltraLabel376.Name = "UltraLabel376"
        Me.UltraLabel376.Size = New System.Drawing.Size(234, 23)
        Me.UltraLabel376.TabIndex = 112
        Me.UltraLabel376.Text = "Вкупна АКТИВА :"
        Me.UltraTabPageControl8.Controls.Add(Me.bp19)
        Me.UltraTabPageControl8.Controls.Add(Me.bp18)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp19)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp18)
        Me.UltraTabPageControl8.Controls.Add(Me.bp17)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp17)
        Me.UltraTabPageControl8.Controls.Add(Me.bp16)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp16)
        Me.UltraTabPageControl8.Controls.Add(Me.bp15)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp15)
        Me.UltraTabPageControl8.Controls.Add(Me.bp14)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp14)
        Me.UltraTabPageControl8.Controls.Add(Me.bp13)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp13)
        Me.UltraTabPageControl8.Controls.Add(Me.bp12)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp12)
        Me.UltraTabPageControl8.Controls.Add(Me.bp11)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp11)
        Me.UltraTabPageControl8.Controls.Add(Me.bp10)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp10)
        Me.UltraTabPageControl8.Controls.Add(Me.bp9)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel183)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel184)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp9)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel185)
        Me.UltraTabPageControl8.Controls.Add(Me.bp8)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel186)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp8)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel187)
        Me.UltraTabPageControl8.Controls.Add(Me.bp7)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel188)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp7)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel189)
        Me.UltraTabPageControl8.Controls.Add(Me.bp6)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel190)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp6)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel191)
        Me.UltraTabPageControl8.Controls.Add(Me.bp5)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel192)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp5)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel193)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel194)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel195)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel196)
        Me.UltraTabPageControl8.Controls.Add(Me.bp4)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel197)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel198)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel199)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp4)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel200)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel201)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel202)
        Me.UltraTabPageControl8.Controls.Add(Me.bp3)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel203)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel204)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel205)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp3)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel206)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel207)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel208)
        Me.UltraTabPageControl8.Controls.Add(Me.bp2)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel209)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel210)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel211)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp2)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel212)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel213)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel214)
        Me.UltraTabPageControl8.Controls.Add(Me.bp1)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel215)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel216)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel217)
        Me.UltraTabPageControl8.Controls.Add(Me.pbp1)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel218)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel219)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel220)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(1000, 573)
        Me.bp19.Location = New System.Drawing.Point(856, 544)
        Me.bp19.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp19.Name = "bp19"
        Me.bp19.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp19.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp19.Size = New System.Drawing.Size(136, 24)
        Me.bp19.TabIndex = 194
        Me.bp18.Location = New System.Drawing.Point(856, 515)
        Me.bp18.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp18.Name = "bp18"
        Me.bp18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp18.Size = New System.Drawing.Size(136, 24)
        Me.bp18.TabIndex = 195
        Me.pbp19.Location = New System.Drawing.Point(714, 544)
        Me.pbp19.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp19.Name = "pbp19"
        Me.pbp19.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp19.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp19.Size = New System.Drawing.Size(136, 24)
        Me.pbp19.TabIndex = 197
        Me.pbp18.Location = New System.Drawing.Point(714, 515)
        Me.pbp18.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp18.Name = "pbp18"
        Me.pbp18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp18.Size = New System.Drawing.Size(136, 24)
        Me.pbp18.TabIndex = 196
        Me.bp17.Location = New System.Drawing.Point(856, 485)
        Me.bp17.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp17.Name = "bp17"
        Me.bp17.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp17.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp17.Size = New System.Drawing.Size(136, 24)
        Me.bp17.TabIndex = 193
        Me.pbp17.Location = New System.Drawing.Point(714, 485)
        Me.pbp17.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp17.Name = "pbp17"
        Me.pbp17.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp17.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp17.Size = New System.Drawing.Size(136, 24)
        Me.pbp17.TabIndex = 198
        Me.bp16.Location = New System.Drawing.Point(856, 455)
        Me.bp16.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp16.Name = "bp16"
        Me.bp16.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp16.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp16.Size = New System.Drawing.Size(136, 24)
        Me.bp16.TabIndex = 201
        Me.pbp16.Location = New System.Drawing.Point(714, 455)
        Me.pbp16.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp16.Name = "pbp16"
        Me.pbp16.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp16.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp16.Size = New System.Drawing.Size(136, 24)
        Me.pbp16.TabIndex = 199
        Me.bp15.Location = New System.Drawing.Point(856, 425)
        Me.bp15.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp15.Name = "bp15"
        Me.bp15.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp15.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp15.Size = New System.Drawing.Size(136, 24)
        Me.bp15.TabIndex = 200
        Me.pbp15.Location = New System.Drawing.Point(714, 425)
        Me.pbp15.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp15.Name = "pbp15"
        Me.pbp15.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp15.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp15.Size = New System.Drawing.Size(136, 24)
        Me.pbp15.TabIndex = 184
        Me.bp14.Location = New System.Drawing.Point(856, 395)
        Me.bp14.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp14.Name = "bp14"
        Me.bp14.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp14.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp14.Size = New System.Drawing.Size(136, 24)
        Me.bp14.TabIndex = 186
        Me.pbp14.Location = New System.Drawing.Point(714, 395)
        Me.pbp14.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp14.Name = "pbp14"
        Me.pbp14.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp14.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp14.Size = New System.Drawing.Size(136, 24)
        Me.pbp14.TabIndex = 190
        Me.bp13.Location = New System.Drawing.Point(856, 365)
        Me.bp13.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp13.Name = "bp13"
        Me.bp13.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp13.Size = New System.Drawing.Size(136, 24)
        Me.bp13.TabIndex = 191
        Me.pbp13.Location = New System.Drawing.Point(714, 365)
        Me.pbp13.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp13.Name = "pbp13"
        Me.pbp13.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp13.Size = New System.Drawing.Size(136, 24)
        Me.pbp13.TabIndex = 187
        Me.bp12.Location = New System.Drawing.Point(856, 335)
        Me.bp12.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp12.Name = "bp12"
        Me.bp12.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp12.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp12.Size = New System.Drawing.Size(136, 24)
        Me.bp12.TabIndex = 188
        Me.pbp12.Location = New System.Drawing.Point(714, 335)
        Me.pbp12.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp12.Name = "pbp12"
        Me.pbp12.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp12.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp12.Size = New System.Drawing.Size(136, 24)
        Me.pbp12.TabIndex = 203
        Me.bp11.Location = New System.Drawing.Point(856, 305)
        Me.bp11.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp11.Name = "bp11"
        Me.bp11.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp11.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp11.Size = New System.Drawing.Size(136, 24)
        Me.bp11.TabIndex = 216
        Me.pbp11.Location = New System.Drawing.Point(714, 305)
        Me.pbp11.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp11.Name = "pbp11"
        Me.pbp11.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp11.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp11.Size = New System.Drawing.Size(136, 24)
        Me.pbp11.TabIndex = 213
        Me.bp10.Location = New System.Drawing.Point(856, 275)
        Me.bp10.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp10.Name = "bp10"
        Me.bp10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp10.Size = New System.Drawing.Size(136, 24)
        Me.bp10.TabIndex = 214
        Me.pbp10.Location = New System.Drawing.Point(714, 275)
        Me.pbp10.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp10.Name = "pbp10"
        Me.pbp10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp10.Size = New System.Drawing.Size(136, 24)
    End Sub

End Class
