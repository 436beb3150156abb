Partial Class fin_DDV_prijava
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'a10
        '
        Me.a10.Location = New System.Drawing.Point(548, 202)
        Me.a10.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a10.Name = "a10"
        Me.a10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a10.Size = New System.Drawing.Size(145, 24)
        Me.a10.TabIndex = 9
        '
        'UltraLabel11
        '
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance8
        Me.UltraLabel11.Location = New System.Drawing.Point(511, 142)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel11.TabIndex = 2
        Me.UltraLabel11.Text = "08"
        '
        'UltraLabel22
        '
        Appearance49.BackColor = System.Drawing.Color.Transparent
        Appearance49.TextHAlignAsString = "Right"
        Appearance49.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance49
        Me.UltraLabel22.Location = New System.Drawing.Point(9, 231)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel22.TabIndex = 0
        Me.UltraLabel22.Text = "Промет во земјата за кој данокот го пресметува примателот на прометот (пренесува" & _
            "ње на даночна обврска согласно член 32-а )"
        '
        'UltraLabel8
        '
        Appearance52.BackColor = System.Drawing.Color.Transparent
        Appearance52.TextHAlignAsString = "Right"
        Appearance52.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance52
        Me.UltraLabel8.Location = New System.Drawing.Point(511, 82)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel8.TabIndex = 2
        Me.UltraLabel8.Text = "05"
        '
        'a11
        '
        Me.a11.Location = New System.Drawing.Point(548, 232)
        Me.a11.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a11.Name = "a11"
        Me.a11.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a11.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a11.Size = New System.Drawing.Size(145, 24)
        Me.a11.TabIndex = 10
        '
        'UltraLabel53
        '
        Appearance55.BackColor = System.Drawing.Color.Transparent
        Appearance55.TextHAlignAsString = "Right"
        Appearance55.TextVAlignAsString = "Middle"
        Me.UltraLabel53.Appearance = Appearance55
        Me.UltraLabel53.Location = New System.Drawing.Point(511, 21)
        Me.UltraLabel53.Name = "UltraLabel53"
        Me.UltraLabel53.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel53.TabIndex = 2
        Me.UltraLabel53.Text = "01"
        '
        'UltraLabel25
        '
        Appearance40.BackColor = System.Drawing.Color.Transparent
        Appearance40.TextHAlignAsString = "Right"
        Appearance40.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance40
        Me.UltraLabel25.Location = New System.Drawing.Point(9, 261)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel25.TabIndex = 0
        Me.UltraLabel25.Text = "Примен промет извршен од страна на даночни обврзници кои немаат седиште во земјат" & _
            "а по општа даночна стапка (член 32 точка 4 и 5)"
        '
        'UltraLabel5
        '
        Appearance54.BackColor = System.Drawing.Color.Transparent
        Appearance54.TextHAlignAsString = "Right"
        Appearance54.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance54
        Me.UltraLabel5.Location = New System.Drawing.Point(511, 52)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel5.TabIndex = 2
        Me.UltraLabel5.Text = "03"
        '
        'a16
        '
        Me.a16.Location = New System.Drawing.Point(548, 322)
        Me.a16.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a16.Name = "a16"
        Me.a16.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a16.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a16.Size = New System.Drawing.Size(145, 24)
        Me.a16.TabIndex = 15
        '
        'UltraLabel47
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel47.Appearance = Appearance4
        Me.UltraLabel47.Location = New System.Drawing.Point(9, 351)
        Me.UltraLabel47.Name = "UltraLabel47"
        Me.UltraLabel47.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel47.TabIndex = 0
        Me.UltraLabel47.Text = "Примен промет во земјата за кој данокот го пресметува примателот на прометот по п" & _
            "овластена даночна стапка (член 32-а)"
        '
        'UltraLabel44
        '
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel44.Appearance = Appearance14
        Me.UltraLabel44.Location = New System.Drawing.Point(9, 322)
        Me.UltraLabel44.Name = "UltraLabel44"
        Me.UltraLabel44.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel44.TabIndex = 0
        Me.UltraLabel44.Text = "Примен промет во земјата за кој данокот го пресметува примателот на прометот по о" & _
            "пшта даночна стапка (член 32-а)"
        '
        'a20
        '
        Me.a20.Location = New System.Drawing.Point(800, 382)
        Me.a20.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a20.Name = "a20"
        Me.a20.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a20.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a20.Size = New System.Drawing.Size(145, 24)
        Me.a20.TabIndex = 19
        '
        'UltraLabel18
        '
        Appearance37.BackColor = System.Drawing.Color.Transparent
        Appearance37.TextHAlignAsString = "Right"
        Appearance37.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance37
        Me.UltraLabel18.Location = New System.Drawing.Point(9, 290)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel18.TabIndex = 0
        Me.UltraLabel18.Text = "Примен промет извршен од страна на даночни обврзници кои немаат седиште во земјат" & _
            "а по повластена даночна стапка (член 32 точка 4 и 5)"
        '
        'a19
        '
        Me.a19.Location = New System.Drawing.Point(800, 352)
        Me.a19.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a19.Name = "a19"
        Me.a19.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a19.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a19.Size = New System.Drawing.Size(145, 24)
        Me.a19.TabIndex = 18
        '
        'a18
        '
        Me.a18.Location = New System.Drawing.Point(548, 352)
        Me.a18.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a18.Name = "a18"
        Me.a18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a18.Size = New System.Drawing.Size(145, 24)
        Me.a18.TabIndex = 17
        '
        'a17
        '
        Me.a17.Location = New System.Drawing.Point(800, 321)
        Me.a17.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a17.Name = "a17"
        Me.a17.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a17.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a17.Size = New System.Drawing.Size(145, 24)
        Me.a17.TabIndex = 16
        '
        'UltraLabel9
        '
        Appearance50.BackColor = System.Drawing.Color.Transparent
        Appearance50.TextHAlignAsString = "Right"
        Appearance50.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance50
        Me.UltraLabel9.Location = New System.Drawing.Point(9, 382)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel9.TabIndex = 0
        Me.UltraLabel9.Text = "Вкупен ДДВ (02+04+06+13+15+17+19)"
        '
        'a14
        '
        Me.a14.Location = New System.Drawing.Point(548, 292)
        Me.a14.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a14.Name = "a14"
        Me.a14.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a14.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a14.Size = New System.Drawing.Size(145, 24)
        Me.a14.TabIndex = 13
        '
        'a2
        '
        Me.a2.Location = New System.Drawing.Point(800, 21)
        Me.a2.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a2.Name = "a2"
        Me.a2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a2.Size = New System.Drawing.Size(145, 24)
        Me.a2.TabIndex = 1
        '
        'a15
        '
        Me.a15.Location = New System.Drawing.Point(800, 291)
        Me.a15.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a15.Name = "a15"
        Me.a15.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a15.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a15.Size = New System.Drawing.Size(145, 24)
        Me.a15.TabIndex = 14
        '
        'a4
        '
        Me.a4.Location = New System.Drawing.Point(800, 51)
        Me.a4.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a4.Name = "a4"
        Me.a4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a4.Size = New System.Drawing.Size(145, 24)
        Me.a4.TabIndex = 3
        '
        'a12
        '
        Me.a12.Location = New System.Drawing.Point(548, 262)
        Me.a12.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a12.Name = "a12"
        Me.a12.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a12.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a12.Size = New System.Drawing.Size(145, 24)
        Me.a12.TabIndex = 11
        '
        'a6
        '
        Me.a6.Location = New System.Drawing.Point(800, 81)
        Me.a6.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a6.Name = "a6"
        Me.a6.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a6.Size = New System.Drawing.Size(145, 24)
        Me.a6.TabIndex = 5
        '
        'a13
        '
        Me.a13.Location = New System.Drawing.Point(800, 261)
        Me.a13.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a13.Name = "a13"
        Me.a13.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a13.Size = New System.Drawing.Size(145, 24)
        Me.a13.TabIndex = 12
        '
        'UltraGroupBox1
        '
        Appearance53.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox1.Appearance = Appearance53
        Me.UltraGroupBox1.Controls.Add(Me.a21)
        Me.UltraGroupBox1.Controls.Add(Me.c32)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel31)
        Me.UltraGroupBox1.Controls.Add(Me.c31)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel34)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel15)
        Me.UltraGroupBox1.Controls.Add(Me.a23)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel51)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel37)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel48)
        Me.UltraGroupBox1.Controls.Add(Me.a25)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel45)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel40)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel42)
        Me.UltraGroupBox1.Controls.Add(Me.a27)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel39)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel43)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel36)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel46)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel33)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel49)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel28)
        Me.UltraGroupBox1.Controls.Add(Me.a22)
        Me.UltraGroupBox1.Controls.Add(Me.a24)
        Me.UltraGroupBox1.Controls.Add(Me.a26)
        Me.UltraGroupBox1.Controls.Add(Me.a28)
        Me.UltraGroupBox1.Controls.Add(Me.a29)
        Me.UltraGroupBox1.Controls.Add(Me.a30)
        Me.UltraGroupBox1.Controls.Add(Me.a31)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel41)
        Me.UltraGroupBox1.Controls.Add(Me.a32)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel38)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel32)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel35)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(18, 450)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(962, 271)
        Me.UltraGroupBox1.TabIndex = 32
        Me.UltraGroupBox1.Text = "ВЛЕЗНИ ИСПОЛНУВАЊА СО ПРАВО НА ОДБИВКА"
        '
        'a21
        '
        Me.a21.Location = New System.Drawing.Point(548, 22)
        Me.a21.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a21.Name = "a21"
        Me.a21.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a21.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a21.Size = New System.Drawing.Size(145, 24)
        Me.a21.TabIndex = 20
        '
        'c32
        '
        Me.c32.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.c32.Location = New System.Drawing.Point(769, 231)
        Me.c32.Name = "c32"
        Me.c32.Size = New System.Drawing.Size(25, 24)
        Me.c32.TabIndex = 3
        '
        'UltraLabel31
        '
        Appearance38.BackColor = System.Drawing.Color.Transparent
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance38
        Me.UltraLabel31.Location = New System.Drawing.Point(9, 21)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel31.TabIndex = 0
        Me.UltraLabel31.Text = "Влезен промет"
        '
        'c31
        '
        Me.c31.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.c31.Location = New System.Drawing.Point(769, 201)
        Me.c31.Name = "c31"
        Me.c31.Size = New System.Drawing.Size(25, 24)
        Me.c31.TabIndex = 3
        '
        'UltraLabel34
        '
        Appearance39.BackColor = System.Drawing.Color.Transparent
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance39
        Me.UltraLabel34.Location = New System.Drawing.Point(9, 51)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel34.TabIndex = 0
        Me.UltraLabel34.Text = "Влезен промет за кој данокот го пресметува примателот на прометот (член 32 точка " & _
            "4 и 5) "
        '
        'UltraLabel15
        '
        Appearance41.BackColor = System.Drawing.Color.Transparent
        Appearance41.TextHAlignAsString = "Right"
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance41
        Me.UltraLabel15.Location = New System.Drawing.Point(693, 228)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel15.TabIndex = 2
        Me.UltraLabel15.Text = "32"
        '
        'a23
        '
        Me.a23.Location = New System.Drawing.Point(548, 52)
        Me.a23.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a23.Name = "a23"
        Me.a23.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a23.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a23.Size = New System.Drawing.Size(145, 24)
        Me.a23.TabIndex = 22
        '
        'UltraLabel51
        '
        Appearance42.BackColor = System.Drawing.Color.Transparent
        Appearance42.TextHAlignAsString = "Right"
        Appearance42.TextVAlignAsString = "Middle"
        Me.UltraLabel51.Appearance = Appearance42
        Me.UltraLabel51.Location = New System.Drawing.Point(693, 198)
        Me.UltraLabel51.Name = "UltraLabel51"
        Me.UltraLabel51.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel51.TabIndex = 2
        Me.UltraLabel51.Text = "31"
        '
        'UltraLabel37
        '
        Appearance43.BackColor = System.Drawing.Color.Transparent
        Appearance43.TextHAlignAsString = "Right"
        Appearance43.TextVAlignAsString = "Middle"
        Me.UltraLabel37.Appearance = Appearance43
        Me.UltraLabel37.Location = New System.Drawing.Point(9, 81)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel37.TabIndex = 0
        Me.UltraLabel37.Text = "Влезен промет во земјата за кој данокот го пресметува примателот на прометот (чле" & _
            "н 32-a)"
        '
        'UltraLabel48
        '
        Appearance44.BackColor = System.Drawing.Color.Transparent
        Appearance44.TextHAlignAsString = "Right"
        Appearance44.TextVAlignAsString = "Middle"
        Me.UltraLabel48.Appearance = Appearance44
        Me.UltraLabel48.Location = New System.Drawing.Point(724, 171)
        Me.UltraLabel48.Name = "UltraLabel48"
        Me.UltraLabel48.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel48.TabIndex = 2
        Me.UltraLabel48.Text = "30"
        '
        'a25
        '
        Me.a25.Location = New System.Drawing.Point(548, 82)
        Me.a25.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a25.Name = "a25"
        Me.a25.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a25.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a25.Size = New System.Drawing.Size(145, 24)
        Me.a25.TabIndex = 24
        '
        'UltraLabel45
        '
        Appearance45.BackColor = System.Drawing.Color.Transparent
        Appearance45.TextHAlignAsString = "Right"
        Appearance45.TextVAlignAsString = "Middle"
        Me.UltraLabel45.Appearance = Appearance45
        Me.UltraLabel45.Location = New System.Drawing.Point(724, 141)
        Me.UltraLabel45.Name = "UltraLabel45"
        Me.UltraLabel45.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel45.TabIndex = 2
        Me.UltraLabel45.Text = "29"
        '
        'UltraLabel40
        '
        Appearance46.BackColor = System.Drawing.Color.Transparent
        Appearance46.TextHAlignAsString = "Right"
        Appearance46.TextVAlignAsString = "Middle"
        Me.UltraLabel40.Appearance = Appearance46
        Me.UltraLabel40.Location = New System.Drawing.Point(9, 111)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel40.TabIndex = 0
        Me.UltraLabel40.Text = "Увоз"
        '
        'UltraLabel42
        '
        Appearance47.BackColor = System.Drawing.Color.Transparent
        Appearance47.TextHAlignAsString = "Right"
        Appearance47.TextVAlignAsString = "Middle"
        Me.UltraLabel42.Appearance = Appearance47
        Me.UltraLabel42.Location = New System.Drawing.Point(724, 111)
        Me.UltraLabel42.Name = "UltraLabel42"
        Me.UltraLabel42.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel42.TabIndex = 2
        Me.UltraLabel42.Text = "28"
        '
        'a27
        '
        Me.a27.Location = New System.Drawing.Point(548, 112)
        Me.a27.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a27.Name = "a27"
        Me.a27.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a27.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a27.Size = New System.Drawing.Size(145, 24)
        Me.a27.TabIndex = 26
        '
        'UltraLabel39
        '
        Appearance48.BackColor = System.Drawing.Color.Transparent
        Appearance48.TextHAlignAsString = "Right"
        Appearance48.TextVAlignAsString = "Middle"
        Me.UltraLabel39.Appearance = Appearance48
        Me.UltraLabel39.Location = New System.Drawing.Point(724, 81)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel39.TabIndex = 2
        Me.UltraLabel39.Text = "26"
        '
        'UltraLabel43
        '
        Appearance51.BackColor = System.Drawing.Color.Transparent
        Appearance51.TextHAlignAsString = "Right"
        Appearance51.TextVAlignAsString = "Middle"
        Me.UltraLabel43.Appearance = Appearance51
        Me.UltraLabel43.Location = New System.Drawing.Point(9, 141)
        Me.UltraLabel43.Name = "UltraLabel43"
        Me.UltraLabel43.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel43.TabIndex = 0
        Me.UltraLabel43.Text = "Претходни даноци за одбивање (22+24+26+28)"
        '
        'UltraLabel36
        '
        Appearance56.BackColor = System.Drawing.Color.Transparent
        Appearance56.TextHAlignAsString = "Right"
        Appearance56.TextVAlignAsString = "Middle"
        Me.UltraLabel36.Appearance = Appearance56
        Me.UltraLabel36.Location = New System.Drawing.Point(724, 51)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel36.TabIndex = 2
        Me.UltraLabel36.Text = "24"
        '
        'UltraLabel46
        '
        Appearance57.BackColor = System.Drawing.Color.Transparent
        Appearance57.TextHAlignAsString = "Right"
        Appearance57.TextVAlignAsString = "Middle"
        Me.UltraLabel46.Appearance = Appearance57
        Me.UltraLabel46.Location = New System.Drawing.Point(9, 171)
        Me.UltraLabel46.Name = "UltraLabel46"
        Me.UltraLabel46.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel46.TabIndex = 0
        Me.UltraLabel46.Text = "Останати даноци, претходни даноци и износи за одбивање"
        '
        'UltraLabel33
        '
        Appearance58.BackColor = System.Drawing.Color.Transparent
        Appearance58.TextHAlignAsString = "Right"
        Appearance58.TextVAlignAsString = "Middle"
        Me.UltraLabel33.Appearance = Appearance58
        Me.UltraLabel33.Location = New System.Drawing.Point(724, 21)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel33.TabIndex = 2
        Me.UltraLabel33.Text = "22"
        '
        'UltraLabel49
        '
        Appearance59.BackColor = System.Drawing.Color.Transparent
        Appearance59.TextHAlignAsString = "Right"
        Appearance59.TextVAlignAsString = "Middle"
        Me.UltraLabel49.Appearance = Appearance59
        Me.UltraLabel49.Location = New System.Drawing.Point(9, 201)
        Me.UltraLabel49.Name = "UltraLabel49"
        Me.UltraLabel49.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel49.TabIndex = 0
        Me.UltraLabel49.Text = "Даночен долг / побарување  * Ако барате враќање на данокот, внесете ""x"" пред полето " & _
            "31"
        '
        'UltraLabel28
        '
        Appearance60.BackColor = System.Drawing.Color.Transparent
        Appearance60.TextHAlignAsString = "Right"
        Appearance60.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance60
        Me.UltraLabel28.Location = New System.Drawing.Point(9, 235)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel28.TabIndex = 0
        Me.UltraLabel28.Text = "Oтстапување на побарување  * Ако отстапувате побарување, внесете ""x"" пред поле 32"
        '
        'a22
        '
        Me.a22.Location = New System.Drawing.Point(800, 21)
        Me.a22.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a22.Name = "a22"
        Me.a22.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a22.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a22.Size = New System.Drawing.Size(145, 24)
        Me.a22.TabIndex = 21
        '
        'a24
        '
        Me.a24.Location = New System.Drawing.Point(800, 51)
        Me.a24.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a24.Name = "a24"
        Me.a24.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a24.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a24.Size = New System.Drawing.Size(145, 24)
        Me.a24.TabIndex = 23
        '
        'a26
        '
        Me.a26.Location = New System.Drawing.Point(800, 81)
        Me.a26.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a26.Name = "a26"
        Me.a26.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a26.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a26.Size = New System.Drawing.Size(145, 24)
        Me.a26.TabIndex = 25
        '
        'a28
        '
        Me.a28.Location = New System.Drawing.Point(800, 111)
        Me.a28.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a28.Name = "a28"
        Me.a28.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a28.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a28.Size = New System.Drawing.Size(145, 24)
        Me.a28.TabIndex = 27
        '
        'a29
        '
        Me.a29.Location = New System.Drawing.Point(800, 141)
        Me.a29.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a29.Name = "a29"
        Me.a29.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a29.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a29.Size = New System.Drawing.Size(145, 24)
        Me.a29.TabIndex = 28
        '
        'a30
        '
        Me.a30.Location = New System.Drawing.Point(800, 171)
        Me.a30.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a30.Name = "a30"
        Me.a30.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a30.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a30.Size = New System.Drawing.Size(145, 24)
        Me.a30.TabIndex = 29
        '
        'a31
        '
        Me.a31.Location = New System.Drawing.Point(800, 201)
        Me.a31.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.a31.Name = "a31"
        Me.a31.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a31.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a31.Size = New System.Drawing.Size(145, 24)
        Me.a31.TabIndex = 30
        '
        'UltraLabel41
        '
        Appearance61.BackColor = System.Drawing.Color.Transparent
        Appearance61.TextHAlignAsString = "Right"
        Appearance61.TextVAlignAsString = "Middle"
        Me.UltraLabel41.Appearance = Appearance61
        Me.UltraLabel41.Location = New System.Drawing.Point(511, 112)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel41.TabIndex = 2
        Me.UltraLabel41.Text = "27"
        '
        'a32
        '
        Me.a32.Location = New System.Drawing.Point(800, 231)
        Me.a32.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a32.Name = "a32"
        Me.a32.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.a32.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a32.Size = New System.Drawing.Size(145, 24)
        Me.a32.TabIndex = 31
        '
        'UltraLabel38
        '
        Appearance62.BackColor = System.Drawing.Color.Transparent
        Appearance62.TextHAlignAsString = "Right"
        Appearance62.TextVAlignAsString = "Middle"
        Me.UltraLabel38.Appearance = Appearance62
        Me.UltraLabel38.Location = New System.Drawing.Point(511, 82)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel38.TabIndex = 2
        Me.UltraLabel38.Text = "25"
        '
        'UltraLabel32
        '
        Appearance63.BackColor = System.Drawing.Color.Transparent
        Appearance63.TextHAlignAsString = "Right"
        Appearance63.TextVAlignAsString = "Middle"
        Me.UltraLabel32.Appearance = Appearance63
        Me.UltraLabel32.Location = New System.Drawing.Point(511, 22)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel32.TabIndex = 2
        Me.UltraLabel32.Text = "21"
        '
        'UltraLabel35
        '
        Appearance64.BackColor = System.Drawing.Color.Transparent
        Appearance64.TextHAlignAsString = "Right"
        Appearance64.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance64
        Me.UltraLabel35.Location = New System.Drawing.Point(511, 52)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel35.TabIndex = 2
        Me.UltraLabel35.Text = "23"
        '
        'UltraLabel52
        '
        Appearance65.BackColor = System.Drawing.Color.Transparent
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.UltraLabel52.Appearance = Appearance65
        Me.UltraLabel52.Location = New System.Drawing.Point(810, 0)
        Me.UltraLabel52.Name = "UltraLabel52"
        Me.UltraLabel52.Size = New System.Drawing.Size(145, 19)
        Me.UltraLabel52.TabIndex = 2
        Me.UltraLabel52.Text = "ДДВ"
        '
        'UltraLabel2
        '
        Appearance66.BackColor = System.Drawing.Color.Transparent
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance66
        Me.UltraLabel2.Location = New System.Drawing.Point(558, 2)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(145, 19)
        Me.UltraLabel2.TabIndex = 2
        Me.UltraLabel2.Text = "Основа без ДДВ"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.p8)
        Me.GroupBox1.Controls.Add(Me.UltraLabel60)
        Me.GroupBox1.Controls.Add(Me.p7)
        Me.GroupBox1.Controls.Add(Me.UltraLabel59)
        Me.GroupBox1.Controls.Add(Me.p6)
        Me.GroupBox1.Controls.Add(Me.UltraLabel58)
        Me.GroupBox1.Controls.Add(Me.p5)
        Me.GroupBox1.Controls.Add(Me.UltraLabel57)
        Me.GroupBox1.Controls.Add(Me.p4)
        Me.GroupBox1.Controls.Add(Me.UltraLabel56)
        Me.GroupBox1.Controls.Add(Me.p3)
        Me.GroupBox1.Controls.Add(Me.UltraLabel55)
        Me.GroupBox1.Controls.Add(Me.p2)
        Me.GroupBox1.Controls.Add(Me.UltraLabel54)
        Me.GroupBox1.Controls.Add(Me.p1)
        Me.GroupBox1.Controls.Add(Me.UltraLabel50)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 727)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(963, 271)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Основ за искажување на податок во поле 30 од ДДВ Пријавата"
        '
        'p8
        '
        Me.p8.Location = New System.Drawing.Point(693, 235)
        Me.p8.MaskInput = "nnn,nnn,nnn,nnn"
        Me.p8.Name = "p8"
        Me.p8.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.p8.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.p8.Size = New System.Drawing.Size(145, 24)
        Me.p8.TabIndex = 7
        '
        'UltraLabel60
        '
        Appearance67.BackColor = System.Drawing.Color.Transparent
        Appearance67.TextHAlignAsString = "Right"
        Appearance67.TextVAlignAsString = "Middle"
        Me.UltraLabel60.Appearance = Appearance67
        Me.UltraLabel60.Location = New System.Drawing.Point(28, 234)
        Me.UltraLabel60.Name = "UltraLabel60"
        Me.UltraLabel60.Size = New System.Drawing.Size(631, 25)
        Me.UltraLabel60.TabIndex = 0
        Me.UltraLabel60.Text = "Вкупно"
        '
        'p7
        '
        Me.p7.Location = New System.Drawing.Point(693, 205)
        Me.p7.MaskInput = "nnn,nnn,nnn,nnn"
        Me.p7.Name = "p7"
        Me.p7.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
    End Sub
End Class
