Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        pbs113.MaskInput = "nnn,nnn,nnn,nnn"
        pbs113.Name = "pbs113"
        pbs113.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs113.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs113.Size = New System.Drawing.Size(136, 24)
        pbs113.TabIndex = 1
        UltraLabel19.Location = New System.Drawing.Point(3, 291)
        UltraLabel19.Name = "UltraLabel19"
        UltraLabel19.Size = New System.Drawing.Size(630, 23)
        UltraLabel19.TabIndex = 0
        UltraLabel19.Text = " Други материјални средства"
        Appearance32.TextHAlignAsString = "Center"
        UltraLabel10.Appearance = Appearance32
        UltraLabel10.Location = New System.Drawing.Point(639, 141)
        UltraLabel10.Name = "UltraLabel10"
        UltraLabel10.Size = New System.Drawing.Size(64, 23)
        UltraLabel10.TabIndex = 0
        UltraLabel10.Text = "115"
        UltraLabel17.Location = New System.Drawing.Point(3, 261)
        UltraLabel17.Name = "UltraLabel17"
        UltraLabel17.Size = New System.Drawing.Size(630, 23)
        UltraLabel17.TabIndex = 0
        UltraLabel17.Text = " Основно стадо"
        bs112.Location = New System.Drawing.Point(851, 51)
        bs112.MaskInput = "nnn,nnn,nnn,nnn"
        bs112.Name = "bs112"
        bs112.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs112.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs112.Size = New System.Drawing.Size(136, 24)
        bs112.TabIndex = 1
        UltraLabel15.Location = New System.Drawing.Point(3, 231)
        UltraLabel15.Name = "UltraLabel15"
        UltraLabel15.Size = New System.Drawing.Size(630, 23)
        UltraLabel15.TabIndex = 0
        UltraLabel15.Text = " Повеќегодишни насади"
        Appearance7.TextHAlignAsString = "Center"
        UltraLabel8.Appearance = Appearance7
        UltraLabel8.Location = New System.Drawing.Point(639, 111)
        UltraLabel8.Name = "UltraLabel8"
        UltraLabel8.Size = New System.Drawing.Size(64, 23)
        UltraLabel8.TabIndex = 0
        UltraLabel8.Text = "114"
        UltraLabel13.Location = New System.Drawing.Point(3, 201)
        UltraLabel13.Name = "UltraLabel13"
        UltraLabel13.Size = New System.Drawing.Size(630, 23)
        UltraLabel13.TabIndex = 0
        UltraLabel13.Text = " Опрема"
        pbs112.Location = New System.Drawing.Point(709, 51)
        pbs112.MaskInput = "nnn,nnn,nnn,nnn"
        pbs112.Name = "pbs112"
        pbs112.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs112.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs112.Size = New System.Drawing.Size(136, 24)
        pbs112.TabIndex = 1
        UltraLabel11.Location = New System.Drawing.Point(3, 171)
        UltraLabel11.Name = "UltraLabel11"
        UltraLabel11.Size = New System.Drawing.Size(630, 23)
        UltraLabel11.TabIndex = 0
        UltraLabel11.Text = " Станови и деловни објекти"
        Appearance9.TextHAlignAsString = "Center"
        UltraLabel6.Appearance = Appearance9
        UltraLabel6.Location = New System.Drawing.Point(639, 81)
        UltraLabel6.Name = "UltraLabel6"
        UltraLabel6.Size = New System.Drawing.Size(64, 23)
        UltraLabel6.TabIndex = 0
        UltraLabel6.Text = "113"
        UltraLabel9.Location = New System.Drawing.Point(3, 141)
        UltraLabel9.Name = "UltraLabel9"
        UltraLabel9.Size = New System.Drawing.Size(630, 23)
        UltraLabel9.TabIndex = 0
        UltraLabel9.Text = "Градежни објекти"
        bs111.Location = New System.Drawing.Point(851, 21)
        bs111.MaskInput = "nnn,nnn,nnn,nnn"
        bs111.Name = "bs111"
        bs111.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs111.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs111.Size = New System.Drawing.Size(136, 24)
        bs111.TabIndex = 1
        UltraLabel7.Location = New System.Drawing.Point(3, 111)
        UltraLabel7.Name = "UltraLabel7"
        UltraLabel7.Size = New System.Drawing.Size(630, 23)
        UltraLabel7.TabIndex = 0
        UltraLabel7.Text = "МАТЕРИЈАЛНИ СРЕДСТВА (115 ДО 121)"
        Appearance20.TextHAlignAsString = "Center"
        UltraLabel4.Appearance = Appearance20
        UltraLabel4.Location = New System.Drawing.Point(639, 51)
        UltraLabel4.Name = "UltraLabel4"
        UltraLabel4.Size = New System.Drawing.Size(64, 23)
        UltraLabel4.TabIndex = 0
        UltraLabel4.Text = "112"
        UltraLabel5.Location = New System.Drawing.Point(3, 81)
        UltraLabel5.Name = "UltraLabel5"
        UltraLabel5.Size = New System.Drawing.Size(630, 23)
        UltraLabel5.TabIndex = 0
        UltraLabel5.Text = "II. МАТЕРИЈАЛНИ ДОБРА И ПРИРОДНИ БОГАТСТВА"
        pbs111.Location = New System.Drawing.Point(709, 21)
        pbs111.MaskInput = "nnn,nnn,nnn,nnn"
        pbs111.Name = "pbs111"
        pbs111.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs111.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs111.Size = New System.Drawing.Size(136, 24)
        pbs111.TabIndex = 1
        UltraLabel3.Location = New System.Drawing.Point(3, 51)
        UltraLabel3.Name = "UltraLabel3"
        UltraLabel3.Size = New System.Drawing.Size(630, 23)
        UltraLabel3.TabIndex = 0
        UltraLabel3.Text = "НЕМАТЕРИЈАЛНИ СРЕДСТВА"
        Appearance21.TextHAlignAsString = "Center"
        UltraLabel2.Appearance = Appearance21
        UltraLabel2.Location = New System.Drawing.Point(639, 21)
        UltraLabel2.Name = "UltraLabel2"
        UltraLabel2.Size = New System.Drawing.Size(64, 23)
        UltraLabel2.TabIndex = 0
        UltraLabel2.Text = "111"
        UltraLabel1.Location = New System.Drawing.Point(3, 21)
        UltraLabel1.Name = "UltraLabel1"
        UltraLabel1.Size = New System.Drawing.Size(630, 23)
        UltraLabel1.TabIndex = 0
        UltraLabel1.Text = "АКТИВА:  ПОСТОЈАНИ СРЕДСТВА (112+113+114+122+123)"
        UltraTabPageControl5.Controls.Add(bs146)
        UltraTabPageControl5.Controls.Add(pbs146)
        UltraTabPageControl5.Controls.Add(bs145)
        UltraTabPageControl5.Controls.Add(pbs145)
        UltraTabPageControl5.Controls.Add(bs144)
        UltraTabPageControl5.Controls.Add(pbs144)
        UltraTabPageControl5.Controls.Add(bs143)
        UltraTabPageControl5.Controls.Add(pbs143)
        UltraTabPageControl5.Controls.Add(bs142)
        UltraTabPageControl5.Controls.Add(pbs142)
        UltraTabPageControl5.Controls.Add(bs141)
        UltraTabPageControl5.Controls.Add(pbs141)
        UltraTabPageControl5.Controls.Add(bs140)
        UltraTabPageControl5.Controls.Add(pbs140)
        UltraTabPageControl5.Controls.Add(bs139)
        UltraTabPageControl5.Controls.Add(pbs139)
        UltraTabPageControl5.Controls.Add(bs138)
        UltraTabPageControl5.Controls.Add(pbs138)
        UltraTabPageControl5.Controls.Add(bs137)
        UltraTabPageControl5.Controls.Add(UltraLabel37)
        UltraTabPageControl5.Controls.Add(pbs137)
        UltraTabPageControl5.Controls.Add(UltraLabel38)
        UltraTabPageControl5.Controls.Add(bs136)
        UltraTabPageControl5.Controls.Add(UltraLabel39)
        UltraTabPageControl5.Controls.Add(pbs136)
        UltraTabPageControl5.Controls.Add(UltraLabel40)
        UltraTabPageControl5.Controls.Add(bs135)
        UltraTabPageControl5.Controls.Add(UltraLabel41)
        UltraTabPageControl5.Controls.Add(pbs135)
        UltraTabPageControl5.Controls.Add(UltraLabel42)
        UltraTabPageControl5.Controls.Add(bs134)
        UltraTabPageControl5.Controls.Add(UltraLabel43)
        UltraTabPageControl5.Controls.Add(pbs134)
        UltraTabPageControl5.Controls.Add(UltraLabel44)
        UltraTabPageControl5.Controls.Add(bs133)
        UltraTabPageControl5.Controls.Add(UltraLabel45)
        UltraTabPageControl5.Controls.Add(pbs133)
        UltraTabPageControl5.Controls.Add(UltraLabel46)
        UltraTabPageControl5.Controls.Add(UltraLabel47)
        UltraTabPageControl5.Controls.Add(UltraLabel48)
        UltraTabPageControl5.Controls.Add(bs132)
        UltraTabPageControl5.Controls.Add(UltraLabel49)
        UltraTabPageControl5.Controls.Add(UltraLabel50)
        UltraTabPageControl5.Controls.Add(UltraLabel51)
        UltraTabPageControl5.Controls.Add(pbs132)
        UltraTabPageControl5.Controls.Add(UltraLabel52)
        UltraTabPageControl5.Controls.Add(UltraLabel53)
        UltraTabPageControl5.Controls.Add(UltraLabel54)
        UltraTabPageControl5.Controls.Add(bs131)
        UltraTabPageControl5.Controls.Add(UltraLabel55)
        UltraTabPageControl5.Controls.Add(UltraLabel56)
        UltraTabPageControl5.Controls.Add(UltraLabel57)
        UltraTabPageControl5.Controls.Add(pbs131)
        UltraTabPageControl5.Controls.Add(UltraLabel58)
        UltraTabPageControl5.Controls.Add(UltraLabel59)
        UltraTabPageControl5.Controls.Add(UltraLabel60)
        UltraTabPageControl5.Controls.Add(bs130)
        UltraTabPageControl5.Controls.Add(UltraLabel61)
        UltraTabPageControl5.Controls.Add(UltraLabel62)
        UltraTabPageControl5.Controls.Add(UltraLabel63)
        UltraTabPageControl5.Controls.Add(pbs130)
        UltraTabPageControl5.Controls.Add(UltraLabel64)
        UltraTabPageControl5.Controls.Add(UltraLabel65)
        UltraTabPageControl5.Controls.Add(UltraLabel66)
        UltraTabPageControl5.Controls.Add(bs129)
        UltraTabPageControl5.Controls.Add(UltraLabel67)
        UltraTabPageControl5.Controls.Add(UltraLabel68)
        UltraTabPageControl5.Controls.Add(UltraLabel69)
        UltraTabPageControl5.Controls.Add(pbs129)
        UltraTabPageControl5.Controls.Add(UltraLabel70)
        UltraTabPageControl5.Controls.Add(UltraLabel71)
        UltraTabPageControl5.Controls.Add(UltraLabel72)
        UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabPageControl5.Name = "UltraTabPageControl5"
        UltraTabPageControl5.Size = New System.Drawing.Size(1000, 573)
        bs146.Location = New System.Drawing.Point(856, 529)
        bs146.MaskInput = "nnn,nnn,nnn,nnn"
        bs146.Name = "bs146"
        bs146.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs146.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs146.Size = New System.Drawing.Size(136, 24)
        bs146.TabIndex = 48
        pbs146.Location = New System.Drawing.Point(714, 529)
        pbs146.MaskInput = "nnn,nnn,nnn,nnn"
        pbs146.Name = "pbs146"
        pbs146.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs146.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs146.Size = New System.Drawing.Size(136, 24)
        pbs146.TabIndex = 49
        bs145.Location = New System.Drawing.Point(856, 499)
        bs145.MaskInput = "nnn,nnn,nnn,nnn"
        bs145.Name = "bs145"
        bs145.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs145.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs145.Size = New System.Drawing.Size(136, 24)
        bs145.TabIndex = 47
        pbs145.Location = New System.Drawing.Point(714, 499)
        pbs145.MaskInput = "nnn,nnn,nnn,nnn"
        pbs145.Name = "pbs145"
        pbs145.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs145.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs145.Size = New System.Drawing.Size(136, 24)
        pbs145.TabIndex = 50
        bs144.Location = New System.Drawing.Point(856, 469)
        bs144.MaskInput = "nnn,nnn,nnn,nnn"
        bs144.Name = "bs144"
        bs144.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs144.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs144.Size = New System.Drawing.Size(136, 24)
        bs144.TabIndex = 53
        pbs144.Location = New System.Drawing.Point(714, 469)
        pbs144.MaskInput = "nnn,nnn,nnn,nnn"
        pbs144.Name = "pbs144"
        pbs144.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs144.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs144.Size = New System.Drawing.Size(136, 24)
        pbs144.TabIndex = 51
        bs143.Location = New System.Drawing.Point(856, 439)
        bs143.MaskInput = "nnn,nnn,nnn,nnn"
        bs143.Name = "bs143"
        bs143.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs143.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs143.Size = New System.Drawing.Size(136, 24)
        bs143.TabIndex = 52
        pbs143.Location = New System.Drawing.Point(714, 439)
        pbs143.MaskInput = "nnn,nnn,nnn,nnn"
        pbs143.Name = "pbs143"
        pbs143.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs143.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs143.Size = New System.Drawing.Size(136, 24)
        pbs143.TabIndex = 38
        bs142.Location = New System.Drawing.Point(856, 409)
        bs142.MaskInput = "nnn,nnn,nnn,nnn"
        bs142.Name = "bs142"
        bs142.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs142.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs142.Size = New System.Drawing.Size(136, 24)
        bs142.TabIndex = 40
        pbs142.Location = New System.Drawing.Point(714, 409)
        pbs142.MaskInput = "nnn,nnn,nnn,nnn"
        pbs142.Name = "pbs142"
        pbs142.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs142.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs142.Size = New System.Drawing.Size(136, 24)
        pbs142.TabIndex = 44
        bs141.Location = New System.Drawing.Point(856, 379)
        bs141.MaskInput = "nnn,nnn,nnn,nnn"
        bs141.Name = "bs141"
        bs141.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs141.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs141.Size = New System.Drawing.Size(136, 24)
        bs141.TabIndex = 45
        pbs141.Location = New System.Drawing.Point(714, 379)
        pbs141.MaskInput = "nnn,nnn,nnn,nnn"
        pbs141.Name = "pbs141"
        pbs141.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs141.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs141.Size = New System.Drawing.Size(136, 24)
        pbs141.TabIndex = 41
        bs140.Location = New System.Drawing.Point(856, 349)
        bs140.MaskInput = "nnn,nnn,nnn,nnn"
        bs140.Name = "bs140"
        bs140.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs140.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs140.Size = New System.Drawing.Size(136, 24)
        bs140.TabIndex = 42
        pbs140.Location = New System.Drawing.Point(714, 349)
        pbs140.MaskInput = "nnn,nnn,nnn,nnn"
        pbs140.Name = "pbs140"
        pbs140.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs140.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs140.Size = New System.Drawing.Size(136, 24)
        pbs140.TabIndex = 55
        bs139.Location = New System.Drawing.Point(856, 319)
        bs139.MaskInput = "nnn,nnn,nnn,nnn"
        bs139.Name = "bs139"
        bs139.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs139.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs139.Size = New System.Drawing.Size(136, 24)
        bs139.TabIndex = 68
        pbs139.Location = New System.Drawing.Point(714, 319)
        pbs139.MaskInput = "nnn,nnn,nnn,nnn"
        pbs139.Name = "pbs139"
        pbs139.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs139.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs139.Size = New System.Drawing.Size(136, 24)
        pbs139.TabIndex = 65
        bs138.Location = New System.Drawing.Point(856, 289)
        bs138.MaskInput = "nnn,nnn,nnn,nnn"
        bs138.Name = "bs138"
        bs138.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs138.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs138.Size = New System.Drawing.Size(136, 24)
        bs138.TabIndex = 66
        pbs138.Location = New System.Drawing.Point(714, 289)
        pbs138.MaskInput = "nnn,nnn,nnn,nnn"
        pbs138.Name = "pbs138"
        pbs138.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs138.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs138.Size = New System.Drawing.Size(136, 24)
        pbs138.TabIndex = 72
        bs137.Location = New System.Drawing.Point(856, 259)
        bs137.MaskInput = "nnn,nnn,nnn,nnn"
        bs137.Name = "bs137"
        bs137.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs137.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs137.Size = New System.Drawing.Size(136, 24)
        bs137.TabIndex = 73
        Appearance31.TextHAlignAsString = "Center"
        UltraLabel37.Appearance = Appearance31
        UltraLabel37.Location = New System.Drawing.Point(644, 529)
        UltraLabel37.Name = "UltraLabel37"
        UltraLabel37.Size = New System.Drawing.Size(64, 23)
        UltraLabel37.TabIndex = 33
        UltraLabel37.Text = "146"
        pbs137.Location = New System.Drawing.Point(714, 259)
        pbs137.MaskInput = "nnn,nnn,nnn,nnn"
        pbs137.Name = "pbs137"
        pbs137.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs137.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs137.Size = New System.Drawing.Size(136, 24)
        pbs137.TabIndex = 71
        Appearance30.TextHAlignAsString = "Center"
        UltraLabel38.Appearance = Appearance30
        UltraLabel38.Location = New System.Drawing.Point(644, 499)
        UltraLabel38.Name = "UltraLabel38"
        UltraLabel38.Size = New System.Drawing.Size(64, 23)
        UltraLabel38.TabIndex = 37
        UltraLabel38.Text = "145"
        bs136.Location = New System.Drawing.Point(856, 229)
        bs136.MaskInput = "nnn,nnn,nnn,nnn"
        bs136.Name = "bs136"
        bs136.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs136.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs136.Size = New System.Drawing.Size(136, 24)
        bs136.TabIndex = 58
        Appearance29.TextHAlignAsString = "Center"
        UltraLabel39.Appearance = Appearance29
        UltraLabel39.Location = New System.Drawing.Point(644, 469)
        UltraLabel39.Name = "UltraLabel39"
        UltraLabel39.Size = New System.Drawing.Size(64, 23)
        UltraLabel39.TabIndex = 34
        UltraLabel39.Text = "144"
        pbs136.Location = New System.Drawing.Point(714, 229)
        pbs136.MaskInput = "nnn,nnn,nnn,nnn"
        pbs136.Name = "pbs136"
        pbs136.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs136.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs136.Size = New System.Drawing.Size(136, 24)
        pbs136.TabIndex = 56
        Appearance28.TextHAlignAsString = "Center"
        UltraLabel40.Appearance = Appearance28
        UltraLabel40.Location = New System.Drawing.Point(644, 439)
        UltraLabel40.Name = "UltraLabel40"
        UltraLabel40.Size = New System.Drawing.Size(64, 23)
        UltraLabel40.TabIndex = 32
        UltraLabel40.Text = "143"
        bs135.Location = New System.Drawing.Point(856, 199)
        bs135.MaskInput = "nnn,nnn,nnn,nnn"
        bs135.Name = "bs135"
        bs135.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs135.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs135.Size = New System.Drawing.Size(136, 24)
        bs135.TabIndex = 60
        Appearance27.TextHAlignAsString = "Center"
        UltraLabel41.Appearance = Appearance27
        UltraLabel41.Location = New System.Drawing.Point(644, 409)
        UltraLabel41.Name = "UltraLabel41"
        UltraLabel41.Size = New System.Drawing.Size(64, 23)
        UltraLabel41.TabIndex = 35
        UltraLabel41.Text = "142"
        pbs135.Location = New System.Drawing.Point(714, 199)
        pbs135.MaskInput = "nnn,nnn,nnn,nnn"
        pbs135.Name = "pbs135"
        pbs135.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs135.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs135.Size = New System.Drawing.Size(136, 24)
        pbs135.TabIndex = 61
        Appearance26.TextHAlignAsString = "Center"
        UltraLabel42.Appearance = Appearance26
        UltraLabel42.Location = New System.Drawing.Point(644, 379)
        UltraLabel42.Name = "UltraLabel42"
        UltraLabel42.Size = New System.Drawing.Size(64, 23)
        UltraLabel42.TabIndex = 31
        UltraLabel42.Text = "141"
        bs134.Location = New System.Drawing.Point(856, 169)
        bs134.MaskInput = "nnn,nnn,nnn,nnn"
        bs134.Name = "bs134"
        bs134.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs134.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs134.Size = New System.Drawing.Size(136, 24)
        bs134.TabIndex = 62
        Appearance25.TextHAlignAsString = "Center"
        UltraLabel43.Appearance = Appearance25
        UltraLabel43.Location = New System.Drawing.Point(644, 349)
        UltraLabel43.Name = "UltraLabel43"
        UltraLabel43.Size = New System.Drawing.Size(64, 23)
        UltraLabel43.TabIndex = 11
        UltraLabel43.Text = "140"
        pbs134.Location = New System.Drawing.Point(714, 169)
        pbs134.MaskInput = "nnn,nnn,nnn,nnn"
        pbs134.Name = "pbs134"
        pbs134.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs134.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs134.Size = New System.Drawing.Size(136, 24)
        pbs134.TabIndex = 64
        Appearance24.TextHAlignAsString = "Center"
        UltraLabel44.Appearance = Appearance24
        UltraLabel44.Location = New System.Drawing.Point(644, 319)
        UltraLabel44.Name = "UltraLabel44"
        UltraLabel44.Size = New System.Drawing.Size(64, 23)
        UltraLabel44.TabIndex = 10
        UltraLabel44.Text = "139"
        bs133.Location = New System.Drawing.Point(856, 139)
        bs133.MaskInput = "nnn,nnn,nnn,nnn"
        bs133.Name = "bs133"
        bs133.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs133.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs133.Size = New System.Drawing.Size(136, 24)
        bs133.TabIndex = 63
        Appearance23.TextHAlignAsString = "Center"
        UltraLabel45.Appearance = Appearance23
        UltraLabel45.Location = New System.Drawing.Point(644, 289)
        UltraLabel45.Name = "UltraLabel45"
        UltraLabel45.Size = New System.Drawing.Size(64, 23)
        UltraLabel45.TabIndex = 36
        UltraLabel45.Text = "138"
        pbs133.Location = New System.Drawing.Point(714, 139)
        pbs133.MaskInput = "nnn,nnn,nnn,nnn"
        pbs133.Name = "pbs133"
        pbs133.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs133.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs133.Size = New System.Drawing.Size(136, 24)
        pbs133.TabIndex = 57
        UltraLabel46.Location = New System.Drawing.Point(8, 529)
        UltraLabel46.Name = "UltraLabel46"
        UltraLabel46.Size = New System.Drawing.Size(630, 23)
        UltraLabel46.TabIndex = 12
        UltraLabel46.Text = "Други активни временски разгарничувања"
        Appearance22.TextHAlignAsString = "Center"
        UltraLabel47.Appearance = Appearance22
        UltraLabel47.Location = New System.Drawing.Point(644, 259)
        UltraLabel47.Name = "UltraLabel47"
        UltraLabel47.Size = New System.Drawing.Size(64, 23)
        UltraLabel47.TabIndex = 15
        UltraLabel47.Text = "137"
        UltraLabel48.Location = New System.Drawing.Point(8, 499)
        UltraLabel48.Name = "UltraLabel48"
        UltraLabel48.Size = New System.Drawing.Size(630, 23)
        UltraLabel48.TabIndex = 14
        UltraLabel48.Text = "IX. АКТИВНИ ВРЕМЕНСКИ РАЗГРАНИЧУВАЊА"
        bs132.Location = New System.Drawing.Point(856, 109)
        bs132.MaskInput = "nnn,nnn,nnn,nnn"
        bs132.Name = "bs132"
        bs132.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs132.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs132.Size = New System.Drawing.Size(136, 24)
        bs132.TabIndex = 59
        UltraLabel49.Location = New System.Drawing.Point(8, 469)
        UltraLabel49.Name = "UltraLabel49"
        UltraLabel49.Size = New System.Drawing.Size(630, 23)
        UltraLabel49.TabIndex = 13
        UltraLabel49.Text = "VIII. ПОБАРУВАЊА ОД ДРЖАВАТА И ДРУГИ ИНСТИТУЦИИ"
        Appearance8.TextHAlignAsString = "Center"
        UltraLabel50.Appearance = Appearance8
        UltraLabel50.Location = New System.Drawing.Point(644, 229)
        UltraLabel50.Name = "UltraLabel50"
        UltraLabel50.Size = New System.Drawing.Size(64, 23)
        UltraLabel50.TabIndex = 4
        UltraLabel50.Text = "136"
        UltraLabel51.Location = New System.Drawing.Point(8, 439)
        UltraLabel51.Name = "UltraLabel51"
        UltraLabel51.Size = New System.Drawing.Size(630, 23)
        UltraLabel51.TabIndex = 3
        UltraLabel51.Text = "VII. ФИНАСИСКИ ПРЕСМЕТКОВНИ ОДНОСИ"
        pbs132.Location = New System.Drawing.Point(714, 109)
        pbs132.MaskInput = "nnn,nnn,nnn,nnn"
        pbs132.Name = "pbs132"
        pbs132.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbs132.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs132.Size = New System.Drawing.Size(136, 24)
        pbs132.TabIndex = 70
        UltraLabel52.Location = New System.Drawing.Point(8, 409)
        UltraLabel52.Name = "UltraLabel52"
        UltraLabel52.Size = New System.Drawing.Size(630, 23)
        UltraLabel52.TabIndex = 2
        UltraLabel52.Text = "VI. ПОБАРУВАЊА ОД ВРАБОТЕНИТЕ"
        Appearance17.TextHAlignAsString = "Center"
        UltraLabel53.Appearance = Appearance17
        UltraLabel53.Location = New System.Drawing.Point(644, 199)
        UltraLabel53.Name = "UltraLabel53"
        UltraLabel53.Size = New System.Drawing.Size(64, 23)
        UltraLabel53.TabIndex = 5
        UltraLabel53.Text = "135"
        UltraLabel54.Location = New System.Drawing.Point(8, 379)
        UltraLabel54.Name = "UltraLabel54"
        UltraLabel54.Size = New System.Drawing.Size(630, 23)
        UltraLabel54.TabIndex = 8
        UltraLabel54.Text = "V. КРАТКОРОЧНИ ФИНАСИСКИ ПОБАРУВАЊА"
        bs131.Location = New System.Drawing.Point(856, 79)
        bs131.MaskInput = "nnn,nnn,nnn,nnn"
        bs131.Name = "bs131"
        bs131.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bs131.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs131.Size = New System.Drawing.Size(136, 24)
        bs131.TabIndex = 69
        UltraLabel55.Location = New System.Drawing.Point(8, 349)
        UltraLabel55.Name = "UltraLabel55"
        UltraLabel55.Size = New System.Drawing.Size(630, 23)
        UltraLabel55.TabIndex = 7
        UltraLabel55.Text = "IV. ПОБАРУВАЊА ЗА ДАДЕНИ АВАНСИ, ДЕПОЗИТИ И КАУЦИИ"
        Appearance33.TextHAlignAsString = "Center"
        UltraLabel56.Appearance = Appearance33
        UltraLabel56.Location = New System.Drawing.Point(644, 169)
        UltraLabel56.Name = "UltraLabel56"
        UltraLabel56.Size = New System.Drawing.Size(64, 23)
    End Sub

End Class
