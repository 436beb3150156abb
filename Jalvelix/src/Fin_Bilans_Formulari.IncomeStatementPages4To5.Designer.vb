Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraLabel139.Location = New System.Drawing.Point(15, 449)
        Me.UltraLabel139.Name = "UltraLabel139"
        Me.UltraLabel139.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel139.TabIndex = 73
        Me.UltraLabel139.Text = "Промени на ревалоризациските резерви за нетековни средства (+)"
        Appearance21.TextHAlignAsString = "Left"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel140.Appearance = Appearance21
        Me.UltraLabel140.Location = New System.Drawing.Point(795, 371)
        Me.UltraLabel140.Name = "UltraLabel140"
        Me.UltraLabel140.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel140.TabIndex = 76
        Me.UltraLabel140.Text = "276"
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel141.Appearance = Appearance6
        Me.UltraLabel141.Location = New System.Drawing.Point(17, 345)
        Me.UltraLabel141.Name = "UltraLabel141"
        Me.UltraLabel141.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel141.TabIndex = 79
        Me.UltraLabel141.Text = "Добивки од повторно мерење на финансиски средства расположиви за продажба"
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel142.Appearance = Appearance5
        Me.UltraLabel142.Location = New System.Drawing.Point(793, 189)
        Me.UltraLabel142.Name = "UltraLabel142"
        Me.UltraLabel142.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel142.TabIndex = 78
        Me.UltraLabel142.Text = "269"
        Appearance31.TextHAlignAsString = "Left"
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel143.Appearance = Appearance31
        Me.UltraLabel143.Location = New System.Drawing.Point(15, 163)
        Me.UltraLabel143.Name = "UltraLabel143"
        Me.UltraLabel143.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel143.TabIndex = 77
        Me.UltraLabel143.Text = "Разводнета заработувачка по акција од прекинато работење"
        Appearance30.TextHAlignAsString = "Left"
        Appearance30.TextVAlignAsString = "Middle"
        Me.UltraLabel144.Appearance = Appearance30
        Me.UltraLabel144.Location = New System.Drawing.Point(793, 449)
        Me.UltraLabel144.Name = "UltraLabel144"
        Me.UltraLabel144.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel144.TabIndex = 72
        Me.UltraLabel144.Text = "279"
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel145.Appearance = Appearance11
        Me.UltraLabel145.Location = New System.Drawing.Point(15, 423)
        Me.UltraLabel145.Name = "UltraLabel145"
        Me.UltraLabel145.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel145.TabIndex = 67
        Me.UltraLabel145.Text = "Ефективен дел од загуби од хеџинг инструменти за хеџирање на парични текови"
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel146.Appearance = Appearance10
        Me.UltraLabel146.Location = New System.Drawing.Point(795, 345)
        Me.UltraLabel146.Name = "UltraLabel146"
        Me.UltraLabel146.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel146.TabIndex = 66
        Me.UltraLabel146.Text = "275"
        Appearance26.TextHAlignAsString = "Left"
        Appearance26.TextVAlignAsString = "Middle"
        Me.UltraLabel147.Appearance = Appearance26
        Me.UltraLabel147.Location = New System.Drawing.Point(17, 319)
        Me.UltraLabel147.Name = "UltraLabel147"
        Me.UltraLabel147.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel147.TabIndex = 65
        Me.UltraLabel147.Text = "Загуби кои произлегуваат од преведување на странско работење"
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.TextVAlignAsString = "Middle"
        Me.UltraLabel148.Appearance = Appearance25
        Me.UltraLabel148.Location = New System.Drawing.Point(793, 163)
        Me.UltraLabel148.Name = "UltraLabel148"
        Me.UltraLabel148.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel148.TabIndex = 68
        Me.UltraLabel148.Text = "268"
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel149.Appearance = Appearance14
        Me.UltraLabel149.Location = New System.Drawing.Point(15, 137)
        Me.UltraLabel149.Name = "UltraLabel149"
        Me.UltraLabel149.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel149.TabIndex = 71
        Me.UltraLabel149.Text = "Основна заработувачка по акција од прекинато работење"
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel150.Appearance = Appearance13
        Me.UltraLabel150.Location = New System.Drawing.Point(793, 423)
        Me.UltraLabel150.Name = "UltraLabel150"
        Me.UltraLabel150.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel150.TabIndex = 70
        Me.UltraLabel150.Text = "278"
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel151.Appearance = Appearance16
        Me.UltraLabel151.Location = New System.Drawing.Point(15, 397)
        Me.UltraLabel151.Name = "UltraLabel151"
        Me.UltraLabel151.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel151.TabIndex = 69
        Me.UltraLabel151.Text = "Ефективен дел од добивки од хеџинг инструменти за хеџирање на парични текови"
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel152.Appearance = Appearance15
        Me.UltraLabel152.Location = New System.Drawing.Point(795, 319)
        Me.UltraLabel152.Name = "UltraLabel152"
        Me.UltraLabel152.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel152.TabIndex = 80
        Me.UltraLabel152.Text = "274"
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel153.Appearance = Appearance18
        Me.UltraLabel153.Location = New System.Drawing.Point(17, 293)
        Me.UltraLabel153.Name = "UltraLabel153"
        Me.UltraLabel153.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel153.TabIndex = 91
        Me.UltraLabel153.Text = "Добивки кои произлегуваат од преведување на странско работење"
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel154.Appearance = Appearance17
        Me.UltraLabel154.Location = New System.Drawing.Point(793, 136)
        Me.UltraLabel154.Name = "UltraLabel154"
        Me.UltraLabel154.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel154.TabIndex = 90
        Me.UltraLabel154.Text = "267"
        Appearance28.TextHAlignAsString = "Left"
        Appearance28.TextVAlignAsString = "Middle"
        Me.UltraLabel155.Appearance = Appearance28
        Me.UltraLabel155.Location = New System.Drawing.Point(793, 111)
        Me.UltraLabel155.Name = "UltraLabel155"
        Me.UltraLabel155.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel155.TabIndex = 89
        Me.UltraLabel155.Text = "266"
        Appearance27.TextHAlignAsString = "Left"
        Appearance27.TextVAlignAsString = "Middle"
        Me.UltraLabel156.Appearance = Appearance27
        Me.UltraLabel156.Location = New System.Drawing.Point(15, 111)
        Me.UltraLabel156.Name = "UltraLabel156"
        Me.UltraLabel156.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel156.TabIndex = 92
        Me.UltraLabel156.Text = "Вкупна разводнета заработувачка по акција"
        Appearance27122.TextHAlignAsString = "Left"
        Appearance27122.TextVAlignAsString = "Middle"
        Me.UltraLabel157.Appearance = Appearance27122
        Me.UltraLabel157.Location = New System.Drawing.Point(795, 293)
        Me.UltraLabel157.Name = "UltraLabel157"
        Me.UltraLabel157.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel157.TabIndex = 95
        Me.UltraLabel157.Text = "273"
        Appearance20.TextHAlignAsString = "Left"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel158.Appearance = Appearance20
        Me.UltraLabel158.Location = New System.Drawing.Point(17, 267)
        Me.UltraLabel158.Name = "UltraLabel158"
        Me.UltraLabel158.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel158.TabIndex = 94
        Me.UltraLabel158.Text = "Останата сеопфатна загуба (274+276+278+280+282+284) - (273+275+277+279+281+283)"
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel159.Appearance = Appearance19
        Me.UltraLabel159.Location = New System.Drawing.Point(793, 85)
        Me.UltraLabel159.Name = "UltraLabel159"
        Me.UltraLabel159.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel159.TabIndex = 93
        Me.UltraLabel159.Text = "265"
        Appearance158.TextHAlignAsString = "Left"
        Appearance158.TextVAlignAsString = "Middle"
        Me.UltraLabel160.Appearance = Appearance158
        Me.UltraLabel160.Location = New System.Drawing.Point(15, 85)
        Me.UltraLabel160.Name = "UltraLabel160"
        Me.UltraLabel160.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel160.TabIndex = 88
        Me.UltraLabel160.Text = "Вкупна основна заработувачка по акција"
        Appearance157.TextHAlignAsString = "Left"
        Appearance157.TextVAlignAsString = "Middle"
        Me.UltraLabel161.Appearance = Appearance157
        Me.UltraLabel161.Location = New System.Drawing.Point(795, 267)
        Me.UltraLabel161.Name = "UltraLabel161"
        Me.UltraLabel161.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel161.TabIndex = 83
        Me.UltraLabel161.Text = "272"
        Appearance156.TextHAlignAsString = "Left"
        Appearance156.TextVAlignAsString = "Middle"
        Me.UltraLabel162.Appearance = Appearance156
        Me.UltraLabel162.Location = New System.Drawing.Point(793, 59)
        Me.UltraLabel162.Name = "UltraLabel162"
        Me.UltraLabel162.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel162.TabIndex = 82
        Me.UltraLabel162.Text = "264"
        Appearance155.TextHAlignAsString = "Left"
        Appearance155.TextVAlignAsString = "Middle"
        Me.UltraLabel163.Appearance = Appearance155
        Me.UltraLabel163.Location = New System.Drawing.Point(17, 241)
        Me.UltraLabel163.Name = "UltraLabel163"
        Me.UltraLabel163.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel163.TabIndex = 81
        Me.UltraLabel163.Text = "Останата сеопфатна добивка  (273+275+277+279+281+283) - (274+276+278+280+282+284)"
        Appearance154.TextHAlignAsString = "Left"
        Appearance154.TextVAlignAsString = "Middle"
        Me.UltraLabel164.Appearance = Appearance154
        Me.UltraLabel164.Location = New System.Drawing.Point(795, 241)
        Me.UltraLabel164.Name = "UltraLabel164"
        Me.UltraLabel164.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel164.TabIndex = 84
        Me.UltraLabel164.Text = "271"
        Appearance153.TextHAlignAsString = "Left"
        Appearance153.TextVAlignAsString = "Middle"
        Me.UltraLabel165.Appearance = Appearance153
        Me.UltraLabel165.Location = New System.Drawing.Point(15, 59)
        Me.UltraLabel165.Name = "UltraLabel165"
        Me.UltraLabel165.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel165.TabIndex = 87
        Me.UltraLabel165.Text = "ЗАРАБОТУВАЧКА ПО АКЦИЈА"
        Appearance152.TextHAlignAsString = "Left"
        Appearance152.TextVAlignAsString = "Middle"
        Me.UltraLabel166.Appearance = Appearance152
        Me.UltraLabel166.Location = New System.Drawing.Point(793, 33)
        Me.UltraLabel166.Name = "UltraLabel166"
        Me.UltraLabel166.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel166.TabIndex = 86
        Me.UltraLabel166.Text = "263"
        Appearance151.TextHAlignAsString = "Left"
        Appearance151.TextVAlignAsString = "Middle"
        Me.UltraLabel167.Appearance = Appearance151
        Me.UltraLabel167.Location = New System.Drawing.Point(17, 215)
        Me.UltraLabel167.Name = "UltraLabel167"
        Me.UltraLabel167.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel167.TabIndex = 85
        Me.UltraLabel167.Text = "Загуба за годината"
        Appearance150.TextHAlignAsString = "Left"
        Appearance150.TextVAlignAsString = "Middle"
        Me.UltraLabel168.Appearance = Appearance150
        Me.UltraLabel168.Location = New System.Drawing.Point(15, 33)
        Me.UltraLabel168.Name = "UltraLabel168"
        Me.UltraLabel168.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel168.TabIndex = 75
        Me.UltraLabel168.Text = "Загуба која се однесува на неконтролираното учество"
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel915)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel914)
        Me.UltraTabPageControl9.Controls.Add(Me.pbu293)
        Me.UltraTabPageControl9.Controls.Add(Me.bu293)
        Me.UltraTabPageControl9.Controls.Add(Me.pbu292)
        Me.UltraTabPageControl9.Controls.Add(Me.bu292)
        Me.UltraTabPageControl9.Controls.Add(Me.pbu291)
        Me.UltraTabPageControl9.Controls.Add(Me.bu291)
        Me.UltraTabPageControl9.Controls.Add(Me.pbu290)
        Me.UltraTabPageControl9.Controls.Add(Me.bu290)
        Me.UltraTabPageControl9.Controls.Add(Me.pbu289)
        Me.UltraTabPageControl9.Controls.Add(Me.bu289)
        Me.UltraTabPageControl9.Controls.Add(Me.pbu288)
        Me.UltraTabPageControl9.Controls.Add(Me.bu288)
        Me.UltraTabPageControl9.Controls.Add(Me.pbu287)
        Me.UltraTabPageControl9.Controls.Add(Me.bu287)
        Me.UltraTabPageControl9.Controls.Add(Me.pbu286)
        Me.UltraTabPageControl9.Controls.Add(Me.bu286)
        Me.UltraTabPageControl9.Controls.Add(Me.pbu285)
        Me.UltraTabPageControl9.Controls.Add(Me.bu285)
        Me.UltraTabPageControl9.Controls.Add(Me.pbu284)
        Me.UltraTabPageControl9.Controls.Add(Me.bu284)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel178)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel179)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel184)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel185)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel190)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel191)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel196)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel197)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel198)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel200)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel201)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel202)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel203)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel204)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel205)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel206)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel207)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel208)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel209)
        Me.UltraTabPageControl9.Controls.Add(Me.UltraLabel210)
        Me.UltraTabPageControl9.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl9.Name = "UltraTabPageControl9"
        Me.UltraTabPageControl9.Size = New System.Drawing.Size(998, 585)
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.UltraLabel915.Appearance = Appearance92
        Me.UltraLabel915.Location = New System.Drawing.Point(837, 9)
        Me.UltraLabel915.Name = "UltraLabel915"
        Me.UltraLabel915.Size = New System.Drawing.Size(148, 20)
        Me.UltraLabel915.TabIndex = 104
        Me.UltraLabel915.Text = "ТЕКОВНА"
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.UltraLabel914.Appearance = Appearance90
        Me.UltraLabel914.Location = New System.Drawing.Point(640, 9)
        Me.UltraLabel914.Name = "UltraLabel914"
        Me.UltraLabel914.Size = New System.Drawing.Size(148, 20)
        Me.UltraLabel914.TabIndex = 104
        Me.UltraLabel914.Text = "ПРЕТХОДНА"
        '
        'pbu293
        '
        Me.pbu293.Location = New System.Drawing.Point(640, 268)
        Me.pbu293.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu293.Name = "pbu293"
        Me.pbu293.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu293.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu293.Size = New System.Drawing.Size(148, 21)
        Me.pbu293.TabIndex = 9
        '
        'bu293
        '
        Me.bu293.Location = New System.Drawing.Point(837, 268)
        Me.bu293.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu293.Name = "bu293"
        Me.bu293.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu293.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu293.Size = New System.Drawing.Size(148, 21)
        Me.bu293.TabIndex = 19
        '
        'pbu292
        '
        Me.pbu292.Location = New System.Drawing.Point(640, 242)
        Me.pbu292.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu292.Name = "pbu292"
        Me.pbu292.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu292.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu292.Size = New System.Drawing.Size(148, 21)
        Me.pbu292.TabIndex = 8
        '
        'bu292
        '
        Me.bu292.Location = New System.Drawing.Point(837, 242)
        Me.bu292.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu292.Name = "bu292"
        Me.bu292.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu292.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu292.Size = New System.Drawing.Size(148, 21)
        Me.bu292.TabIndex = 18
        '
        'pbu291
        '
        Me.pbu291.Location = New System.Drawing.Point(640, 216)
        Me.pbu291.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu291.Name = "pbu291"
        Me.pbu291.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu291.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu291.Size = New System.Drawing.Size(148, 21)
        Me.pbu291.TabIndex = 7
        '
        'bu291
        '
        Me.bu291.Location = New System.Drawing.Point(837, 216)
        Me.bu291.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu291.Name = "bu291"
        Me.bu291.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu291.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu291.Size = New System.Drawing.Size(148, 21)
        Me.bu291.TabIndex = 17
        '
        'pbu290
        '
        Me.pbu290.Location = New System.Drawing.Point(640, 190)
        Me.pbu290.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu290.Name = "pbu290"
        Me.pbu290.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu290.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu290.Size = New System.Drawing.Size(148, 21)
        Me.pbu290.TabIndex = 6
        '
        'bu290
        '
        Me.bu290.Location = New System.Drawing.Point(837, 190)
        Me.bu290.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu290.Name = "bu290"
        Me.bu290.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu290.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu290.Size = New System.Drawing.Size(148, 21)
        Me.bu290.TabIndex = 16
        '
        'pbu289
        '
        Me.pbu289.Location = New System.Drawing.Point(640, 164)
        Me.pbu289.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu289.Name = "pbu289"
        Me.pbu289.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu289.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu289.Size = New System.Drawing.Size(148, 21)
        Me.pbu289.TabIndex = 5
        '
        'bu289
        '
        Me.bu289.Location = New System.Drawing.Point(837, 164)
        Me.bu289.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu289.Name = "bu289"
        Me.bu289.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu289.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu289.Size = New System.Drawing.Size(148, 21)
        Me.bu289.TabIndex = 15
        '
        'pbu288
        '
        Me.pbu288.Location = New System.Drawing.Point(640, 138)
        Me.pbu288.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu288.Name = "pbu288"
        Me.pbu288.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu288.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu288.Size = New System.Drawing.Size(148, 21)
        Me.pbu288.TabIndex = 4
        '
        'bu288
        '
        Me.bu288.Location = New System.Drawing.Point(837, 138)
        Me.bu288.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu288.Name = "bu288"
        Me.bu288.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu288.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu288.Size = New System.Drawing.Size(148, 21)
        Me.bu288.TabIndex = 14
        '
        'pbu287
        '
        Me.pbu287.Location = New System.Drawing.Point(640, 112)
        Me.pbu287.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu287.Name = "pbu287"
        Me.pbu287.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu287.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu287.Size = New System.Drawing.Size(148, 21)
        Me.pbu287.TabIndex = 3
        '
        'bu287
        '
        Me.bu287.Location = New System.Drawing.Point(837, 112)
        Me.bu287.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu287.Name = "bu287"
        Me.bu287.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu287.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu287.Size = New System.Drawing.Size(148, 21)
        Me.bu287.TabIndex = 13
        '
        'pbu286
        '
        Me.pbu286.Location = New System.Drawing.Point(640, 86)
        Me.pbu286.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu286.Name = "pbu286"
        Me.pbu286.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu286.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu286.Size = New System.Drawing.Size(148, 21)
        Me.pbu286.TabIndex = 2
        '
        'bu286
        '
        Me.bu286.Location = New System.Drawing.Point(837, 86)
        Me.bu286.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu286.Name = "bu286"
        Me.bu286.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu286.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu286.Size = New System.Drawing.Size(148, 21)
        Me.bu286.TabIndex = 12
        '
        'pbu285
        '
        Me.pbu285.Location = New System.Drawing.Point(640, 60)
        Me.pbu285.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu285.Name = "pbu285"
        Me.pbu285.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu285.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu285.Size = New System.Drawing.Size(148, 21)
        Me.pbu285.TabIndex = 1
        '
        'bu285
        '
        Me.bu285.Location = New System.Drawing.Point(837, 60)
        Me.bu285.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu285.Name = "bu285"
        Me.bu285.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu285.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu285.Size = New System.Drawing.Size(148, 21)
        Me.bu285.TabIndex = 11
        '
        'pbu284
        '
        Me.pbu284.Location = New System.Drawing.Point(640, 35)
        Me.pbu284.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu284.Name = "pbu284"
        Me.pbu284.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu284.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu284.Size = New System.Drawing.Size(148, 21)
        Me.pbu284.TabIndex = 0
        '
        'bu284
        '
        Me.bu284.Location = New System.Drawing.Point(837, 35)
        Me.bu284.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu284.Name = "bu284"
        Me.bu284.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu284.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu284.Size = New System.Drawing.Size(148, 21)
        Me.bu284.TabIndex = 10
        '
        'UltraLabel178
        '
        Appearance55.TextHAlignAsString = "Left"
        Appearance55.TextVAlignAsString = "Middle"
        Me.UltraLabel178.Appearance = Appearance55
        Me.UltraLabel178.Location = New System.Drawing.Point(794, 217)
        Me.UltraLabel178.Name = "UltraLabel178"
        Me.UltraLabel178.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel178.TabIndex = 103
        Me.UltraLabel178.Text = "291"
        '
        'UltraLabel179
        '
        Appearance54.TextHAlignAsString = "Left"
        Appearance54.TextVAlignAsString = "Middle"
        Me.UltraLabel179.Appearance = Appearance54
        Me.UltraLabel179.Location = New System.Drawing.Point(16, 191)
        Me.UltraLabel179.Name = "UltraLabel179"
        Me.UltraLabel179.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel179.TabIndex = 99
        Me.UltraLabel179.Text = " Сеопфатна добивка која припаѓа на неконтролираното учество"
        '
        'UltraLabel184
        '
        Appearance51.TextHAlignAsString = "Left"
        Appearance51.TextVAlignAsString = "Middle"
        Me.UltraLabel184.Appearance = Appearance51
        Me.UltraLabel184.Location = New System.Drawing.Point(794, 191)
        Me.UltraLabel184.Name = "UltraLabel184"
        Me.UltraLabel184.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel184.TabIndex = 78
        Me.UltraLabel184.Text = "290"
        '
        'UltraLabel185
        '
        Appearance53.TextHAlignAsString = "Left"
        Appearance53.TextVAlignAsString = "Middle"
        Me.UltraLabel185.Appearance = Appearance53
        Me.UltraLabel185.Location = New System.Drawing.Point(16, 165)
        Me.UltraLabel185.Name = "UltraLabel185"
        Me.UltraLabel185.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel185.TabIndex = 77
        Me.UltraLabel185.Text = " Сеопфатна добивка која им припаѓа на имателите на акции на матичното друштво"
        '
        'UltraLabel190
        '
        Appearance59.TextHAlignAsString = "Left"
        Appearance59.TextVAlignAsString = "Middle"
        Me.UltraLabel190.Appearance = Appearance59
        Me.UltraLabel190.Location = New System.Drawing.Point(794, 165)
        Me.UltraLabel190.Name = "UltraLabel190"
        Me.UltraLabel190.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel190.TabIndex = 68
        Me.UltraLabel190.Text = "289"
        '
        'UltraLabel191
        '
        Appearance58.TextHAlignAsString = "Left"
        Appearance58.TextVAlignAsString = "Middle"
        Me.UltraLabel191.Appearance = Appearance58
        Me.UltraLabel191.Location = New System.Drawing.Point(16, 139)
        Me.UltraLabel191.Name = "UltraLabel191"
        Me.UltraLabel191.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel191.TabIndex = 71
        Me.UltraLabel191.Text = " Вкупна сеопфатна добивка за годината (269+286) или  (286-270) "
        '
        'UltraLabel196
        '
        Appearance60.TextHAlignAsString = "Left"
        Appearance60.TextVAlignAsString = "Middle"
        Me.UltraLabel196.Appearance = Appearance60
        Me.UltraLabel196.Location = New System.Drawing.Point(794, 138)
        Me.UltraLabel196.Name = "UltraLabel196"
        Me.UltraLabel196.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel196.TabIndex = 90
        Me.UltraLabel196.Text = "288"
        '
        'UltraLabel197
        '
        Appearance67.TextHAlignAsString = "Left"
        Appearance67.TextVAlignAsString = "Middle"
        Me.UltraLabel197.Appearance = Appearance67
        Me.UltraLabel197.Location = New System.Drawing.Point(794, 113)
        Me.UltraLabel197.Name = "UltraLabel197"
        Me.UltraLabel197.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel197.TabIndex = 89
        Me.UltraLabel197.Text = "287"
        '
        'UltraLabel198
        '
        Appearance66.TextHAlignAsString = "Left"
        Appearance66.TextVAlignAsString = "Middle"
        Me.UltraLabel198.Appearance = Appearance66
        Me.UltraLabel198.Location = New System.Drawing.Point(16, 113)
        Me.UltraLabel198.Name = "UltraLabel198"
        Me.UltraLabel198.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel198.TabIndex = 92
        Me.UltraLabel198.Text = " Нето останата сеопфатна загуба (285-271) или (272+285) "
        '
        'UltraLabel200
        '
        Appearance65.TextHAlignAsString = "Left"
        Appearance65.TextVAlignAsString = "Middle"
        Me.UltraLabel200.Appearance = Appearance65
        Me.UltraLabel200.Location = New System.Drawing.Point(18, 269)
        Me.UltraLabel200.Name = "UltraLabel200"
        Me.UltraLabel200.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel200.TabIndex = 94
        Me.UltraLabel200.Text = " Сеопфатна загуба која припаѓа на неконтролираното учество"
    End Sub

End Class
