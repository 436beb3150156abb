Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim Appearance360 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance361 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance362 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance363 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance364 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance365 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance366 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance367 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance368 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance369 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance370 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance371 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance372 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance373 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance374 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance375 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance376 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance377 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance378 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance379 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance380 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance381 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance382 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance383 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance384 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance385 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance386 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance387 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance388 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance389 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance390 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance391 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance392 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance393 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance394 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance395 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance396 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance397 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance398 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance399 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance400 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance401 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance402 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        UltraLabel225.Location = New System.Drawing.Point(6, 276)
        UltraLabel225.Name = "UltraLabel225"
        UltraLabel225.Size = New System.Drawing.Size(695, 20)
        UltraLabel225.TabIndex = 119
        UltraLabel225.Text = " I." & vbTab & "РЕВАЛОРИЗАЦИОНА РЕЗЕРВА"
        Appearance360.TextHAlignAsString = "Left"
        Appearance360.TextVAlignAsString = "Middle"
        UltraLabel226.Appearance = Appearance360
        UltraLabel226.Location = New System.Drawing.Point(705, 121)
        UltraLabel226.Name = "UltraLabel226"
        UltraLabel226.Size = New System.Drawing.Size(35, 20)
        UltraLabel226.TabIndex = 115
        UltraLabel226.Text = "040"
        Appearance361.TextHAlignAsString = "Left"
        Appearance361.TextVAlignAsString = "Middle"
        UltraLabel227.Appearance = Appearance361
        UltraLabel227.Location = New System.Drawing.Point(4, 121)
        UltraLabel227.Name = "UltraLabel227"
        UltraLabel227.Size = New System.Drawing.Size(695, 20)
        UltraLabel227.TabIndex = 112
        UltraLabel227.Text = " Пласмани и побарувања од резервниот фонд"
        Appearance362.TextHAlignAsString = "Left"
        Appearance362.TextVAlignAsString = "Middle"
        UltraLabel228.Appearance = Appearance362
        UltraLabel228.Location = New System.Drawing.Point(705, 381)
        UltraLabel228.Name = "UltraLabel228"
        UltraLabel228.Size = New System.Drawing.Size(35, 20)
        UltraLabel228.TabIndex = 111
        UltraLabel228.Text = "050"
        Appearance363.TextHAlignAsString = "Left"
        Appearance363.TextVAlignAsString = "Middle"
        UltraLabel229.Appearance = Appearance363
        UltraLabel229.Location = New System.Drawing.Point(6, 354)
        UltraLabel229.Name = "UltraLabel229"
        UltraLabel229.Size = New System.Drawing.Size(695, 20)
        UltraLabel229.TabIndex = 110
        UltraLabel229.Text = " Долгорочни кредити од странство "
        Appearance364.TextHAlignAsString = "Left"
        Appearance364.TextVAlignAsString = "Middle"
        UltraLabel230.Appearance = Appearance364
        UltraLabel230.Location = New System.Drawing.Point(707, 277)
        UltraLabel230.Name = "UltraLabel230"
        UltraLabel230.Size = New System.Drawing.Size(35, 20)
        UltraLabel230.TabIndex = 114
        UltraLabel230.Text = "046"
        Appearance365.TextHAlignAsString = "Left"
        Appearance365.TextVAlignAsString = "Middle"
        UltraLabel231.Appearance = Appearance365
        UltraLabel231.Location = New System.Drawing.Point(705, 94)
        UltraLabel231.Name = "UltraLabel231"
        UltraLabel231.Size = New System.Drawing.Size(35, 20)
        UltraLabel231.TabIndex = 113
        UltraLabel231.Text = "039"
        Appearance366.TextHAlignAsString = "Left"
        Appearance366.TextVAlignAsString = "Middle"
        UltraLabel232.Appearance = Appearance366
        UltraLabel232.Location = New System.Drawing.Point(4, 95)
        UltraLabel232.Name = "UltraLabel232"
        UltraLabel232.Size = New System.Drawing.Size(695, 20)
        UltraLabel232.TabIndex = 130
        UltraLabel232.Text = " Парични средства на резервите"
        Appearance367.TextHAlignAsString = "Left"
        Appearance367.TextVAlignAsString = "Middle"
        UltraLabel233.Appearance = Appearance367
        UltraLabel233.Location = New System.Drawing.Point(707, 251)
        UltraLabel233.Name = "UltraLabel233"
        UltraLabel233.Size = New System.Drawing.Size(35, 20)
        UltraLabel233.TabIndex = 129
        UltraLabel233.Text = "045"
        Appearance368.TextHAlignAsString = "Left"
        Appearance368.TextVAlignAsString = "Middle"
        UltraLabel234.Appearance = Appearance368
        UltraLabel234.Location = New System.Drawing.Point(6, 251)
        UltraLabel234.Name = "UltraLabel234"
        UltraLabel234.Size = New System.Drawing.Size(695, 20)
        UltraLabel234.TabIndex = 133
        UltraLabel234.Text = " Деловен фонд "
        Appearance369.TextHAlignAsString = "Left"
        Appearance369.TextVAlignAsString = "Middle"
        UltraLabel235.Appearance = Appearance369
        UltraLabel235.Location = New System.Drawing.Point(705, 69)
        UltraLabel235.Name = "UltraLabel235"
        UltraLabel235.Size = New System.Drawing.Size(35, 20)
        UltraLabel235.TabIndex = 132
        UltraLabel235.Text = "038"
        Appearance370.TextHAlignAsString = "Left"
        Appearance370.TextVAlignAsString = "Middle"
        UltraLabel236.Appearance = Appearance370
        UltraLabel236.Location = New System.Drawing.Point(4, 69)
        UltraLabel236.Name = "UltraLabel236"
        UltraLabel236.Size = New System.Drawing.Size(695, 20)
        UltraLabel236.TabIndex = 131
        UltraLabel236.Text = " СРЕДСТВА НА РЕЗЕРВИ (039 + 040)"
        Appearance371.TextHAlignAsString = "Left"
        Appearance371.TextVAlignAsString = "Middle"
        UltraLabel237.Appearance = Appearance371
        UltraLabel237.Location = New System.Drawing.Point(707, 225)
        UltraLabel237.Name = "UltraLabel237"
        UltraLabel237.Size = New System.Drawing.Size(35, 20)
        UltraLabel237.TabIndex = 128
        UltraLabel237.Text = "044"
        Appearance372.TextHAlignAsString = "Left"
        Appearance372.TextVAlignAsString = "Middle"
        UltraLabel238.Appearance = Appearance372
        UltraLabel238.Location = New System.Drawing.Point(705, 43)
        UltraLabel238.Name = "UltraLabel238"
        UltraLabel238.Size = New System.Drawing.Size(35, 20)
        UltraLabel238.TabIndex = 124
        UltraLabel238.Text = "037"
        Appearance373.TextHAlignAsString = "Left"
        Appearance373.TextVAlignAsString = "Middle"
        UltraLabel239.Appearance = Appearance373
        UltraLabel239.Location = New System.Drawing.Point(6, 225)
        UltraLabel239.Name = "UltraLabel239"
        UltraLabel239.Size = New System.Drawing.Size(695, 20)
        UltraLabel239.TabIndex = 123
        UltraLabel239.Text = " ПАСИВА: ИЗВОРИ НА ДЕЛОВНИТЕ СРЕДСТВА "
        Appearance374.TextHAlignAsString = "Left"
        Appearance374.TextVAlignAsString = "Middle"
        UltraLabel240.Appearance = Appearance374
        UltraLabel240.Location = New System.Drawing.Point(707, 199)
        UltraLabel240.Name = "UltraLabel240"
        UltraLabel240.Size = New System.Drawing.Size(35, 20)
        UltraLabel240.TabIndex = 122
        UltraLabel240.Text = "043"
        Appearance375.TextHAlignAsString = "Left"
        Appearance375.TextVAlignAsString = "Middle"
        UltraLabel241.Appearance = Appearance375
        UltraLabel241.Location = New System.Drawing.Point(4, 43)
        UltraLabel241.Name = "UltraLabel241"
        UltraLabel241.Size = New System.Drawing.Size(695, 20)
        UltraLabel241.TabIndex = 127
        UltraLabel241.Text = " Непокриени расходи - загуба од тековната година"
        Appearance376.TextHAlignAsString = "Left"
        Appearance376.TextVAlignAsString = "Middle"
        UltraLabel242.Appearance = Appearance376
        UltraLabel242.Location = New System.Drawing.Point(705, 17)
        UltraLabel242.Name = "UltraLabel242"
        UltraLabel242.Size = New System.Drawing.Size(35, 20)
        UltraLabel242.TabIndex = 126
        UltraLabel242.Text = "036"
        Appearance377.TextHAlignAsString = "Left"
        Appearance377.TextVAlignAsString = "Middle"
        UltraLabel243.Appearance = Appearance377
        UltraLabel243.Location = New System.Drawing.Point(6, 199)
        UltraLabel243.Name = "UltraLabel243"
        UltraLabel243.Size = New System.Drawing.Size(695, 20)
        UltraLabel243.TabIndex = 125
        UltraLabel243.Text = " ВОНБИЛАНСНА АКТИВА"
        Appearance378.TextHAlignAsString = "Left"
        Appearance378.TextVAlignAsString = "Middle"
        UltraLabel244.Appearance = Appearance378
        UltraLabel244.Location = New System.Drawing.Point(4, 17)
        UltraLabel244.Name = "UltraLabel244"
        UltraLabel244.Size = New System.Drawing.Size(695, 20)
        UltraLabel244.TabIndex = 134
        UltraLabel244.Text = " Непокриени расходи - загуба од    Поранешни години"
        UltraTabPageControl11.Controls.Add(bs067)
        UltraTabPageControl11.Controls.Add(bs066)
        UltraTabPageControl11.Controls.Add(bs070)
        UltraTabPageControl11.Controls.Add(bs065)
        UltraTabPageControl11.Controls.Add(bs069)
        UltraTabPageControl11.Controls.Add(bs064)
        UltraTabPageControl11.Controls.Add(bs068)
        UltraTabPageControl11.Controls.Add(bs063)
        UltraTabPageControl11.Controls.Add(bs062)
        UltraTabPageControl11.Controls.Add(bs061)
        UltraTabPageControl11.Controls.Add(bs060)
        UltraTabPageControl11.Controls.Add(bs059)
        UltraTabPageControl11.Controls.Add(bs058)
        UltraTabPageControl11.Controls.Add(bs057)
        UltraTabPageControl11.Controls.Add(bs056)
        UltraTabPageControl11.Controls.Add(bs055)
        UltraTabPageControl11.Controls.Add(bs054)
        UltraTabPageControl11.Controls.Add(UltraLabel210)
        UltraTabPageControl11.Controls.Add(UltraLabel245)
        UltraTabPageControl11.Controls.Add(UltraLabel246)
        UltraTabPageControl11.Controls.Add(UltraLabel247)
        UltraTabPageControl11.Controls.Add(UltraLabel249)
        UltraTabPageControl11.Controls.Add(UltraLabel250)
        UltraTabPageControl11.Controls.Add(UltraLabel251)
        UltraTabPageControl11.Controls.Add(UltraLabel252)
        UltraTabPageControl11.Controls.Add(UltraLabel253)
        UltraTabPageControl11.Controls.Add(UltraLabel254)
        UltraTabPageControl11.Controls.Add(UltraLabel255)
        UltraTabPageControl11.Controls.Add(UltraLabel256)
        UltraTabPageControl11.Controls.Add(UltraLabel257)
        UltraTabPageControl11.Controls.Add(UltraLabel258)
        UltraTabPageControl11.Controls.Add(UltraLabel259)
        UltraTabPageControl11.Controls.Add(UltraLabel260)
        UltraTabPageControl11.Controls.Add(UltraLabel261)
        UltraTabPageControl11.Controls.Add(UltraLabel262)
        UltraTabPageControl11.Controls.Add(UltraLabel263)
        UltraTabPageControl11.Controls.Add(UltraLabel264)
        UltraTabPageControl11.Controls.Add(UltraLabel265)
        UltraTabPageControl11.Controls.Add(UltraLabel266)
        UltraTabPageControl11.Controls.Add(UltraLabel267)
        UltraTabPageControl11.Controls.Add(UltraLabel268)
        UltraTabPageControl11.Controls.Add(UltraLabel269)
        UltraTabPageControl11.Controls.Add(UltraLabel270)
        UltraTabPageControl11.Controls.Add(UltraLabel271)
        UltraTabPageControl11.Controls.Add(UltraLabel272)
        UltraTabPageControl11.Controls.Add(UltraLabel273)
        UltraTabPageControl11.Controls.Add(UltraLabel274)
        UltraTabPageControl11.Controls.Add(UltraLabel275)
        UltraTabPageControl11.Controls.Add(UltraLabel276)
        UltraTabPageControl11.Controls.Add(UltraLabel277)
        UltraTabPageControl11.Controls.Add(UltraLabel278)
        UltraTabPageControl11.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabPageControl11.Name = "UltraTabPageControl11"
        UltraTabPageControl11.Size = New System.Drawing.Size(958, 563)
        bs067.Location = New System.Drawing.Point(748, 354)
        bs067.MaskInput = "{LOC}nnn,nnn,nnn"
        bs067.Name = "bs067"
        bs067.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs067.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs067.Size = New System.Drawing.Size(148, 24)
        bs067.TabIndex = 204
        bs066.Location = New System.Drawing.Point(748, 327)
        bs066.MaskInput = "{LOC}nnn,nnn,nnn"
        bs066.Name = "bs066"
        bs066.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs066.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs066.Size = New System.Drawing.Size(148, 24)
        bs066.TabIndex = 207
        bs070.Location = New System.Drawing.Point(748, 432)
        bs070.MaskInput = "{LOC}nnn,nnn,nnn"
        bs070.Name = "bs070"
        bs070.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs070.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs070.Size = New System.Drawing.Size(148, 24)
        bs070.TabIndex = 205
        bs065.Location = New System.Drawing.Point(748, 302)
        bs065.MaskInput = "{LOC}nnn,nnn,nnn"
        bs065.Name = "bs065"
        bs065.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs065.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs065.Size = New System.Drawing.Size(148, 24)
        bs065.TabIndex = 201
        bs069.Location = New System.Drawing.Point(748, 406)
        bs069.MaskInput = "{LOC}nnn,nnn,nnn"
        bs069.Name = "bs069"
        bs069.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs069.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs069.Size = New System.Drawing.Size(148, 24)
        bs069.TabIndex = 200
        bs064.Location = New System.Drawing.Point(748, 276)
        bs064.MaskInput = "{LOC}nnn,nnn,nnn"
        bs064.Name = "bs064"
        bs064.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs064.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs064.Size = New System.Drawing.Size(148, 24)
        bs064.TabIndex = 203
        bs068.Location = New System.Drawing.Point(748, 380)
        bs068.MaskInput = "{LOC}nnn,nnn,nnn"
        bs068.Name = "bs068"
        bs068.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs068.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs068.Size = New System.Drawing.Size(148, 24)
        bs068.TabIndex = 202
        bs063.Location = New System.Drawing.Point(748, 250)
        bs063.MaskInput = "{LOC}nnn,nnn,nnn"
        bs063.Name = "bs063"
        bs063.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs063.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs063.Size = New System.Drawing.Size(148, 24)
        bs063.TabIndex = 208
        bs062.Location = New System.Drawing.Point(748, 224)
        bs062.MaskInput = "{LOC}nnn,nnn,nnn"
        bs062.Name = "bs062"
        bs062.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs062.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs062.Size = New System.Drawing.Size(148, 24)
        bs062.TabIndex = 215
        bs061.Location = New System.Drawing.Point(748, 198)
        bs061.MaskInput = "{LOC}nnn,nnn,nnn"
        bs061.Name = "bs061"
        bs061.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs061.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs061.Size = New System.Drawing.Size(148, 24)
        bs061.TabIndex = 214
        bs060.Location = New System.Drawing.Point(748, 172)
        bs060.MaskInput = "{LOC}nnn,nnn,nnn"
        bs060.Name = "bs060"
        bs060.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs060.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs060.Size = New System.Drawing.Size(148, 24)
        bs060.TabIndex = 217
        bs059.Location = New System.Drawing.Point(748, 146)
        bs059.MaskInput = "{LOC}nnn,nnn,nnn"
        bs059.Name = "bs059"
        bs059.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs059.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs059.Size = New System.Drawing.Size(148, 24)
        bs059.TabIndex = 216
        bs058.Location = New System.Drawing.Point(748, 120)
        bs058.MaskInput = "{LOC}nnn,nnn,nnn"
        bs058.Name = "bs058"
        bs058.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs058.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs058.Size = New System.Drawing.Size(148, 24)
        bs058.TabIndex = 213
        bs057.Location = New System.Drawing.Point(748, 94)
        bs057.MaskInput = "{LOC}nnn,nnn,nnn"
        bs057.Name = "bs057"
        bs057.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs057.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs057.Size = New System.Drawing.Size(148, 24)
        bs057.TabIndex = 210
        bs056.Location = New System.Drawing.Point(748, 68)
        bs056.MaskInput = "{LOC}nnn,nnn,nnn"
        bs056.Name = "bs056"
        bs056.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs056.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs056.Size = New System.Drawing.Size(148, 24)
        bs056.TabIndex = 209
        bs055.Location = New System.Drawing.Point(748, 42)
        bs055.MaskInput = "{LOC}nnn,nnn,nnn"
        bs055.Name = "bs055"
        bs055.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs055.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs055.Size = New System.Drawing.Size(148, 24)
        bs055.TabIndex = 212
        bs054.Location = New System.Drawing.Point(748, 17)
        bs054.MaskInput = "{LOC}nnn,nnn,nnn"
        bs054.Name = "bs054"
        bs054.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs054.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs054.Size = New System.Drawing.Size(148, 24)
        bs054.TabIndex = 211
        Appearance379.TextHAlignAsString = "Left"
        Appearance379.TextVAlignAsString = "Middle"
        UltraLabel210.Appearance = Appearance379
        UltraLabel210.Location = New System.Drawing.Point(6, 432)
        UltraLabel210.Name = "UltraLabel210"
        UltraLabel210.Size = New System.Drawing.Size(695, 20)
        UltraLabel210.TabIndex = 193
        UltraLabel210.Text = " ВОНБИЛАНСНА ПАСИВА "
        Appearance380.TextHAlignAsString = "Left"
        Appearance380.TextVAlignAsString = "Middle"
        UltraLabel245.Appearance = Appearance380
        UltraLabel245.Location = New System.Drawing.Point(707, 355)
        UltraLabel245.Name = "UltraLabel245"
        UltraLabel245.Size = New System.Drawing.Size(35, 20)
        UltraLabel245.TabIndex = 189
        UltraLabel245.Text = "067"
        Appearance381.TextHAlignAsString = "Left"
        Appearance381.TextVAlignAsString = "Middle"
        UltraLabel246.Appearance = Appearance381
        UltraLabel246.Location = New System.Drawing.Point(6, 328)
        UltraLabel246.Name = "UltraLabel246"
        UltraLabel246.Size = New System.Drawing.Size(695, 20)
        UltraLabel246.TabIndex = 190
        UltraLabel246.Text = " V." & vbTab & "РЕЗЕРВЕН ФОНД "
        Appearance382.TextHAlignAsString = "Left"
        Appearance382.TextVAlignAsString = "Middle"
        UltraLabel247.Appearance = Appearance382
        UltraLabel247.Location = New System.Drawing.Point(705, 173)
        UltraLabel247.Name = "UltraLabel247"
        UltraLabel247.Size = New System.Drawing.Size(35, 20)
        UltraLabel247.TabIndex = 194
        UltraLabel247.Text = "060"
        Appearance383.TextHAlignAsString = "Left"
        Appearance383.TextVAlignAsString = "Middle"
        UltraLabel249.Appearance = Appearance383
        UltraLabel249.Location = New System.Drawing.Point(4, 173)
        UltraLabel249.Name = "UltraLabel249"
        UltraLabel249.Size = New System.Drawing.Size(695, 20)
        UltraLabel249.TabIndex = 197
        UltraLabel249.Text = " Други обврски спрема меѓународни организации "
        Appearance384.TextHAlignAsString = "Left"
        Appearance384.TextVAlignAsString = "Middle"
        UltraLabel250.Appearance = Appearance384
        UltraLabel250.Location = New System.Drawing.Point(705, 432)
        UltraLabel250.Name = "UltraLabel250"
        UltraLabel250.Size = New System.Drawing.Size(35, 20)
        UltraLabel250.TabIndex = 199
        UltraLabel250.Text = "070"
        Appearance385.TextHAlignAsString = "Left"
        Appearance385.TextVAlignAsString = "Middle"
        UltraLabel251.Appearance = Appearance385
        UltraLabel251.Location = New System.Drawing.Point(6, 406)
        UltraLabel251.Name = "UltraLabel251"
        UltraLabel251.Size = New System.Drawing.Size(695, 20)
        UltraLabel251.TabIndex = 195
        UltraLabel251.Text = " ВКУПНА ПАСИВА  (044+046+047+051+062+066+067+068)"
        Appearance386.TextHAlignAsString = "Left"
        Appearance386.TextVAlignAsString = "Middle"
        UltraLabel252.Appearance = Appearance386
        UltraLabel252.Location = New System.Drawing.Point(707, 329)
        UltraLabel252.Name = "UltraLabel252"
        UltraLabel252.Size = New System.Drawing.Size(35, 20)
        UltraLabel252.TabIndex = 196
        UltraLabel252.Text = "066"
        Appearance387.TextHAlignAsString = "Left"
        Appearance387.TextVAlignAsString = "Middle"
        UltraLabel253.Appearance = Appearance387
        UltraLabel253.Location = New System.Drawing.Point(6, 302)
        UltraLabel253.Name = "UltraLabel253"
        UltraLabel253.Size = New System.Drawing.Size(695, 20)
        UltraLabel253.TabIndex = 191
        UltraLabel253.Text = " Други пасивни временски разграничувања "
        Appearance388.TextHAlignAsString = "Left"
        Appearance388.TextVAlignAsString = "Middle"
        UltraLabel254.Appearance = Appearance388
        UltraLabel254.Location = New System.Drawing.Point(705, 147)
        UltraLabel254.Name = "UltraLabel254"
        UltraLabel254.Size = New System.Drawing.Size(35, 20)
        UltraLabel254.TabIndex = 172
        UltraLabel254.Text = "059"
        Appearance389.TextHAlignAsString = "Left"
        Appearance389.TextVAlignAsString = "Middle"
        UltraLabel255.Appearance = Appearance389
        UltraLabel255.Location = New System.Drawing.Point(4, 147)
        UltraLabel255.Name = "UltraLabel255"
        UltraLabel255.Size = New System.Drawing.Size(695, 20)
        UltraLabel255.TabIndex = 171
        UltraLabel255.Text = " Обврски за примени донации во натура  од меЃународни организации"
        Appearance390.TextHAlignAsString = "Left"
        Appearance390.TextVAlignAsString = "Middle"
        UltraLabel256.Appearance = Appearance390
        UltraLabel256.Location = New System.Drawing.Point(705, 406)
        UltraLabel256.Name = "UltraLabel256"
        UltraLabel256.Size = New System.Drawing.Size(35, 20)
        UltraLabel256.TabIndex = 170
        UltraLabel256.Text = "069"
        Appearance391.TextHAlignAsString = "Left"
        Appearance391.TextVAlignAsString = "Middle"
        UltraLabel257.Appearance = Appearance391
        UltraLabel257.Location = New System.Drawing.Point(6, 380)
        UltraLabel257.Name = "UltraLabel257"
        UltraLabel257.Size = New System.Drawing.Size(695, 20)
        UltraLabel257.TabIndex = 175
        UltraLabel257.Text = " VII." & vbTab & "ИЗВОРИ НА СРЕДСТВАТА ЗА ДРУГИ НАМЕНИ "
        Appearance392.TextHAlignAsString = "Left"
        Appearance392.TextVAlignAsString = "Middle"
        UltraLabel258.Appearance = Appearance392
        UltraLabel258.Location = New System.Drawing.Point(707, 303)
        UltraLabel258.Name = "UltraLabel258"
        UltraLabel258.Size = New System.Drawing.Size(35, 20)
        UltraLabel258.TabIndex = 174
        UltraLabel258.Text = "065"
        Appearance393.TextHAlignAsString = "Left"
        Appearance393.TextVAlignAsString = "Middle"
        UltraLabel259.Appearance = Appearance393
        UltraLabel259.Location = New System.Drawing.Point(6, 276)
        UltraLabel259.Name = "UltraLabel259"
        UltraLabel259.Size = New System.Drawing.Size(695, 20)
        UltraLabel259.TabIndex = 173
        UltraLabel259.Text = " Дел од вишокот на приходите пренесен во наредната година "
        Appearance394.TextHAlignAsString = "Left"
        Appearance394.TextVAlignAsString = "Middle"
        UltraLabel260.Appearance = Appearance394
        UltraLabel260.Location = New System.Drawing.Point(705, 121)
        UltraLabel260.Name = "UltraLabel260"
        UltraLabel260.Size = New System.Drawing.Size(35, 20)
        UltraLabel260.TabIndex = 169
        UltraLabel260.Text = "058"
        Appearance395.TextHAlignAsString = "Left"
        Appearance395.TextVAlignAsString = "Middle"
        UltraLabel261.Appearance = Appearance395
        UltraLabel261.Location = New System.Drawing.Point(4, 121)
        UltraLabel261.Name = "UltraLabel261"
        UltraLabel261.Size = New System.Drawing.Size(695, 20)
        UltraLabel261.TabIndex = 166
        UltraLabel261.Text = " Обврски за примени донации во пари од меЃународни организации"
        Appearance396.TextHAlignAsString = "Left"
        Appearance396.TextVAlignAsString = "Middle"
        UltraLabel262.Appearance = Appearance396
        UltraLabel262.Location = New System.Drawing.Point(705, 381)
        UltraLabel262.Name = "UltraLabel262"
        UltraLabel262.Size = New System.Drawing.Size(35, 20)
        UltraLabel262.TabIndex = 165
        UltraLabel262.Text = "068"
        Appearance397.TextHAlignAsString = "Left"
        Appearance397.TextVAlignAsString = "Middle"
        UltraLabel263.Appearance = Appearance397
        UltraLabel263.Location = New System.Drawing.Point(6, 354)
        UltraLabel263.Name = "UltraLabel263"
        UltraLabel263.Size = New System.Drawing.Size(695, 20)
        UltraLabel263.TabIndex = 164
        UltraLabel263.Text = " VI." & vbTab & "НЕРАСПРЕДЕЛЕН ДЕЛ ОД ВИШОКОТ НА ПРИХОДИТЕ -ДОБИВКАТА "
        Appearance398.TextHAlignAsString = "Left"
        Appearance398.TextVAlignAsString = "Middle"
        UltraLabel264.Appearance = Appearance398
        UltraLabel264.Location = New System.Drawing.Point(707, 277)
        UltraLabel264.Name = "UltraLabel264"
        UltraLabel264.Size = New System.Drawing.Size(35, 20)
        UltraLabel264.TabIndex = 168
        UltraLabel264.Text = "064"
        Appearance399.TextHAlignAsString = "Left"
        Appearance399.TextVAlignAsString = "Middle"
        UltraLabel265.Appearance = Appearance399
        UltraLabel265.Location = New System.Drawing.Point(705, 94)
        UltraLabel265.Name = "UltraLabel265"
        UltraLabel265.Size = New System.Drawing.Size(35, 20)
        UltraLabel265.TabIndex = 167
        UltraLabel265.Text = "057"
        Appearance400.TextHAlignAsString = "Left"
        Appearance400.TextVAlignAsString = "Middle"
        UltraLabel266.Appearance = Appearance400
        UltraLabel266.Location = New System.Drawing.Point(4, 95)
        UltraLabel266.Name = "UltraLabel266"
        UltraLabel266.Size = New System.Drawing.Size(695, 20)
        UltraLabel266.TabIndex = 184
        UltraLabel266.Text = " Краткорочни обврски спрема меѓународни организации"
        Appearance401.TextHAlignAsString = "Left"
        Appearance401.TextVAlignAsString = "Middle"
        UltraLabel267.Appearance = Appearance401
        UltraLabel267.Location = New System.Drawing.Point(707, 251)
        UltraLabel267.Name = "UltraLabel267"
        UltraLabel267.Size = New System.Drawing.Size(35, 20)
        UltraLabel267.TabIndex = 183
        UltraLabel267.Text = "063"
        Appearance402.TextHAlignAsString = "Left"
        Appearance402.TextVAlignAsString = "Middle"
        UltraLabel268.Appearance = Appearance402
    End Sub

End Class
