Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        UltraLabel125.Size = New System.Drawing.Size(64, 23)
        UltraLabel125.TabIndex = 5
        UltraLabel125.Text = "171"
        UltraLabel126.Location = New System.Drawing.Point(8, 379)
        UltraLabel126.Name = "UltraLabel126"
        UltraLabel126.Size = New System.Drawing.Size(630, 23)
        UltraLabel126.TabIndex = 8
        UltraLabel126.Text = " Обврски спрема добавувачи во странство"
        bs167.Location = New System.Drawing.Point(856, 79)
        bs167.MaskInput = "nnn,nnn,nnn,nnn"
        bs167.Name = "bs167"
        bs167.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs167.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs167.Size = New System.Drawing.Size(136, 24)
        bs167.TabIndex = 69
        UltraLabel127.Location = New System.Drawing.Point(8, 349)
        UltraLabel127.Name = "UltraLabel127"
        UltraLabel127.Size = New System.Drawing.Size(630, 23)
        UltraLabel127.TabIndex = 7
        UltraLabel127.Text = " Обврски спрема добавувачи во земјата"
        Appearance124.TextHAlignAsString = "Center"
        UltraLabel128.Appearance = Appearance124
        UltraLabel128.Location = New System.Drawing.Point(644, 169)
        UltraLabel128.Name = "UltraLabel128"
        UltraLabel128.Size = New System.Drawing.Size(64, 23)
        UltraLabel128.TabIndex = 6
        UltraLabel128.Text = "170"
        UltraLabel129.Location = New System.Drawing.Point(8, 319)
        UltraLabel129.Name = "UltraLabel129"
        UltraLabel129.Size = New System.Drawing.Size(630, 23)
        UltraLabel129.TabIndex = 16
        UltraLabel129.Text = " б) Краткорочни обрски спрема добавувачи (176 до 179)"
        pbs167.Location = New System.Drawing.Point(714, 79)
        pbs167.MaskInput = "nnn,nnn,nnn,nnn"
        pbs167.Name = "pbs167"
        pbs167.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs167.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs167.Size = New System.Drawing.Size(136, 24)
        pbs167.TabIndex = 67
        UltraLabel130.Location = New System.Drawing.Point(8, 289)
        UltraLabel130.Name = "UltraLabel130"
        UltraLabel130.Size = New System.Drawing.Size(630, 23)
        UltraLabel130.TabIndex = 26
        UltraLabel130.Text = " а) Краткорочни обврски по основ на хартии од вредност"
        Appearance214.TextHAlignAsString = "Center"
        UltraLabel131.Appearance = Appearance214
        UltraLabel131.Location = New System.Drawing.Point(644, 139)
        UltraLabel131.Name = "UltraLabel131"
        UltraLabel131.Size = New System.Drawing.Size(64, 23)
        UltraLabel131.TabIndex = 25
        UltraLabel131.Text = "169"
        UltraLabel132.Location = New System.Drawing.Point(8, 259)
        UltraLabel132.Name = "UltraLabel132"
        UltraLabel132.Size = New System.Drawing.Size(630, 23)
        UltraLabel132.TabIndex = 24
        UltraLabel132.Text = " IV. ТЕКОВНИ ОБВРСКИ  (174+175+180+181+189+195+196+197+198)"
        bs166.Location = New System.Drawing.Point(856, 49)
        bs166.MaskInput = "nnn,nnn,nnn,nnn"
        bs166.Name = "bs166"
        bs166.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs166.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs166.Size = New System.Drawing.Size(136, 24)
        bs166.TabIndex = 43
        UltraLabel133.Location = New System.Drawing.Point(8, 229)
        UltraLabel133.Name = "UltraLabel133"
        UltraLabel133.Size = New System.Drawing.Size(630, 23)
        UltraLabel133.TabIndex = 27
        UltraLabel133.Text = " Други долгорочни обврск"
        Appearance125.TextHAlignAsString = "Center"
        UltraLabel134.Appearance = Appearance125
        UltraLabel134.Location = New System.Drawing.Point(644, 109)
        UltraLabel134.Name = "UltraLabel134"
        UltraLabel134.Size = New System.Drawing.Size(64, 23)
        UltraLabel134.TabIndex = 30
        UltraLabel134.Text = "168"
        UltraLabel135.Location = New System.Drawing.Point(8, 199)
        UltraLabel135.Name = "UltraLabel135"
        UltraLabel135.Size = New System.Drawing.Size(630, 23)
        UltraLabel135.TabIndex = 29
        UltraLabel135.Text = "Долгорочни обврски за примени депозити и кауции"
        pbs166.Location = New System.Drawing.Point(714, 49)
        pbs166.MaskInput = "nnn,nnn,nnn,nnn"
        pbs166.Name = "pbs166"
        pbs166.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs166.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs166.Size = New System.Drawing.Size(136, 24)
        pbs166.TabIndex = 39
        UltraLabel136.Location = New System.Drawing.Point(8, 169)
        UltraLabel136.Name = "UltraLabel136"
        UltraLabel136.Size = New System.Drawing.Size(630, 23)
        UltraLabel136.TabIndex = 28
        UltraLabel136.Text = "Кредити од странство"
        Appearance215.TextHAlignAsString = "Center"
        UltraLabel137.Appearance = Appearance215
        UltraLabel137.Location = New System.Drawing.Point(644, 79)
        UltraLabel137.Name = "UltraLabel137"
        UltraLabel137.Size = New System.Drawing.Size(64, 23)
        UltraLabel137.TabIndex = 19
        UltraLabel137.Text = "167"
        UltraLabel138.Location = New System.Drawing.Point(8, 139)
        UltraLabel138.Name = "UltraLabel138"
        UltraLabel138.Size = New System.Drawing.Size(630, 23)
        UltraLabel138.TabIndex = 18
        UltraLabel138.Text = " Други кредити во земјат"
        bs165.Location = New System.Drawing.Point(856, 19)
        bs165.MaskInput = "nnn,nnn,nnn,nnn"
        bs165.Name = "bs165"
        bs165.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs165.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs165.Size = New System.Drawing.Size(136, 24)
        bs165.TabIndex = 54
        UltraLabel139.Location = New System.Drawing.Point(8, 109)
        UltraLabel139.Name = "UltraLabel139"
        UltraLabel139.Size = New System.Drawing.Size(630, 23)
        UltraLabel139.TabIndex = 17
        UltraLabel139.Text = "Кредити од банки во земјата"
        Appearance216.TextHAlignAsString = "Center"
        UltraLabel140.Appearance = Appearance216
        UltraLabel140.Location = New System.Drawing.Point(644, 49)
        UltraLabel140.Name = "UltraLabel140"
        UltraLabel140.Size = New System.Drawing.Size(64, 23)
        UltraLabel140.TabIndex = 20
        UltraLabel140.Text = "166"
        UltraLabel141.Location = New System.Drawing.Point(8, 79)
        UltraLabel141.Name = "UltraLabel141"
        UltraLabel141.Size = New System.Drawing.Size(630, 23)
        UltraLabel141.TabIndex = 23
        UltraLabel141.Text = "Вложувања од странски лица"
        pbs165.Location = New System.Drawing.Point(714, 19)
        pbs165.MaskInput = "nnn,nnn,nnn,nnn"
        pbs165.Name = "pbs165"
        pbs165.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs165.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs165.Size = New System.Drawing.Size(136, 24)
        pbs165.TabIndex = 46
        UltraLabel142.Location = New System.Drawing.Point(8, 49)
        UltraLabel142.Name = "UltraLabel142"
        UltraLabel142.Size = New System.Drawing.Size(630, 23)
        UltraLabel142.TabIndex = 22
        UltraLabel142.Text = "Обврски по долгорочни кредити"
        Appearance217.TextHAlignAsString = "Center"
        UltraLabel143.Appearance = Appearance217
        UltraLabel143.Location = New System.Drawing.Point(644, 19)
        UltraLabel143.Name = "UltraLabel143"
        UltraLabel143.Size = New System.Drawing.Size(64, 23)
        UltraLabel143.TabIndex = 21
        UltraLabel143.Text = "165"
        UltraLabel144.Location = New System.Drawing.Point(8, 19)
        UltraLabel144.Name = "UltraLabel144"
        UltraLabel144.Size = New System.Drawing.Size(630, 23)
        UltraLabel144.TabIndex = 9
        UltraLabel144.Text = "III. ДОЛГОРОЧНИ ОБВРСКИ (166 до 172)"
        UltraTabPageControl16.Controls.Add(bs201)
        UltraTabPageControl16.Controls.Add(bs200)
        UltraTabPageControl16.Controls.Add(pbs201)
        UltraTabPageControl16.Controls.Add(pbs200)
        UltraTabPageControl16.Controls.Add(bs199)
        UltraTabPageControl16.Controls.Add(pbs199)
        UltraTabPageControl16.Controls.Add(bs198)
        UltraTabPageControl16.Controls.Add(pbs198)
        UltraTabPageControl16.Controls.Add(bs197)
        UltraTabPageControl16.Controls.Add(pbs197)
        UltraTabPageControl16.Controls.Add(bs196)
        UltraTabPageControl16.Controls.Add(pbs196)
        UltraTabPageControl16.Controls.Add(bs195)
        UltraTabPageControl16.Controls.Add(pbs195)
        UltraTabPageControl16.Controls.Add(bs194)
        UltraTabPageControl16.Controls.Add(pbs194)
        UltraTabPageControl16.Controls.Add(bs193)
        UltraTabPageControl16.Controls.Add(pbs193)
        UltraTabPageControl16.Controls.Add(bs192)
        UltraTabPageControl16.Controls.Add(pbs192)
        UltraTabPageControl16.Controls.Add(bs191)
        UltraTabPageControl16.Controls.Add(UltraLabel182)
        UltraTabPageControl16.Controls.Add(UltraLabel145)
        UltraTabPageControl16.Controls.Add(pbs191)
        UltraTabPageControl16.Controls.Add(UltraLabel146)
        UltraTabPageControl16.Controls.Add(bs190)
        UltraTabPageControl16.Controls.Add(UltraLabel147)
        UltraTabPageControl16.Controls.Add(pbs190)
        UltraTabPageControl16.Controls.Add(UltraLabel148)
        UltraTabPageControl16.Controls.Add(bs189)
        UltraTabPageControl16.Controls.Add(UltraLabel149)
        UltraTabPageControl16.Controls.Add(pbs189)
        UltraTabPageControl16.Controls.Add(UltraLabel150)
        UltraTabPageControl16.Controls.Add(bs188)
        UltraTabPageControl16.Controls.Add(UltraLabel151)
        UltraTabPageControl16.Controls.Add(pbs188)
        UltraTabPageControl16.Controls.Add(UltraLabel152)
        UltraTabPageControl16.Controls.Add(bs187)
        UltraTabPageControl16.Controls.Add(UltraLabel153)
        UltraTabPageControl16.Controls.Add(pbs187)
        UltraTabPageControl16.Controls.Add(UltraLabel181)
        UltraTabPageControl16.Controls.Add(UltraLabel154)
        UltraTabPageControl16.Controls.Add(UltraLabel155)
        UltraTabPageControl16.Controls.Add(UltraLabel156)
        UltraTabPageControl16.Controls.Add(bs186)
        UltraTabPageControl16.Controls.Add(UltraLabel157)
        UltraTabPageControl16.Controls.Add(UltraLabel158)
        UltraTabPageControl16.Controls.Add(UltraLabel159)
        UltraTabPageControl16.Controls.Add(pbs186)
        UltraTabPageControl16.Controls.Add(UltraLabel160)
        UltraTabPageControl16.Controls.Add(UltraLabel161)
        UltraTabPageControl16.Controls.Add(UltraLabel162)
        UltraTabPageControl16.Controls.Add(bs185)
        UltraTabPageControl16.Controls.Add(UltraLabel163)
        UltraTabPageControl16.Controls.Add(UltraLabel164)
        UltraTabPageControl16.Controls.Add(UltraLabel165)
        UltraTabPageControl16.Controls.Add(pbs185)
        UltraTabPageControl16.Controls.Add(UltraLabel166)
        UltraTabPageControl16.Controls.Add(UltraLabel167)
        UltraTabPageControl16.Controls.Add(UltraLabel168)
        UltraTabPageControl16.Controls.Add(bs184)
        UltraTabPageControl16.Controls.Add(UltraLabel169)
        UltraTabPageControl16.Controls.Add(UltraLabel170)
        UltraTabPageControl16.Controls.Add(UltraLabel171)
        UltraTabPageControl16.Controls.Add(pbs184)
        UltraTabPageControl16.Controls.Add(UltraLabel172)
        UltraTabPageControl16.Controls.Add(UltraLabel173)
        UltraTabPageControl16.Controls.Add(UltraLabel174)
        UltraTabPageControl16.Controls.Add(bs183)
        UltraTabPageControl16.Controls.Add(UltraLabel175)
        UltraTabPageControl16.Controls.Add(UltraLabel176)
        UltraTabPageControl16.Controls.Add(UltraLabel177)
        UltraTabPageControl16.Controls.Add(pbs183)
        UltraTabPageControl16.Controls.Add(UltraLabel178)
        UltraTabPageControl16.Controls.Add(UltraLabel179)
        UltraTabPageControl16.Controls.Add(UltraLabel180)
        UltraTabPageControl16.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabPageControl16.Name = "UltraTabPageControl16"
        UltraTabPageControl16.Size = New System.Drawing.Size(1000, 573)
        bs201.Location = New System.Drawing.Point(856, 543)
        bs201.MaskInput = "nnn,nnn,nnn,nnn"
        bs201.Name = "bs201"
        bs201.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs201.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs201.Size = New System.Drawing.Size(136, 24)
        bs201.TabIndex = 120
        bs200.Location = New System.Drawing.Point(856, 514)
        bs200.MaskInput = "nnn,nnn,nnn,nnn"
        bs200.Name = "bs200"
        bs200.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs200.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs200.Size = New System.Drawing.Size(136, 24)
        bs200.TabIndex = 120
        pbs201.Location = New System.Drawing.Point(714, 543)
        pbs201.MaskInput = "nnn,nnn,nnn,nnn"
        pbs201.Name = "pbs201"
        pbs201.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs201.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs201.Size = New System.Drawing.Size(136, 24)
        pbs201.TabIndex = 121
        pbs200.Location = New System.Drawing.Point(714, 514)
        pbs200.MaskInput = "nnn,nnn,nnn,nnn"
        pbs200.Name = "pbs200"
        pbs200.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs200.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs200.Size = New System.Drawing.Size(136, 24)
        pbs200.TabIndex = 121
        bs199.Location = New System.Drawing.Point(856, 484)
        bs199.MaskInput = "nnn,nnn,nnn,nnn"
        bs199.Name = "bs199"
        bs199.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs199.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs199.Size = New System.Drawing.Size(136, 24)
        bs199.TabIndex = 119
        pbs199.Location = New System.Drawing.Point(714, 484)
        pbs199.MaskInput = "nnn,nnn,nnn,nnn"
        pbs199.Name = "pbs199"
        pbs199.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs199.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs199.Size = New System.Drawing.Size(136, 24)
        pbs199.TabIndex = 122
        bs198.Location = New System.Drawing.Point(856, 454)
        bs198.MaskInput = "nnn,nnn,nnn,nnn"
        bs198.Name = "bs198"
        bs198.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs198.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs198.Size = New System.Drawing.Size(136, 24)
        bs198.TabIndex = 125
        pbs198.Location = New System.Drawing.Point(714, 454)
        pbs198.MaskInput = "nnn,nnn,nnn,nnn"
        pbs198.Name = "pbs198"
        pbs198.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs198.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs198.Size = New System.Drawing.Size(136, 24)
        pbs198.TabIndex = 123
        bs197.Location = New System.Drawing.Point(856, 424)
        bs197.MaskInput = "nnn,nnn,nnn,nnn"
        bs197.Name = "bs197"
        bs197.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs197.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs197.Size = New System.Drawing.Size(136, 24)
        bs197.TabIndex = 124
        pbs197.Location = New System.Drawing.Point(714, 424)
        pbs197.MaskInput = "nnn,nnn,nnn,nnn"
        pbs197.Name = "pbs197"
        pbs197.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs197.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs197.Size = New System.Drawing.Size(136, 24)
        pbs197.TabIndex = 110
        bs196.Location = New System.Drawing.Point(856, 394)
        bs196.MaskInput = "nnn,nnn,nnn,nnn"
        bs196.Name = "bs196"
        bs196.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs196.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs196.Size = New System.Drawing.Size(136, 24)
        bs196.TabIndex = 112
        pbs196.Location = New System.Drawing.Point(714, 394)
        pbs196.MaskInput = "nnn,nnn,nnn,nnn"
        pbs196.Name = "pbs196"
        pbs196.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs196.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs196.Size = New System.Drawing.Size(136, 24)
        pbs196.TabIndex = 116
        bs195.Location = New System.Drawing.Point(856, 364)
        bs195.MaskInput = "nnn,nnn,nnn,nnn"
        bs195.Name = "bs195"
        bs195.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs195.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs195.Size = New System.Drawing.Size(136, 24)
        bs195.TabIndex = 117
        pbs195.Location = New System.Drawing.Point(714, 364)
        pbs195.MaskInput = "nnn,nnn,nnn,nnn"
        pbs195.Name = "pbs195"
        pbs195.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs195.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs195.Size = New System.Drawing.Size(136, 24)
        pbs195.TabIndex = 113
        bs194.Location = New System.Drawing.Point(856, 334)
        bs194.MaskInput = "nnn,nnn,nnn,nnn"
        bs194.Name = "bs194"
        bs194.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs194.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs194.Size = New System.Drawing.Size(136, 24)
        bs194.TabIndex = 114
        pbs194.Location = New System.Drawing.Point(714, 334)
        pbs194.MaskInput = "nnn,nnn,nnn,nnn"
        pbs194.Name = "pbs194"
        pbs194.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs194.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs194.Size = New System.Drawing.Size(136, 24)
        pbs194.TabIndex = 127
        bs193.Location = New System.Drawing.Point(856, 304)
        bs193.MaskInput = "nnn,nnn,nnn,nnn"
        bs193.Name = "bs193"
        bs193.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs193.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs193.Size = New System.Drawing.Size(136, 24)
        bs193.TabIndex = 140
        pbs193.Location = New System.Drawing.Point(714, 304)
        pbs193.MaskInput = "nnn,nnn,nnn,nnn"
        pbs193.Name = "pbs193"
        pbs193.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs193.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs193.Size = New System.Drawing.Size(136, 24)
        pbs193.TabIndex = 137
        bs192.Location = New System.Drawing.Point(856, 274)
        bs192.MaskInput = "nnn,nnn,nnn,nnn"
        bs192.Name = "bs192"
        bs192.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs192.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs192.Size = New System.Drawing.Size(136, 24)
        bs192.TabIndex = 138
        pbs192.Location = New System.Drawing.Point(714, 274)
        pbs192.MaskInput = "nnn,nnn,nnn,nnn"
        pbs192.Name = "pbs192"
        pbs192.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs192.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs192.Size = New System.Drawing.Size(136, 24)
        pbs192.TabIndex = 144
        bs191.Location = New System.Drawing.Point(856, 244)
        bs191.MaskInput = "nnn,nnn,nnn,nnn"
        bs191.Name = "bs191"
        bs191.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs191.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs191.Size = New System.Drawing.Size(136, 24)
        bs191.TabIndex = 145
        Appearance127.TextHAlignAsString = "Center"
        UltraLabel182.Appearance = Appearance127
        UltraLabel182.Location = New System.Drawing.Point(644, 543)
        UltraLabel182.Name = "UltraLabel182"
        UltraLabel182.Size = New System.Drawing.Size(64, 23)
        UltraLabel182.TabIndex = 105
        UltraLabel182.Text = "201"
        Appearance128.TextHAlignAsString = "Center"
        UltraLabel145.Appearance = Appearance128
        UltraLabel145.Location = New System.Drawing.Point(644, 514)
        UltraLabel145.Name = "UltraLabel145"
        UltraLabel145.Size = New System.Drawing.Size(64, 23)
        UltraLabel145.TabIndex = 105
        UltraLabel145.Text = "200"
        pbs191.Location = New System.Drawing.Point(714, 244)
        pbs191.MaskInput = "nnn,nnn,nnn,nnn"
        pbs191.Name = "pbs191"
        pbs191.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs191.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs191.Size = New System.Drawing.Size(136, 24)
        pbs191.TabIndex = 143
        Appearance129.TextHAlignAsString = "Center"
        UltraLabel146.Appearance = Appearance129
        UltraLabel146.Location = New System.Drawing.Point(644, 484)
        UltraLabel146.Name = "UltraLabel146"
        UltraLabel146.Size = New System.Drawing.Size(64, 23)
        UltraLabel146.TabIndex = 109
        UltraLabel146.Text = "199"
        bs190.Location = New System.Drawing.Point(856, 214)
        bs190.MaskInput = "nnn,nnn,nnn,nnn"
        bs190.Name = "bs190"
        bs190.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs190.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs190.Size = New System.Drawing.Size(136, 24)
        bs190.TabIndex = 130
        Appearance130.TextHAlignAsString = "Center"
        UltraLabel147.Appearance = Appearance130
        UltraLabel147.Location = New System.Drawing.Point(644, 454)
        UltraLabel147.Name = "UltraLabel147"
        UltraLabel147.Size = New System.Drawing.Size(64, 23)
        UltraLabel147.TabIndex = 106
        UltraLabel147.Text = "198"
        pbs190.Location = New System.Drawing.Point(714, 214)
        pbs190.MaskInput = "nnn,nnn,nnn,nnn"
        pbs190.Name = "pbs190"
        pbs190.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs190.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs190.Size = New System.Drawing.Size(136, 24)
        pbs190.TabIndex = 128
        Appearance131.TextHAlignAsString = "Center"
        UltraLabel148.Appearance = Appearance131
        UltraLabel148.Location = New System.Drawing.Point(644, 424)
        UltraLabel148.Name = "UltraLabel148"
        UltraLabel148.Size = New System.Drawing.Size(64, 23)
        UltraLabel148.TabIndex = 104
        UltraLabel148.Text = "197"
        bs189.Location = New System.Drawing.Point(856, 184)
        bs189.MaskInput = "nnn,nnn,nnn,nnn"
        bs189.Name = "bs189"
        bs189.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs189.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs189.Size = New System.Drawing.Size(136, 24)
        bs189.TabIndex = 132
        Appearance132.TextHAlignAsString = "Center"
        UltraLabel149.Appearance = Appearance132
        UltraLabel149.Location = New System.Drawing.Point(644, 394)
        UltraLabel149.Name = "UltraLabel149"
        UltraLabel149.Size = New System.Drawing.Size(64, 23)
        UltraLabel149.TabIndex = 107
        UltraLabel149.Text = "196"
        pbs189.Location = New System.Drawing.Point(714, 184)
        pbs189.MaskInput = "nnn,nnn,nnn,nnn"
        pbs189.Name = "pbs189"
        pbs189.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs189.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs189.Size = New System.Drawing.Size(136, 24)
        pbs189.TabIndex = 133
        Appearance133.TextHAlignAsString = "Center"
        UltraLabel150.Appearance = Appearance133
        UltraLabel150.Location = New System.Drawing.Point(644, 364)
        UltraLabel150.Name = "UltraLabel150"
        UltraLabel150.Size = New System.Drawing.Size(64, 23)
        UltraLabel150.TabIndex = 103
        UltraLabel150.Text = "195"
        bs188.Location = New System.Drawing.Point(856, 154)
        bs188.MaskInput = "nnn,nnn,nnn,nnn"
        bs188.Name = "bs188"
        bs188.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs188.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs188.Size = New System.Drawing.Size(136, 24)
        bs188.TabIndex = 134
        Appearance134.TextHAlignAsString = "Center"
        UltraLabel151.Appearance = Appearance134
        UltraLabel151.Location = New System.Drawing.Point(644, 334)
        UltraLabel151.Name = "UltraLabel151"
        UltraLabel151.Size = New System.Drawing.Size(64, 23)
        UltraLabel151.TabIndex = 83
        UltraLabel151.Text = "194"
        pbs188.Location = New System.Drawing.Point(714, 154)
        pbs188.MaskInput = "nnn,nnn,nnn,nnn"
        pbs188.Name = "pbs188"
        pbs188.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs188.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs188.Size = New System.Drawing.Size(136, 24)
        pbs188.TabIndex = 136
        Appearance135.TextHAlignAsString = "Center"
        UltraLabel152.Appearance = Appearance135
        UltraLabel152.Location = New System.Drawing.Point(644, 304)
        UltraLabel152.Name = "UltraLabel152"
        UltraLabel152.Size = New System.Drawing.Size(64, 23)
        UltraLabel152.TabIndex = 82
        UltraLabel152.Text = "193"
        bs187.Location = New System.Drawing.Point(856, 124)
        bs187.MaskInput = "nnn,nnn,nnn,nnn"
        bs187.Name = "bs187"
        bs187.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs187.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs187.Size = New System.Drawing.Size(136, 24)
        bs187.TabIndex = 135
        Appearance136.TextHAlignAsString = "Center"
        UltraLabel153.Appearance = Appearance136
        UltraLabel153.Location = New System.Drawing.Point(644, 274)
        UltraLabel153.Name = "UltraLabel153"
        UltraLabel153.Size = New System.Drawing.Size(64, 23)
        UltraLabel153.TabIndex = 108
        UltraLabel153.Text = "192"
        pbs187.Location = New System.Drawing.Point(714, 124)
        pbs187.MaskInput = "nnn,nnn,nnn,nnn"
        pbs187.Name = "pbs187"
        pbs187.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pbs187.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs187.Size = New System.Drawing.Size(136, 24)
        pbs187.TabIndex = 129
        UltraLabel181.Location = New System.Drawing.Point(8, 543)
        UltraLabel181.Name = "UltraLabel181"
        UltraLabel181.Size = New System.Drawing.Size(630, 23)
        UltraLabel181.TabIndex = 84
        UltraLabel181.Text = " ВОНБИЛАНСНА ЕВИДЕНЦИЈА - ПАСИВА"
        UltraLabel154.Location = New System.Drawing.Point(8, 514)
        UltraLabel154.Name = "UltraLabel154"
        UltraLabel154.Size = New System.Drawing.Size(630, 23)
        UltraLabel154.TabIndex = 84
        UltraLabel154.Text = " ВКУПНА ПАСИВА (161+164+165+173+199)"
        Appearance137.TextHAlignAsString = "Center"
        UltraLabel155.Appearance = Appearance137
        UltraLabel155.Location = New System.Drawing.Point(644, 244)
        UltraLabel155.Name = "UltraLabel155"
        UltraLabel155.Size = New System.Drawing.Size(64, 23)
        UltraLabel155.TabIndex = 87
        UltraLabel155.Text = "191"

    End Sub

End Class
