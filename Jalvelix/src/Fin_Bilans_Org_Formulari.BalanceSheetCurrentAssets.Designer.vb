Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()

        UltraLabel183.Location = New System.Drawing.Point(4, 387)
        UltraLabel183.Name = "UltraLabel183"
        UltraLabel183.Size = New System.Drawing.Size(695, 20)
        UltraLabel183.TabIndex = 87
        UltraLabel183.Text = " Производи "
        Dim Appearance238 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance238.TextHAlignAsString = "Left"
        Appearance238.TextVAlignAsString = "Middle"
        UltraLabel184.Appearance = Appearance238
        UltraLabel184.Location = New System.Drawing.Point(705, 310)
        UltraLabel184.Name = "UltraLabel184"
        UltraLabel184.Size = New System.Drawing.Size(35, 20)
        UltraLabel184.TabIndex = 88
        UltraLabel184.Text = "030"
        Dim Appearance239 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance239.TextHAlignAsString = "Left"
        Appearance239.TextVAlignAsString = "Middle"
        UltraLabel185.Appearance = Appearance239
        UltraLabel185.Location = New System.Drawing.Point(4, 283)
        UltraLabel185.Name = "UltraLabel185"
        UltraLabel185.Size = New System.Drawing.Size(695, 20)
        UltraLabel185.TabIndex = 83
        UltraLabel185.Text = " Материјали на залиха "
        Dim Appearance240 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance240.TextHAlignAsString = "Left"
        Appearance240.TextVAlignAsString = "Middle"
        UltraLabel186.Appearance = Appearance240
        UltraLabel186.Location = New System.Drawing.Point(703, 128)
        UltraLabel186.Name = "UltraLabel186"
        UltraLabel186.Size = New System.Drawing.Size(35, 20)
        UltraLabel186.TabIndex = 64
        UltraLabel186.Text = "023"
        Dim Appearance241 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance241.TextHAlignAsString = "Left"
        Appearance241.TextVAlignAsString = "Middle"
        UltraLabel187.Appearance = Appearance241
        UltraLabel187.Location = New System.Drawing.Point(2, 128)
        UltraLabel187.Name = "UltraLabel187"
        UltraLabel187.Size = New System.Drawing.Size(695, 20)
        UltraLabel187.TabIndex = 63
        UltraLabel187.Text = " VII." & vbTab & "ПОБАРУВАЊА ЗА ПОВЕЌЕ ПЛАТЕНИ ДАНОЦИ И ПРИДОНЕСИ "
        Dim Appearance242 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance242.TextHAlignAsString = "Left"
        Appearance242.TextVAlignAsString = "Middle"
        UltraLabel188.Appearance = Appearance242
        UltraLabel188.Location = New System.Drawing.Point(703, 387)
        UltraLabel188.Name = "UltraLabel188"
        UltraLabel188.Size = New System.Drawing.Size(35, 20)
        UltraLabel188.TabIndex = 62
        UltraLabel188.Text = "033"
        Dim Appearance243 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance243.TextHAlignAsString = "Left"
        Appearance243.TextVAlignAsString = "Middle"
        UltraLabel189.Appearance = Appearance243
        UltraLabel189.Location = New System.Drawing.Point(4, 361)
        UltraLabel189.Name = "UltraLabel189"
        UltraLabel189.Size = New System.Drawing.Size(695, 20)
        UltraLabel189.TabIndex = 67
        UltraLabel189.Text = " Производство "
        Dim Appearance244 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance244.TextHAlignAsString = "Left"
        Appearance244.TextVAlignAsString = "Middle"
        UltraLabel190.Appearance = Appearance244
        UltraLabel190.Location = New System.Drawing.Point(705, 284)
        UltraLabel190.Name = "UltraLabel190"
        UltraLabel190.Size = New System.Drawing.Size(35, 20)
        UltraLabel190.TabIndex = 66
        UltraLabel190.Text = "029"
        Dim Appearance245 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance245.TextHAlignAsString = "Left"
        Appearance245.TextVAlignAsString = "Middle"
        UltraLabel191.Appearance = Appearance245
        UltraLabel191.Location = New System.Drawing.Point(4, 257)
        UltraLabel191.Name = "UltraLabel191"
        UltraLabel191.Size = New System.Drawing.Size(695, 20)
        UltraLabel191.TabIndex = 65
        UltraLabel191.Text = " МАТ., РЕЗ. ДЕЛОВИ, СИТЕН ИНВЕНТАР, ПРОИЗВОД., ПРОИЗВОДИ И СТОКИ (029 до 034)"
        Dim Appearance246 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance246.TextHAlignAsString = "Left"
        Appearance246.TextVAlignAsString = "Middle"
        UltraLabel192.Appearance = Appearance246
        UltraLabel192.Location = New System.Drawing.Point(703, 102)
        UltraLabel192.Name = "UltraLabel192"
        UltraLabel192.Size = New System.Drawing.Size(35, 20)
        UltraLabel192.TabIndex = 61
        UltraLabel192.Text = "022"
        Dim Appearance247 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance247.TextHAlignAsString = "Left"
        Appearance247.TextVAlignAsString = "Middle"
        UltraLabel193.Appearance = Appearance247
        UltraLabel193.Location = New System.Drawing.Point(2, 102)
        UltraLabel193.Name = "UltraLabel193"
        UltraLabel193.Size = New System.Drawing.Size(695, 20)
        UltraLabel193.TabIndex = 58
        UltraLabel193.Text = " VI." & vbTab & "ДРУГИ КРАТКОРОЧНИ ПОБАРУВАЊА "
        Dim Appearance248 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance248.TextHAlignAsString = "Left"
        Appearance248.TextVAlignAsString = "Middle"
        UltraLabel194.Appearance = Appearance248
        UltraLabel194.Location = New System.Drawing.Point(703, 362)
        UltraLabel194.Name = "UltraLabel194"
        UltraLabel194.Size = New System.Drawing.Size(35, 20)
        UltraLabel194.TabIndex = 57
        UltraLabel194.Text = "032"
        Dim Appearance249 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance249.TextHAlignAsString = "Left"
        Appearance249.TextVAlignAsString = "Middle"
        UltraLabel195.Appearance = Appearance249
        UltraLabel195.Location = New System.Drawing.Point(4, 335)
        UltraLabel195.Name = "UltraLabel195"
        UltraLabel195.Size = New System.Drawing.Size(695, 20)
        UltraLabel195.TabIndex = 56
        UltraLabel195.Text = " Ситен инвентар "
        Dim Appearance250 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance250.TextHAlignAsString = "Left"
        Appearance250.TextVAlignAsString = "Middle"
        UltraLabel196.Appearance = Appearance250
        UltraLabel196.Location = New System.Drawing.Point(705, 258)
        UltraLabel196.Name = "UltraLabel196"
        UltraLabel196.Size = New System.Drawing.Size(35, 20)
        UltraLabel196.TabIndex = 60
        UltraLabel196.Text = "028"
        Dim Appearance251 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance251.TextHAlignAsString = "Left"
        Appearance251.TextVAlignAsString = "Middle"
        UltraLabel197.Appearance = Appearance251
        UltraLabel197.Location = New System.Drawing.Point(703, 75)
        UltraLabel197.Name = "UltraLabel197"
        UltraLabel197.Size = New System.Drawing.Size(35, 20)
        UltraLabel197.TabIndex = 59
        UltraLabel197.Text = "021"
        Dim Appearance252 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance252.TextHAlignAsString = "Left"
        Appearance252.TextVAlignAsString = "Middle"
        UltraLabel198.Appearance = Appearance252
        UltraLabel198.Location = New System.Drawing.Point(2, 76)
        UltraLabel198.Name = "UltraLabel198"
        UltraLabel198.Size = New System.Drawing.Size(695, 20)
        UltraLabel198.TabIndex = 76
        UltraLabel198.Text = " V." & vbTab & "КРАТКОРОЧНО - ФИНАНСИСКИ      ПОБАРУВАЊА "
        Dim Appearance253 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance253.TextHAlignAsString = "Left"
        Appearance253.TextVAlignAsString = "Middle"
        UltraLabel199.Appearance = Appearance253
        UltraLabel199.Location = New System.Drawing.Point(705, 232)
        UltraLabel199.Name = "UltraLabel199"
        UltraLabel199.Size = New System.Drawing.Size(35, 20)
        UltraLabel199.TabIndex = 75
        UltraLabel199.Text = "027"
        Dim Appearance254 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance254.TextHAlignAsString = "Left"
        Appearance254.TextVAlignAsString = "Middle"
        UltraLabel200.Appearance = Appearance254
        UltraLabel200.Location = New System.Drawing.Point(4, 232)
        UltraLabel200.Name = "UltraLabel200"
        UltraLabel200.Size = New System.Drawing.Size(695, 20)
        UltraLabel200.TabIndex = 79
        UltraLabel200.Text = " Други активни временски разграничувања"
        Dim Appearance255 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance255.TextHAlignAsString = "Left"
        Appearance255.TextVAlignAsString = "Middle"
        UltraLabel201.Appearance = Appearance255
        UltraLabel201.Location = New System.Drawing.Point(703, 50)
        UltraLabel201.Name = "UltraLabel201"
        UltraLabel201.Size = New System.Drawing.Size(35, 20)
        UltraLabel201.TabIndex = 78
        UltraLabel201.Text = "020"
        Dim Appearance256 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance256.TextHAlignAsString = "Left"
        Appearance256.TextVAlignAsString = "Middle"
        UltraLabel202.Appearance = Appearance256
        UltraLabel202.Location = New System.Drawing.Point(2, 50)
        UltraLabel202.Name = "UltraLabel202"
        UltraLabel202.Size = New System.Drawing.Size(695, 20)
        UltraLabel202.TabIndex = 77
        UltraLabel202.Text = " IV." & vbTab & "ПОБАРУВАЊА ЗА ДАДЕНИ АВАНСИ, ДЕПОЗИТИ И КАУЦИИ"
        Dim Appearance257 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance257.TextHAlignAsString = "Left"
        Appearance257.TextVAlignAsString = "Middle"
        UltraLabel203.Appearance = Appearance257
        UltraLabel203.Location = New System.Drawing.Point(705, 206)
        UltraLabel203.Name = "UltraLabel203"
        UltraLabel203.Size = New System.Drawing.Size(35, 20)
        UltraLabel203.TabIndex = 74
        UltraLabel203.Text = "026"
        Dim Appearance258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance258.TextHAlignAsString = "Left"
        Appearance258.TextVAlignAsString = "Middle"
        UltraLabel204.Appearance = Appearance258
        UltraLabel204.Location = New System.Drawing.Point(703, 24)
        UltraLabel204.Name = "UltraLabel204"
        UltraLabel204.Size = New System.Drawing.Size(35, 20)
        UltraLabel204.TabIndex = 70
        UltraLabel204.Text = "019"
        Dim Appearance259 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance259.TextHAlignAsString = "Left"
        Appearance259.TextVAlignAsString = "Middle"
        UltraLabel205.Appearance = Appearance259
        UltraLabel205.Location = New System.Drawing.Point(4, 206)
        UltraLabel205.Name = "UltraLabel205"
        UltraLabel205.Size = New System.Drawing.Size(695, 20)
        UltraLabel205.TabIndex = 69
        UltraLabel205.Text = " Пренесен вишок на приходи од претходната година"
        Dim Appearance260 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance260.TextHAlignAsString = "Left"
        Appearance260.TextVAlignAsString = "Middle"
        UltraLabel206.Appearance = Appearance260
        UltraLabel206.Location = New System.Drawing.Point(705, 180)
        UltraLabel206.Name = "UltraLabel206"
        UltraLabel206.Size = New System.Drawing.Size(35, 20)
        UltraLabel206.TabIndex = 68
        UltraLabel206.Text = "025"
        Dim Appearance261 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance261.TextHAlignAsString = "Left"
        Appearance261.TextVAlignAsString = "Middle"
        UltraLabel207.Appearance = Appearance261
        UltraLabel207.Location = New System.Drawing.Point(2, 24)
        UltraLabel207.Name = "UltraLabel207"
        UltraLabel207.Size = New System.Drawing.Size(695, 20)
        UltraLabel207.TabIndex = 73
        UltraLabel207.Text = "III.КУПУВАЧИ"
        Dim Appearance262 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance262.TextHAlignAsString = "Left"
        Appearance262.TextVAlignAsString = "Middle"
        UltraLabel209.Appearance = Appearance262
        UltraLabel209.Location = New System.Drawing.Point(4, 180)
        UltraLabel209.Name = "UltraLabel209"
        UltraLabel209.Size = New System.Drawing.Size(695, 20)
        UltraLabel209.TabIndex = 71
        UltraLabel209.Text = " Однапред платени разграничени трошоци"
        UltraTabPageControl10.Controls.Add(Me.bs049)
        UltraTabPageControl10.Controls.Add(Me.bs048)
        UltraTabPageControl10.Controls.Add(Me.bs053)
        UltraTabPageControl10.Controls.Add(Me.bs052)
        UltraTabPageControl10.Controls.Add(Me.bs047)
        UltraTabPageControl10.Controls.Add(Me.bs051)
        UltraTabPageControl10.Controls.Add(Me.bs046)
        UltraTabPageControl10.Controls.Add(Me.bs050)
        UltraTabPageControl10.Controls.Add(Me.bs045)
        UltraTabPageControl10.Controls.Add(Me.bs044)
        UltraTabPageControl10.Controls.Add(Me.bs043)
        UltraTabPageControl10.Controls.Add(Me.bs042)
        UltraTabPageControl10.Controls.Add(Me.bs041)
        UltraTabPageControl10.Controls.Add(Me.bs040)
        UltraTabPageControl10.Controls.Add(Me.bs039)
        UltraTabPageControl10.Controls.Add(Me.bs038)
        UltraTabPageControl10.Controls.Add(Me.bs037)
        UltraTabPageControl10.Controls.Add(Me.bs036)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel70)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel211)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel212)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel213)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel214)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel69)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel215)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel216)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel217)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel218)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel219)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel220)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel221)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel222)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel223)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel224)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel225)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel226)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel227)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel228)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel229)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel230)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel231)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel232)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel233)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel234)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel235)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel236)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel237)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel238)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel239)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel240)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel241)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel242)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel243)
        UltraTabPageControl10.Controls.Add(Me.UltraLabel244)
        UltraTabPageControl10.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabPageControl10.Name = "UltraTabPageControl10"
        UltraTabPageControl10.Size = New System.Drawing.Size(958, 563)
        bs049.Location = New System.Drawing.Point(748, 354)
        bs049.MaskInput = "{LOC}nnn,nnn,nnn"
        bs049.Name = "bs049"
        bs049.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs049.PromptChar = " "c
        bs049.Size = New System.Drawing.Size(148, 24)
        bs049.TabIndex = 151
        bs048.Location = New System.Drawing.Point(748, 327)
        bs048.MaskInput = "{LOC}nnn,nnn,nnn"
        bs048.Name = "bs048"
        bs048.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs048.PromptChar = " "c
        bs048.Size = New System.Drawing.Size(148, 24)
        bs048.TabIndex = 153
        bs053.Location = New System.Drawing.Point(748, 458)
        bs053.MaskInput = "{LOC}nnn,nnn,nnn"
        bs053.Name = "bs053"
        bs053.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs053.PromptChar = " "c
        bs053.Size = New System.Drawing.Size(148, 24)
        bs053.TabIndex = 152
        bs052.Location = New System.Drawing.Point(748, 432)
        bs052.MaskInput = "{LOC}nnn,nnn,nnn"
        bs052.Name = "bs052"
        bs052.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs052.PromptChar = " "c
        bs052.Size = New System.Drawing.Size(148, 24)
        bs052.TabIndex = 152
        bs047.Location = New System.Drawing.Point(748, 302)
        bs047.MaskInput = "{LOC}nnn,nnn,nnn"
        bs047.Name = "bs047"
        bs047.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs047.PromptChar = " "c
        bs047.Size = New System.Drawing.Size(148, 24)
        bs047.TabIndex = 147
        bs051.Location = New System.Drawing.Point(748, 406)
        bs051.MaskInput = "{LOC}nnn,nnn,nnn"
        bs051.Name = "bs051"
        bs051.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs051.PromptChar = " "c
        bs051.Size = New System.Drawing.Size(148, 24)
        bs051.TabIndex = 146
        bs046.Location = New System.Drawing.Point(748, 276)
        bs046.MaskInput = "{LOC}nnn,nnn,nnn"
        bs046.Name = "bs046"
        bs046.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs046.PromptChar = " "c
        bs046.Size = New System.Drawing.Size(148, 24)
        bs046.TabIndex = 149
        bs050.Location = New System.Drawing.Point(748, 380)
        bs050.MaskInput = "{LOC}nnn,nnn,nnn"
        bs050.Name = "bs050"
        bs050.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs050.PromptChar = " "c
        bs050.Size = New System.Drawing.Size(148, 24)
        bs050.TabIndex = 148
        bs045.Location = New System.Drawing.Point(748, 250)
        bs045.MaskInput = "{LOC}nnn,nnn,nnn"
        bs045.Name = "bs045"
        bs045.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs045.PromptChar = " "c
        bs045.Size = New System.Drawing.Size(148, 24)
        bs045.TabIndex = 154
        bs044.Location = New System.Drawing.Point(748, 224)
        bs044.MaskInput = "{LOC}nnn,nnn,nnn"
        bs044.Name = "bs044"
        bs044.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs044.PromptChar = " "c
        bs044.Size = New System.Drawing.Size(148, 24)
        bs044.TabIndex = 161
        bs043.Location = New System.Drawing.Point(748, 198)
        bs043.MaskInput = "{LOC}nnn,nnn,nnn"
        bs043.Name = "bs043"
        bs043.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs043.PromptChar = " "c
        bs043.Size = New System.Drawing.Size(148, 24)
        bs043.TabIndex = 160
        bs042.Location = New System.Drawing.Point(748, 172)
        bs042.MaskInput = "{LOC}nnn,nnn,nnn"
        bs042.Name = "bs042"
        bs042.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs042.PromptChar = " "c
        bs042.Size = New System.Drawing.Size(148, 24)
        bs042.TabIndex = 163
        bs041.Location = New System.Drawing.Point(748, 146)
        bs041.MaskInput = "{LOC}nnn,nnn,nnn"
        bs041.Name = "bs041"
        bs041.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs041.PromptChar = " "c
        bs041.Size = New System.Drawing.Size(148, 24)
        bs041.TabIndex = 162
        bs040.Location = New System.Drawing.Point(748, 120)
        bs040.MaskInput = "{LOC}nnn,nnn,nnn"
        bs040.Name = "bs040"
        bs040.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs040.PromptChar = " "c
        bs040.Size = New System.Drawing.Size(148, 24)
        bs040.TabIndex = 159
        bs039.Location = New System.Drawing.Point(748, 94)
        bs039.MaskInput = "{LOC}nnn,nnn,nnn"
        bs039.Name = "bs039"
        bs039.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs039.PromptChar = " "c
        bs039.Size = New System.Drawing.Size(148, 24)
        bs039.TabIndex = 156
        bs038.Location = New System.Drawing.Point(748, 68)
        bs038.MaskInput = "{LOC}nnn,nnn,nnn"
        bs038.Name = "bs038"
        bs038.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs038.PromptChar = " "c
        bs038.Size = New System.Drawing.Size(148, 24)
        bs038.TabIndex = 155
        bs037.Location = New System.Drawing.Point(748, 42)
        bs037.MaskInput = "{LOC}nnn,nnn,nnn"
        bs037.Name = "bs037"
        bs037.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs037.PromptChar = " "c
        bs037.Size = New System.Drawing.Size(148, 24)
        bs037.TabIndex = 158
        bs036.Location = New System.Drawing.Point(748, 17)
        bs036.MaskInput = "{LOC}nnn,nnn,nnn"
        bs036.Name = "bs036"
        bs036.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs036.PromptChar = " "c
        bs036.Size = New System.Drawing.Size(148, 24)
        bs036.TabIndex = 157
        Dim Appearance263 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance263.TextHAlignAsString = "Left"
        Appearance263.TextVAlignAsString = "Middle"
        UltraLabel70.Appearance = Appearance263
        UltraLabel70.Location = New System.Drawing.Point(6, 458)
        UltraLabel70.Name = "UltraLabel70"
        UltraLabel70.Size = New System.Drawing.Size(695, 20)
        UltraLabel70.TabIndex = 139
        UltraLabel70.Text = "Добавувачи "
        Dim Appearance264 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance264.TextHAlignAsString = "Left"
        Appearance264.TextVAlignAsString = "Middle"
        UltraLabel211.Appearance = Appearance264
        UltraLabel211.Location = New System.Drawing.Point(6, 432)
        UltraLabel211.Name = "UltraLabel211"
        UltraLabel211.Size = New System.Drawing.Size(695, 20)
        UltraLabel211.TabIndex = 139
        UltraLabel211.Text = " Хартии од вредност "
        Dim Appearance265 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance265.TextHAlignAsString = "Left"
        Appearance265.TextVAlignAsString = "Middle"
        UltraLabel212.Appearance = Appearance265
        UltraLabel212.Location = New System.Drawing.Point(707, 355)
        UltraLabel212.Name = "UltraLabel212"
        UltraLabel212.Size = New System.Drawing.Size(35, 20)
        UltraLabel212.TabIndex = 135
        UltraLabel212.Text = "049"
        Dim Appearance266 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance266.TextHAlignAsString = "Left"
        Appearance266.TextVAlignAsString = "Middle"
        UltraLabel213.Appearance = Appearance266
        UltraLabel213.Location = New System.Drawing.Point(6, 328)
        UltraLabel213.Name = "UltraLabel213"
        UltraLabel213.Size = New System.Drawing.Size(695, 20)
        UltraLabel213.TabIndex = 136
        UltraLabel213.Text = " Долгорочни кредити од банки во земјата "
        Dim Appearance267 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance267.TextHAlignAsString = "Left"
        Appearance267.TextVAlignAsString = "Middle"
        UltraLabel214.Appearance = Appearance267
        UltraLabel214.Location = New System.Drawing.Point(705, 173)
        UltraLabel214.Name = "UltraLabel214"
        UltraLabel214.Size = New System.Drawing.Size(35, 20)
        UltraLabel214.TabIndex = 140
        UltraLabel214.Text = "042"
        Dim Appearance268 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance268.TextHAlignAsString = "Left"
        Appearance268.TextVAlignAsString = "Middle"
        UltraLabel69.Appearance = Appearance268
        UltraLabel69.Location = New System.Drawing.Point(705, 458)
        UltraLabel69.Name = "UltraLabel69"
        UltraLabel69.Size = New System.Drawing.Size(35, 20)
        UltraLabel69.TabIndex = 144
        UltraLabel69.Text = "053"
        Dim Appearance269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance269.TextHAlignAsString = "Left"
        Appearance269.TextVAlignAsString = "Middle"
        UltraLabel215.Appearance = Appearance269
        UltraLabel215.Location = New System.Drawing.Point(4, 173)
        UltraLabel215.Name = "UltraLabel215"
        UltraLabel215.Size = New System.Drawing.Size(695, 20)
        UltraLabel215.TabIndex = 143
        UltraLabel215.Text = " ВКУПНА АКТИВА (001+010+028+035+038+041)"
        Dim Appearance270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance270.TextHAlignAsString = "Left"
        Appearance270.TextVAlignAsString = "Middle"
        UltraLabel216.Appearance = Appearance270
        UltraLabel216.Location = New System.Drawing.Point(705, 432)
        UltraLabel216.Name = "UltraLabel216"
        UltraLabel216.Size = New System.Drawing.Size(35, 20)
        UltraLabel216.TabIndex = 144
        UltraLabel216.Text = "052"
        Dim Appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance271.TextHAlignAsString = "Left"
        Appearance271.TextVAlignAsString = "Middle"
        UltraLabel217.Appearance = Appearance271
        UltraLabel217.Location = New System.Drawing.Point(6, 406)
        UltraLabel217.Name = "UltraLabel217"
        UltraLabel217.Size = New System.Drawing.Size(695, 20)
        UltraLabel217.TabIndex = 141
        UltraLabel217.Text = " III." & vbTab & "КРАТКОРОЧНИ ОБВРСКИ И ПАСИВНИ ПРЕСМЕТКОВНИ СМЕТКИ"
        Dim Appearance272 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance272.TextHAlignAsString = "Left"
        Appearance272.TextVAlignAsString = "Middle"
        UltraLabel218.Appearance = Appearance272
        UltraLabel218.Location = New System.Drawing.Point(707, 329)
        UltraLabel218.Name = "UltraLabel218"
        UltraLabel218.Size = New System.Drawing.Size(35, 20)
        UltraLabel218.TabIndex = 142
        UltraLabel218.Text = "048"
        Dim Appearance273 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance273.TextHAlignAsString = "Left"
        Appearance273.TextVAlignAsString = "Middle"
        UltraLabel219.Appearance = Appearance273
        UltraLabel219.Location = New System.Drawing.Point(6, 302)
        UltraLabel219.Name = "UltraLabel219"
        UltraLabel219.Size = New System.Drawing.Size(695, 20)
        UltraLabel219.TabIndex = 137
        UltraLabel219.Text = " II." & vbTab & "ДОЛГОРОЧНИ ОБВРСКИ ( 048 до 050)"
        Dim Appearance274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance274.TextHAlignAsString = "Left"
        Appearance274.TextVAlignAsString = "Middle"
        UltraLabel220.Appearance = Appearance274
        UltraLabel220.Location = New System.Drawing.Point(705, 147)
        UltraLabel220.Name = "UltraLabel220"
        UltraLabel220.Size = New System.Drawing.Size(35, 20)
        UltraLabel220.TabIndex = 118
        UltraLabel220.Text = "041"
        Dim Appearance275 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance275.TextHAlignAsString = "Left"
        Appearance275.TextVAlignAsString = "Middle"
        UltraLabel221.Appearance = Appearance275
        UltraLabel221.Location = New System.Drawing.Point(4, 147)
        UltraLabel221.Name = "UltraLabel221"
        UltraLabel221.Size = New System.Drawing.Size(695, 20)
        UltraLabel221.TabIndex = 117
        UltraLabel221.Text = " СРЕДСТВА ЗА  ДРУГИ НАМЕНИ"
        Dim Appearance276 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance276.TextHAlignAsString = "Left"
        Appearance276.TextVAlignAsString = "Middle"
        UltraLabel222.Appearance = Appearance276
        UltraLabel222.Location = New System.Drawing.Point(705, 406)
        UltraLabel222.Name = "UltraLabel222"
        UltraLabel222.Size = New System.Drawing.Size(35, 20)
        UltraLabel222.TabIndex = 116
        UltraLabel222.Text = "051"
        Dim Appearance277 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance277.TextHAlignAsString = "Left"
        Appearance277.TextVAlignAsString = "Middle"
        UltraLabel223.Appearance = Appearance277
        UltraLabel223.Location = New System.Drawing.Point(6, 380)
        UltraLabel223.Name = "UltraLabel223"
        UltraLabel223.Size = New System.Drawing.Size(695, 20)
        UltraLabel223.TabIndex = 121
        UltraLabel223.Text = " Други долгорочни обврски"
        Dim Appearance278 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance278.TextHAlignAsString = "Left"
        Appearance278.TextVAlignAsString = "Middle"
        UltraLabel224.Appearance = Appearance278
        UltraLabel224.Location = New System.Drawing.Point(707, 303)
        UltraLabel224.Name = "UltraLabel224"
        UltraLabel224.Size = New System.Drawing.Size(35, 20)
        UltraLabel224.TabIndex = 120
        UltraLabel224.Text = "047"
        Dim Appearance279 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance279.TextHAlignAsString = "Left"
        Appearance279.TextVAlignAsString = "Middle"
        UltraLabel225.Appearance = Appearance279
    End Sub
End Class
