Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance284 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance285 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance286 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance287 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance288 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance289 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance291 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance292 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance302 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance303 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance305 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance306 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance308 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance309 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance310 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance311 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance312 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance313 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance314 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance315 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance316 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance317 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance318 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance319 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraLabel176
        '
        Me.UltraLabel176.Location = New System.Drawing.Point(791, 398)
        Me.UltraLabel176.Name = "UltraLabel176"
        Me.UltraLabel176.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel176.TabIndex = 167
        Me.UltraLabel176.Text = "015"
        '
        'UltraLabel177
        '
        Appearance284.TextHAlignAsString = "Left"
        Appearance284.TextVAlignAsString = "Middle"
        Me.UltraLabel177.Appearance = Appearance284
        Me.UltraLabel177.Location = New System.Drawing.Point(17, 372)
        Me.UltraLabel177.Name = "UltraLabel177"
        Me.UltraLabel177.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel177.TabIndex = 165
        Me.UltraLabel177.Text = " Транспортни средства"
        '
        'UltraLabel180
        '
        Appearance285.TextHAlignAsString = "Left"
        Appearance285.TextVAlignAsString = "Middle"
        Me.UltraLabel180.Appearance = Appearance285
        Me.UltraLabel180.Location = New System.Drawing.Point(789, 216)
        Me.UltraLabel180.Name = "UltraLabel180"
        Me.UltraLabel180.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel180.TabIndex = 166
        Me.UltraLabel180.Text = "008"
        '
        'UltraLabel181
        '
        Appearance286.TextHAlignAsString = "Left"
        Appearance286.TextVAlignAsString = "Middle"
        Me.UltraLabel181.Appearance = Appearance286
        Me.UltraLabel181.Location = New System.Drawing.Point(15, 190)
        Me.UltraLabel181.Name = "UltraLabel181"
        Me.UltraLabel181.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel181.TabIndex = 162
        Me.UltraLabel181.Text = " Нематеријални средства во подготовка"
        '
        'UltraLabel182
        '
        Appearance287.TextHAlignAsString = "Left"
        Appearance287.TextVAlignAsString = "Middle"
        Me.UltraLabel182.Appearance = Appearance287
        Me.UltraLabel182.Location = New System.Drawing.Point(789, 476)
        Me.UltraLabel182.Name = "UltraLabel182"
        Me.UltraLabel182.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel182.TabIndex = 137
        Me.UltraLabel182.Text = "018"
        '
        'UltraLabel183
        '
        Appearance288.TextHAlignAsString = "Left"
        Appearance288.TextVAlignAsString = "Middle"
        Me.UltraLabel183.Appearance = Appearance288
        Me.UltraLabel183.Location = New System.Drawing.Point(15, 450)
        Me.UltraLabel183.Name = "UltraLabel183"
        Me.UltraLabel183.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel183.TabIndex = 136
        Me.UltraLabel183.Text = " Аванси за набавка на материјални средства"
        '
        'UltraLabel186
        '
        Appearance289.TextHAlignAsString = "Left"
        Appearance289.TextVAlignAsString = "Middle"
        Me.UltraLabel186.Appearance = Appearance289
        Me.UltraLabel186.Location = New System.Drawing.Point(791, 372)
        Me.UltraLabel186.Name = "UltraLabel186"
        Me.UltraLabel186.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel186.TabIndex = 139
        Me.UltraLabel186.Text = "014"
        '
        'UltraLabel187
        '
        Appearance290.TextHAlignAsString = "Left"
        Appearance290.TextVAlignAsString = "Middle"
        Me.UltraLabel187.Appearance = Appearance290
        Me.UltraLabel187.Location = New System.Drawing.Point(17, 346)
        Me.UltraLabel187.Name = "UltraLabel187"
        Me.UltraLabel187.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel187.TabIndex = 142
        Me.UltraLabel187.Text = " Постројки и опрема"
        '
        'UltraLabel188
        '
        Appearance291.TextHAlignAsString = "Left"
        Appearance291.TextVAlignAsString = "Middle"
        Me.UltraLabel188.Appearance = Appearance291
        Me.UltraLabel188.Location = New System.Drawing.Point(789, 190)
        Me.UltraLabel188.Name = "UltraLabel188"
        Me.UltraLabel188.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel188.TabIndex = 141
        Me.UltraLabel188.Text = "007"
        '
        'UltraLabel189
        '
        Appearance292.TextHAlignAsString = "Left"
        Appearance292.TextVAlignAsString = "Middle"
        Me.UltraLabel189.Appearance = Appearance292
        Me.UltraLabel189.Location = New System.Drawing.Point(15, 164)
        Me.UltraLabel189.Name = "UltraLabel189"
        Me.UltraLabel189.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel189.TabIndex = 140
        Me.UltraLabel189.Text = " Аванси за набавка на нематеријални средства"
        '
        'UltraLabel192
        '
        Appearance293.TextHAlignAsString = "Left"
        Appearance293.TextVAlignAsString = "Middle"
        Me.UltraLabel192.Appearance = Appearance293
        Me.UltraLabel192.Location = New System.Drawing.Point(789, 450)
        Me.UltraLabel192.Name = "UltraLabel192"
        Me.UltraLabel192.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel192.TabIndex = 135
        Me.UltraLabel192.Text = "017"
        '
        'UltraLabel193
        '
        Appearance294.TextHAlignAsString = "Left"
        Appearance294.TextVAlignAsString = "Middle"
        Me.UltraLabel193.Appearance = Appearance294
        Me.UltraLabel193.Location = New System.Drawing.Point(15, 424)
        Me.UltraLabel193.Name = "UltraLabel193"
        Me.UltraLabel193.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel193.TabIndex = 130
        Me.UltraLabel193.Text = " Биолошки средства"
        '
        'UltraLabel194
        '
        Appearance295.TextHAlignAsString = "Left"
        Appearance295.TextVAlignAsString = "Middle"
        Me.UltraLabel194.Appearance = Appearance295
        Me.UltraLabel194.Location = New System.Drawing.Point(791, 346)
        Me.UltraLabel194.Name = "UltraLabel194"
        Me.UltraLabel194.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel194.TabIndex = 129
        Me.UltraLabel194.Text = "013"
        '
        'UltraLabel195
        '
        Appearance296.TextHAlignAsString = "Left"
        Appearance296.TextVAlignAsString = "Middle"
        Me.UltraLabel195.Appearance = Appearance296
        Me.UltraLabel195.Location = New System.Drawing.Point(17, 320)
        Me.UltraLabel195.Name = "UltraLabel195"
        Me.UltraLabel195.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel195.TabIndex = 128
        Me.UltraLabel195.Text = " Градежни објекти"
        '
        'UltraLabel199
        '
        Appearance297.TextHAlignAsString = "Left"
        Appearance297.TextVAlignAsString = "Middle"
        Me.UltraLabel199.Appearance = Appearance297
        Me.UltraLabel199.Location = New System.Drawing.Point(789, 164)
        Me.UltraLabel199.Name = "UltraLabel199"
        Me.UltraLabel199.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel199.TabIndex = 131
        Me.UltraLabel199.Text = "006"
        '
        'UltraLabel211
        '
        Appearance298.TextHAlignAsString = "Left"
        Appearance298.TextVAlignAsString = "Middle"
        Me.UltraLabel211.Appearance = Appearance298
        Me.UltraLabel211.Location = New System.Drawing.Point(15, 138)
        Me.UltraLabel211.Name = "UltraLabel211"
        Me.UltraLabel211.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel211.TabIndex = 134
        Me.UltraLabel211.Text = " Гудвил"
        '
        'UltraLabel212
        '
        Appearance299.TextHAlignAsString = "Left"
        Appearance299.TextVAlignAsString = "Middle"
        Me.UltraLabel212.Appearance = Appearance299
        Me.UltraLabel212.Location = New System.Drawing.Point(789, 424)
        Me.UltraLabel212.Name = "UltraLabel212"
        Me.UltraLabel212.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel212.TabIndex = 133
        Me.UltraLabel212.Text = "016"
        '
        'UltraLabel213
        '
        Appearance300.TextHAlignAsString = "Left"
        Appearance300.TextVAlignAsString = "Middle"
        Me.UltraLabel213.Appearance = Appearance300
        Me.UltraLabel213.Location = New System.Drawing.Point(15, 398)
        Me.UltraLabel213.Name = "UltraLabel213"
        Me.UltraLabel213.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel213.TabIndex = 132
        Me.UltraLabel213.Text = " Алат, погонски и канцeлариски инвентар и  мебел"
        '
        'UltraLabel214
        '
        Appearance301.TextHAlignAsString = "Left"
        Appearance301.TextVAlignAsString = "Middle"
        Me.UltraLabel214.Appearance = Appearance301
        Me.UltraLabel214.Location = New System.Drawing.Point(791, 320)
        Me.UltraLabel214.Name = "UltraLabel214"
        Me.UltraLabel214.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel214.TabIndex = 143
        Me.UltraLabel214.Text = "012"
        '
        'UltraLabel215
        '
        Appearance302.TextHAlignAsString = "Left"
        Appearance302.TextVAlignAsString = "Middle"
        Me.UltraLabel215.Appearance = Appearance302
        Me.UltraLabel215.Location = New System.Drawing.Point(17, 294)
        Me.UltraLabel215.Name = "UltraLabel215"
        Me.UltraLabel215.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel215.TabIndex = 154
        Me.UltraLabel215.Text = " Земјиште"
        '
        'UltraLabel216
        '
        Appearance303.TextHAlignAsString = "Left"
        Appearance303.TextVAlignAsString = "Middle"
        Me.UltraLabel216.Appearance = Appearance303
        Me.UltraLabel216.Location = New System.Drawing.Point(789, 137)
        Me.UltraLabel216.Name = "UltraLabel216"
        Me.UltraLabel216.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel216.TabIndex = 153
        Me.UltraLabel216.Text = "005"
        '
        'UltraLabel217
        '
        Appearance304.TextHAlignAsString = "Left"
        Appearance304.TextVAlignAsString = "Middle"
        Me.UltraLabel217.Appearance = Appearance304
        Me.UltraLabel217.Location = New System.Drawing.Point(789, 112)
        Me.UltraLabel217.Name = "UltraLabel217"
        Me.UltraLabel217.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel217.TabIndex = 152
        Me.UltraLabel217.Text = "004"
        '
        'UltraLabel218
        '
        Appearance305.TextHAlignAsString = "Left"
        Appearance305.TextVAlignAsString = "Middle"
        Me.UltraLabel218.Appearance = Appearance305
        Me.UltraLabel218.Location = New System.Drawing.Point(15, 112)
        Me.UltraLabel218.Name = "UltraLabel218"
        Me.UltraLabel218.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel218.TabIndex = 155
        Me.UltraLabel218.Text = " Концесии, патенти, лиценци, заштитни знаци и "
        '
        'UltraLabel219
        '
        Appearance306.TextHAlignAsString = "Left"
        Appearance306.TextVAlignAsString = "Middle"
        Me.UltraLabel219.Appearance = Appearance306
        Me.UltraLabel219.Location = New System.Drawing.Point(791, 294)
        Me.UltraLabel219.Name = "UltraLabel219"
        Me.UltraLabel219.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel219.TabIndex = 158
        Me.UltraLabel219.Text = "011"
        '
        'UltraLabel220
        '
        Appearance307.TextHAlignAsString = "Left"
        Appearance307.TextVAlignAsString = "Middle"
        Me.UltraLabel220.Appearance = Appearance307
        Me.UltraLabel220.Location = New System.Drawing.Point(17, 268)
        Me.UltraLabel220.Name = "UltraLabel220"
        Me.UltraLabel220.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel220.TabIndex = 157
        Me.UltraLabel220.Text = " Недвижности (011+012)"
        '
        'UltraLabel221
        '
        Appearance308.TextHAlignAsString = "Left"
        Appearance308.TextVAlignAsString = "Middle"
        Me.UltraLabel221.Appearance = Appearance308
        Me.UltraLabel221.Location = New System.Drawing.Point(789, 86)
        Me.UltraLabel221.Name = "UltraLabel221"
        Me.UltraLabel221.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel221.TabIndex = 156
        Me.UltraLabel221.Text = "003"
        '
        'UltraLabel222
        '
        Appearance309.TextHAlignAsString = "Left"
        Appearance309.TextVAlignAsString = "Middle"
        Me.UltraLabel222.Appearance = Appearance309
        Me.UltraLabel222.Location = New System.Drawing.Point(15, 86)
        Me.UltraLabel222.Name = "UltraLabel222"
        Me.UltraLabel222.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel222.TabIndex = 151
        Me.UltraLabel222.Text = " Издатоци за развој"
        '
        'UltraLabel223
        '
        Appearance310.TextHAlignAsString = "Left"
        Appearance310.TextVAlignAsString = "Middle"
        Me.UltraLabel223.Appearance = Appearance310
        Me.UltraLabel223.Location = New System.Drawing.Point(791, 268)
        Me.UltraLabel223.Name = "UltraLabel223"
        Me.UltraLabel223.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel223.TabIndex = 146
        Me.UltraLabel223.Text = "010"
        '
        'UltraLabel224
        '
        Appearance311.TextHAlignAsString = "Left"
        Appearance311.TextVAlignAsString = "Middle"
        Me.UltraLabel224.Appearance = Appearance311
        Me.UltraLabel224.Location = New System.Drawing.Point(789, 60)
        Me.UltraLabel224.Name = "UltraLabel224"
        Me.UltraLabel224.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel224.TabIndex = 145
        Me.UltraLabel224.Text = "002"
        '
        'UltraLabel225
        '
        Appearance312.TextHAlignAsString = "Left"
        Appearance312.TextVAlignAsString = "Middle"
        Me.UltraLabel225.Appearance = Appearance312
        Me.UltraLabel225.Location = New System.Drawing.Point(17, 242)
        Me.UltraLabel225.Name = "UltraLabel225"
        Me.UltraLabel225.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel225.TabIndex = 144
        Me.UltraLabel225.Text = " II. МАТЕРИЈАЛНИ  СРЕДСТВА  (010+013+014+015+016+017+018+019)"
        '
        'UltraLabel226
        '
        Appearance313.TextHAlignAsString = "Left"
        Appearance313.TextVAlignAsString = "Middle"
        Me.UltraLabel226.Appearance = Appearance313
        Me.UltraLabel226.Location = New System.Drawing.Point(791, 242)
        Me.UltraLabel226.Name = "UltraLabel226"
        Me.UltraLabel226.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel226.TabIndex = 147
        Me.UltraLabel226.Text = "009"
        '
        'UltraLabel227
        '
        Appearance314.TextHAlignAsString = "Left"
        Appearance314.TextVAlignAsString = "Middle"
        Me.UltraLabel227.Appearance = Appearance314
        Me.UltraLabel227.Location = New System.Drawing.Point(15, 60)
        Me.UltraLabel227.Name = "UltraLabel227"
        Me.UltraLabel227.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel227.TabIndex = 150
        Me.UltraLabel227.Text = " I. НЕМАТЕРИЈАЛНИ СРЕДСТВА  (003+004+005+006+007+008)"
        '
        'UltraLabel228
        '
        Appearance315.TextHAlignAsString = "Left"
        Appearance315.TextVAlignAsString = "Middle"
        Me.UltraLabel228.Appearance = Appearance315
        Me.UltraLabel228.Location = New System.Drawing.Point(789, 34)
        Me.UltraLabel228.Name = "UltraLabel228"
        Me.UltraLabel228.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel228.TabIndex = 149
        Me.UltraLabel228.Text = "001"
        '
        'UltraLabel229
        '
        Appearance316.TextHAlignAsString = "Left"
        Appearance316.TextVAlignAsString = "Middle"
        Me.UltraLabel229.Appearance = Appearance316
        Me.UltraLabel229.Location = New System.Drawing.Point(17, 216)
        Me.UltraLabel229.Name = "UltraLabel229"
        Me.UltraLabel229.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel229.TabIndex = 148
        Me.UltraLabel229.Text = " Останати нематеријални средства"
        '
        'UltraLabel230
        '
        Appearance317.TextHAlignAsString = "Left"
        Appearance317.TextVAlignAsString = "Middle"
        Me.UltraLabel230.Appearance = Appearance317
        Me.UltraLabel230.Location = New System.Drawing.Point(15, 34)
        Me.UltraLabel230.Name = "UltraLabel230"
        Me.UltraLabel230.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel230.TabIndex = 138
        Me.UltraLabel230.Text = "АКТИВА:  А.НЕТЕКОВНИ СРЕДСТВА   (002+009+020+021+031)"
        '
        'UltraTabPageControl11
        '
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel932)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel933)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs042)
        Me.UltraTabPageControl11.Controls.Add(Me.bs042)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs041)
        Me.UltraTabPageControl11.Controls.Add(Me.bs041)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs040)
        Me.UltraTabPageControl11.Controls.Add(Me.bs040)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs035)
        Me.UltraTabPageControl11.Controls.Add(Me.bs035)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs039)
        Me.UltraTabPageControl11.Controls.Add(Me.bs039)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs034)
        Me.UltraTabPageControl11.Controls.Add(Me.bs034)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs038)
        Me.UltraTabPageControl11.Controls.Add(Me.bs038)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs033)
        Me.UltraTabPageControl11.Controls.Add(Me.bs033)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs037)
        Me.UltraTabPageControl11.Controls.Add(Me.bs037)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs032)
        Me.UltraTabPageControl11.Controls.Add(Me.bs032)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs036)
        Me.UltraTabPageControl11.Controls.Add(Me.bs036)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs031)
        Me.UltraTabPageControl11.Controls.Add(Me.bs031)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs030)
        Me.UltraTabPageControl11.Controls.Add(Me.bs030)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs029)
        Me.UltraTabPageControl11.Controls.Add(Me.bs029)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs028)
        Me.UltraTabPageControl11.Controls.Add(Me.bs028)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs027)
        Me.UltraTabPageControl11.Controls.Add(Me.bs027)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs026)
        Me.UltraTabPageControl11.Controls.Add(Me.bs026)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs025)
        Me.UltraTabPageControl11.Controls.Add(Me.bs025)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs024)
        Me.UltraTabPageControl11.Controls.Add(Me.bs024)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs023)
        Me.UltraTabPageControl11.Controls.Add(Me.bs023)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel231)
        Me.UltraTabPageControl11.Controls.Add(Me.pbs022)
        Me.UltraTabPageControl11.Controls.Add(Me.bs022)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel232)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel233)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel234)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel235)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel236)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel237)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel238)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel239)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel240)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel241)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel242)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel243)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel244)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel245)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel246)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel247)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel248)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel249)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel250)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel251)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel252)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel253)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel254)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel255)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel256)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel257)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel258)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel259)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel260)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel261)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel262)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel263)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel264)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel265)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel266)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel267)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel268)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel269)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel270)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel271)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel272)
        Me.UltraTabPageControl11.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl11.Name = "UltraTabPageControl11"
        Me.UltraTabPageControl11.Size = New System.Drawing.Size(998, 585)
        '
        'UltraLabel932
        '
        Appearance318.TextHAlignAsString = "Center"
        Appearance318.TextVAlignAsString = "Middle"
        Me.UltraLabel932.Appearance = Appearance318
        Me.UltraLabel932.Location = New System.Drawing.Point(829, 6)
        Me.UltraLabel932.Name = "UltraLabel932"
        Me.UltraLabel932.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel932.TabIndex = 238
        Me.UltraLabel932.Text = "ТЕКОВНА"
        '
        'UltraLabel933
        '
        Appearance319.TextHAlignAsString = "Center"
        Appearance319.TextVAlignAsString = "Middle"
        Me.UltraLabel933.Appearance = Appearance319
        Me.UltraLabel933.Location = New System.Drawing.Point(628, 6)
        Me.UltraLabel933.Name = "UltraLabel933"
        Me.UltraLabel933.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel933.TabIndex = 237
        Me.UltraLabel933.Text = "ПРЕТХОДНА"
        '
        'pbs042
        '
        Me.pbs042.Location = New System.Drawing.Point(630, 552)
        Me.pbs042.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs042.Name = "pbs042"
        Me.pbs042.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs042.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs042.Size = New System.Drawing.Size(152, 21)
        Me.pbs042.TabIndex = 20
        '
        'bs042
        '
        Me.bs042.Location = New System.Drawing.Point(831, 553)
        Me.bs042.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs042.Name = "bs042"
        Me.bs042.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs042.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs042.Size = New System.Drawing.Size(152, 21)
        Me.bs042.TabIndex = 41
        '
        'pbs041
        '
        Me.pbs041.Location = New System.Drawing.Point(630, 525)
        Me.pbs041.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs041.Name = "pbs041"
        Me.pbs041.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs041.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs041.Size = New System.Drawing.Size(152, 21)
        Me.pbs041.TabIndex = 19
        '
        'bs041
        '
        Me.bs041.Location = New System.Drawing.Point(831, 526)
        Me.bs041.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs041.Name = "bs041"
        Me.bs041.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs041.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs041.Size = New System.Drawing.Size(152, 21)
        Me.bs041.TabIndex = 40
        '
        'pbs040
        '
        Me.pbs040.Location = New System.Drawing.Point(630, 498)
        Me.pbs040.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs040.Name = "pbs040"
        Me.pbs040.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs040.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs040.Size = New System.Drawing.Size(152, 21)
        Me.pbs040.TabIndex = 18
        '
        'bs040
        '
        Me.bs040.Location = New System.Drawing.Point(831, 499)
        Me.bs040.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs040.Name = "bs040"
        Me.bs040.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs040.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs040.Size = New System.Drawing.Size(152, 21)
        Me.bs040.TabIndex = 39
        '
        'pbs035
        '
        Me.pbs035.Location = New System.Drawing.Point(630, 368)
        Me.pbs035.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs035.Name = "pbs035"
        Me.pbs035.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs035.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs035.Size = New System.Drawing.Size(152, 21)
        Me.pbs035.TabIndex = 13
        '
        'bs035
        '
        Me.bs035.Location = New System.Drawing.Point(831, 369)
        Me.bs035.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs035.Name = "bs035"
        Me.bs035.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs035.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs035.Size = New System.Drawing.Size(152, 21)
        Me.bs035.TabIndex = 34
        '
        'pbs039
        '
        Me.pbs039.Location = New System.Drawing.Point(630, 471)
        Me.pbs039.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs039.Name = "pbs039"
        Me.pbs039.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs039.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs039.Size = New System.Drawing.Size(152, 21)
        Me.pbs039.TabIndex = 17
        '
        'bs039
        '
        Me.bs039.Location = New System.Drawing.Point(831, 472)
        Me.bs039.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs039.Name = "bs039"
        Me.bs039.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs039.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs039.Size = New System.Drawing.Size(152, 21)
        Me.bs039.TabIndex = 38
        '
        'pbs034
        '
        Me.pbs034.Location = New System.Drawing.Point(630, 341)
        Me.pbs034.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs034.Name = "pbs034"
        Me.pbs034.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs034.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs034.Size = New System.Drawing.Size(152, 21)
        Me.pbs034.TabIndex = 12
        '
        'bs034
        '
        Me.bs034.Location = New System.Drawing.Point(831, 342)
        Me.bs034.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs034.Name = "bs034"
        Me.bs034.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs034.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs034.Size = New System.Drawing.Size(152, 21)
        Me.bs034.TabIndex = 33
        '
        'pbs038
        '
        Me.pbs038.Location = New System.Drawing.Point(630, 446)
        Me.pbs038.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs038.Name = "pbs038"
        Me.pbs038.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs038.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs038.Size = New System.Drawing.Size(152, 21)
        Me.pbs038.TabIndex = 16
        '
        'bs038
        '
        Me.bs038.Location = New System.Drawing.Point(831, 447)
        Me.bs038.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs038.Name = "bs038"
        Me.bs038.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs038.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs038.Size = New System.Drawing.Size(152, 21)
        Me.bs038.TabIndex = 37
        '
        'pbs033
        '
        Me.pbs033.Location = New System.Drawing.Point(630, 316)
        Me.pbs033.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs033.Name = "pbs033"
        Me.pbs033.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs033.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs033.Size = New System.Drawing.Size(152, 21)
        Me.pbs033.TabIndex = 11
        '
        'bs033
        '
        Me.bs033.Location = New System.Drawing.Point(831, 317)
        Me.bs033.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs033.Name = "bs033"
        Me.bs033.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs033.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs033.Size = New System.Drawing.Size(152, 21)
        Me.bs033.TabIndex = 32
        '
        'pbs037
        '
        Me.pbs037.Location = New System.Drawing.Point(630, 420)
        Me.pbs037.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs037.Name = "pbs037"
        Me.pbs037.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs037.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs037.Size = New System.Drawing.Size(152, 21)
        Me.pbs037.TabIndex = 15
        '
        'bs037
        '
        Me.bs037.Location = New System.Drawing.Point(831, 421)
        Me.bs037.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs037.Name = "bs037"
        Me.bs037.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs037.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs037.Size = New System.Drawing.Size(152, 21)
        Me.bs037.TabIndex = 36
        '
        'pbs032
        '
        Me.pbs032.Location = New System.Drawing.Point(630, 290)
        Me.pbs032.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs032.Name = "pbs032"
        Me.pbs032.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs032.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs032.Size = New System.Drawing.Size(152, 21)
        Me.pbs032.TabIndex = 10
        '
        'bs032
        '
        Me.bs032.Location = New System.Drawing.Point(831, 291)
        Me.bs032.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs032.Name = "bs032"
        Me.bs032.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs032.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs032.Size = New System.Drawing.Size(152, 21)
        Me.bs032.TabIndex = 31
        '
    End Sub

End Class
