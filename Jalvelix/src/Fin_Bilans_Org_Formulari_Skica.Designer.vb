Option Compare Text

Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'UltraLabel268
        '
        Me.UltraLabel268.Location = New System.Drawing.Point(6, 251)
        Me.UltraLabel268.Name = "UltraLabel268"
        Me.UltraLabel268.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel268.TabIndex = 187
        Me.UltraLabel268.Text = " Пасивни временски разграни-чувања пресметани и однапред наплатени приходи "
        '
        'UltraLabel269
        '
        Appearance174.TextHAlignAsString = "Left"
        Appearance174.TextVAlignAsString = "Middle"
        Me.UltraLabel269.Appearance = Appearance174
        Me.UltraLabel269.Location = New System.Drawing.Point(705, 69)
        Me.UltraLabel269.Name = "UltraLabel269"
        Me.UltraLabel269.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel269.TabIndex = 186
        Me.UltraLabel269.Text = "056"
        '
        'UltraLabel270
        '
        Appearance173.TextHAlignAsString = "Left"
        Appearance173.TextVAlignAsString = "Middle"
        Me.UltraLabel270.Appearance = Appearance173
        Me.UltraLabel270.Location = New System.Drawing.Point(4, 69)
        Me.UltraLabel270.Name = "UltraLabel270"
        Me.UltraLabel270.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel270.TabIndex = 185
        Me.UltraLabel270.Text = " Други краткорочни обврски"
        '
        'UltraLabel271
        '
        Appearance170.TextHAlignAsString = "Left"
        Appearance170.TextVAlignAsString = "Middle"
        Me.UltraLabel271.Appearance = Appearance170
        Me.UltraLabel271.Location = New System.Drawing.Point(707, 225)
        Me.UltraLabel271.Name = "UltraLabel271"
        Me.UltraLabel271.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel271.TabIndex = 182
        Me.UltraLabel271.Text = "062"
        '
        'UltraLabel272
        '
        Appearance171.TextHAlignAsString = "Left"
        Appearance171.TextVAlignAsString = "Middle"
        Me.UltraLabel272.Appearance = Appearance171
        Me.UltraLabel272.Location = New System.Drawing.Point(705, 43)
        Me.UltraLabel272.Name = "UltraLabel272"
        Me.UltraLabel272.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel272.TabIndex = 178
        Me.UltraLabel272.Text = "055"
        '
        'UltraLabel273
        '
        Appearance172.TextHAlignAsString = "Left"
        Appearance172.TextVAlignAsString = "Middle"
        Me.UltraLabel273.Appearance = Appearance172
        Me.UltraLabel273.Location = New System.Drawing.Point(6, 225)
        Me.UltraLabel273.Name = "UltraLabel273"
        Me.UltraLabel273.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel273.TabIndex = 177
        Me.UltraLabel273.Text = " IV." & vbTab & "ПАСИВНИ ВРЕМЕНСКИ       РАЗГРАНИЧУВАЊА ( 063 до 065)"
        '
        'UltraLabel274
        '
        Appearance169.TextHAlignAsString = "Left"
        Appearance169.TextVAlignAsString = "Middle"
        Me.UltraLabel274.Appearance = Appearance169
        Me.UltraLabel274.Location = New System.Drawing.Point(707, 199)
        Me.UltraLabel274.Name = "UltraLabel274"
        Me.UltraLabel274.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel274.TabIndex = 176
        Me.UltraLabel274.Text = "061"
        '
        'UltraLabel275
        '
        Appearance176.TextHAlignAsString = "Left"
        Appearance176.TextVAlignAsString = "Middle"
        Me.UltraLabel275.Appearance = Appearance176
        Me.UltraLabel275.Location = New System.Drawing.Point(4, 43)
        Me.UltraLabel275.Name = "UltraLabel275"
        Me.UltraLabel275.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel275.TabIndex = 181
        Me.UltraLabel275.Text = " Краткорочни - финансиски обврски"
        '
        'UltraLabel276
        '
        Appearance175.TextHAlignAsString = "Left"
        Appearance175.TextVAlignAsString = "Middle"
        Me.UltraLabel276.Appearance = Appearance175
        Me.UltraLabel276.Location = New System.Drawing.Point(705, 17)
        Me.UltraLabel276.Name = "UltraLabel276"
        Me.UltraLabel276.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel276.TabIndex = 180
        Me.UltraLabel276.Text = "054"
        '
        'UltraLabel277
        '
        Appearance178.TextHAlignAsString = "Left"
        Appearance178.TextVAlignAsString = "Middle"
        Me.UltraLabel277.Appearance = Appearance178
        Me.UltraLabel277.Location = New System.Drawing.Point(6, 199)
        Me.UltraLabel277.Name = "UltraLabel277"
        Me.UltraLabel277.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel277.TabIndex = 179
        Me.UltraLabel277.Text = " Обврски за плати "
        '
        'UltraLabel278
        '
        Appearance177.TextHAlignAsString = "Left"
        Appearance177.TextVAlignAsString = "Middle"
        Me.UltraLabel278.Appearance = Appearance177
        Me.UltraLabel278.Location = New System.Drawing.Point(4, 17)
        Me.UltraLabel278.Name = "UltraLabel278"
        Me.UltraLabel278.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel278.TabIndex = 188
        Me.UltraLabel278.Text = "Обврски према државата  и други институции за даноци и придонеси и други обврски"
        '
        'UltraTabPageControl13
        '
        Me.UltraTabPageControl13.Controls.Add(Me.c614)
        Me.UltraTabPageControl13.Controls.Add(Me.c613)
        Me.UltraTabPageControl13.Controls.Add(Me.c612)
        Me.UltraTabPageControl13.Controls.Add(Me.pp614)
        Me.UltraTabPageControl13.Controls.Add(Me.pp611)
        Me.UltraTabPageControl13.Controls.Add(Me.pp613)
        Me.UltraTabPageControl13.Controls.Add(Me.pp610)
        Me.UltraTabPageControl13.Controls.Add(Me.pp612)
        Me.UltraTabPageControl13.Controls.Add(Me.pp609)
        Me.UltraTabPageControl13.Controls.Add(Me.pp608)
        Me.UltraTabPageControl13.Controls.Add(Me.pp607)
        Me.UltraTabPageControl13.Controls.Add(Me.pp606)
        Me.UltraTabPageControl13.Controls.Add(Me.pp605)
        Me.UltraTabPageControl13.Controls.Add(Me.pp604)
        Me.UltraTabPageControl13.Controls.Add(Me.pp603)
        Me.UltraTabPageControl13.Controls.Add(Me.pp602)
        Me.UltraTabPageControl13.Controls.Add(Me.pp601)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel382)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel208)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel381)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel248)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel280)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel364)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel282)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel283)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel284)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel359)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel285)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel286)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel358)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel287)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel288)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel371)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel354)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel289)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel290)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel353)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel291)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel292)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel352)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel293)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel294)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel347)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel295)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel342)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel297)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel298)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel299)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel337)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel300)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel301)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel315)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel302)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel303)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel310)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel304)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel305)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel306)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel296)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel307)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel308)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel281)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel309)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel279)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel311)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel413)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel312)
        Me.UltraTabPageControl13.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl13.Name = "UltraTabPageControl13"
        Me.UltraTabPageControl13.Size = New System.Drawing.Size(958, 563)
        '
        'c614
        '
        Me.c614.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c614.Location = New System.Drawing.Point(598, 467)
        Me.c614.Name = "c614"
        Me.c614.Size = New System.Drawing.Size(100, 25)
        Me.c614.TabIndex = 190
        '
        'c613
        '
        Me.c613.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c613.Location = New System.Drawing.Point(598, 442)
        Me.c613.Name = "c613"
        Me.c613.Size = New System.Drawing.Size(100, 25)
        Me.c613.TabIndex = 190
        '
        'c612
        '
        Me.c612.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c612.Location = New System.Drawing.Point(598, 416)
        Me.c612.Name = "c612"
        Me.c612.Size = New System.Drawing.Size(100, 25)
        Me.c612.TabIndex = 190
        '
        'pp614
        '
        Me.pp614.Location = New System.Drawing.Point(747, 468)
        Me.pp614.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp614.Name = "pp614"
        Me.pp614.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp614.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp614.Size = New System.Drawing.Size(148, 24)
        Me.pp614.TabIndex = 42
        '
        'pp611
        '
        Me.pp611.Location = New System.Drawing.Point(747, 338)
        Me.pp611.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp611.Name = "pp611"
        Me.pp611.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp611.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp611.Size = New System.Drawing.Size(148, 24)
        Me.pp611.TabIndex = 45
        '
        'pp613
        '
        Me.pp613.Location = New System.Drawing.Point(747, 443)
        Me.pp613.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp613.Name = "pp613"
        Me.pp613.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp613.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp613.Size = New System.Drawing.Size(148, 24)
        Me.pp613.TabIndex = 44
        '
        'pp610
        '
        Me.pp610.Location = New System.Drawing.Point(747, 313)
        Me.pp610.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp610.Name = "pp610"
        Me.pp610.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp610.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp610.Size = New System.Drawing.Size(148, 24)
        Me.pp610.TabIndex = 39
        '
        'pp612
        '
        Me.pp612.Location = New System.Drawing.Point(747, 417)
        Me.pp612.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp612.Name = "pp612"
        Me.pp612.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp612.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp612.Size = New System.Drawing.Size(148, 24)
        Me.pp612.TabIndex = 38
        '
        'pp609
        '
        Me.pp609.Location = New System.Drawing.Point(747, 287)
        Me.pp609.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp609.Name = "pp609"
        Me.pp609.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp609.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp609.Size = New System.Drawing.Size(148, 24)
        Me.pp609.TabIndex = 41
        '
        'pp608
        '
        Me.pp608.Location = New System.Drawing.Point(747, 261)
        Me.pp608.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp608.Name = "pp608"
        Me.pp608.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp608.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp608.Size = New System.Drawing.Size(148, 24)
        Me.pp608.TabIndex = 46
        '
        'pp607
        '
        Me.pp607.Location = New System.Drawing.Point(747, 235)
        Me.pp607.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp607.Name = "pp607"
        Me.pp607.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp607.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp607.Size = New System.Drawing.Size(148, 24)
        Me.pp607.TabIndex = 53
        '
        'pp606
        '
        Me.pp606.Location = New System.Drawing.Point(747, 209)
        Me.pp606.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp606.Name = "pp606"
        Me.pp606.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp606.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp606.Size = New System.Drawing.Size(148, 24)
        Me.pp606.TabIndex = 52
        '
        'pp605
        '
        Me.pp605.Location = New System.Drawing.Point(747, 157)
        Me.pp605.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp605.Name = "pp605"
        Me.pp605.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp605.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp605.Size = New System.Drawing.Size(148, 24)
        Me.pp605.TabIndex = 54
        '
        'pp604
        '
        Me.pp604.Location = New System.Drawing.Point(747, 131)
        Me.pp604.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp604.Name = "pp604"
        Me.pp604.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp604.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp604.Size = New System.Drawing.Size(148, 24)
        Me.pp604.TabIndex = 51
        '
        'pp603
        '
        Me.pp603.Location = New System.Drawing.Point(747, 105)
        Me.pp603.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp603.Name = "pp603"
        Me.pp603.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp603.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp603.Size = New System.Drawing.Size(148, 24)
        Me.pp603.TabIndex = 48
        '
        'pp602
        '
        Me.pp602.Location = New System.Drawing.Point(747, 79)
        Me.pp602.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp602.Name = "pp602"
        Me.pp602.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp602.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp602.Size = New System.Drawing.Size(148, 24)
        Me.pp602.TabIndex = 47
        '
        'pp601
        '
        Me.pp601.Location = New System.Drawing.Point(747, 53)
        Me.pp601.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp601.Name = "pp601"
        Me.pp601.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp601.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp601.Size = New System.Drawing.Size(148, 24)
        Me.pp601.TabIndex = 50
        '
        'UltraLabel382
        '
        Appearance161.TextHAlignAsString = "Left"
        Appearance161.TextVAlignAsString = "Middle"
        Me.UltraLabel382.Appearance = Appearance161
        Me.UltraLabel382.Location = New System.Drawing.Point(551, 468)
        Me.UltraLabel382.Name = "UltraLabel382"
        Me.UltraLabel382.Size = New System.Drawing.Size(43, 20)
        Me.UltraLabel382.TabIndex = 32
        Me.UltraLabel382.Text = " 408д"
        '
        'UltraLabel208
        '
        Appearance162.TextHAlignAsString = "Left"
        Appearance162.TextVAlignAsString = "Middle"
        Me.UltraLabel208.Appearance = Appearance162
        Me.UltraLabel208.Location = New System.Drawing.Point(5, 468)
        Me.UltraLabel208.Name = "UltraLabel208"
        Me.UltraLabel208.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel208.TabIndex = 32
        Me.UltraLabel208.Text = " Наемнини на земјиште (< или = на АОП 209 од БПР)"
        '
        'UltraLabel381
        '
        Appearance163.TextHAlignAsString = "Left"
        Appearance163.TextVAlignAsString = "Middle"
        Me.UltraLabel381.Appearance = Appearance163
        Me.UltraLabel381.Location = New System.Drawing.Point(551, 443)
        Me.UltraLabel381.Name = "UltraLabel381"
        Me.UltraLabel381.Size = New System.Drawing.Size(43, 20)
        Me.UltraLabel381.TabIndex = 32
        Me.UltraLabel381.Text = " 407д"
        '
        'UltraLabel248
        '
        Appearance164.TextHAlignAsString = "Left"
        Appearance164.TextVAlignAsString = "Middle"
        Me.UltraLabel248.Appearance = Appearance164
        Me.UltraLabel248.Location = New System.Drawing.Point(5, 443)
        Me.UltraLabel248.Name = "UltraLabel248"
        Me.UltraLabel248.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel248.TabIndex = 32
        Me.UltraLabel248.Text = " Набавна вредност на продадените трговски стоки (< или = на АОП 208 од БПР)"
        '
        'UltraLabel280
        '
        Appearance165.TextHAlignAsString = "Left"
        Appearance165.TextVAlignAsString = "Middle"
        Me.UltraLabel280.Appearance = Appearance165
        Me.UltraLabel280.Location = New System.Drawing.Point(5, 339)
        Me.UltraLabel280.Name = "UltraLabel280"
        Me.UltraLabel280.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel280.TabIndex = 30
        Me.UltraLabel280.Text = " Книги, уметнички дела, споменици на култура"
        '
        'UltraLabel364
        '
        Appearance160.TextHAlignAsString = "Left"
        Appearance160.TextVAlignAsString = "Middle"
        Me.UltraLabel364.Appearance = Appearance160
        Me.UltraLabel364.Location = New System.Drawing.Point(549, 209)
        Me.UltraLabel364.Name = "UltraLabel364"
        Me.UltraLabel364.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel364.TabIndex = 36
        Me.UltraLabel364.Text = " (010д-019д-029д)"
        '
        'UltraLabel282
        '
        Appearance159.TextHAlignAsString = "Left"
        Appearance159.TextVAlignAsString = "Middle"
        Me.UltraLabel282.Appearance = Appearance159
        Me.UltraLabel282.Location = New System.Drawing.Point(3, 184)
        Me.UltraLabel282.Name = "UltraLabel282"
        Me.UltraLabel282.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel282.TabIndex = 36
        Me.UltraLabel282.Text = " Б.МАТЕРИЈАЛНИ СРЕДСТВА "
        '
        'UltraLabel283
        '
        Appearance156.TextHAlignAsString = "Left"
        Appearance156.TextVAlignAsString = "Middle"
        Me.UltraLabel283.Appearance = Appearance156
        Me.UltraLabel283.Location = New System.Drawing.Point(706, 468)
        Me.UltraLabel283.Name = "UltraLabel283"
        Me.UltraLabel283.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel283.TabIndex = 37
        Me.UltraLabel283.Text = "614"
        '
        'UltraLabel284
        '
        Appearance157.TextHAlignAsString = "Left"
        Appearance157.TextVAlignAsString = "Middle"
        Me.UltraLabel284.Appearance = Appearance157
        Me.UltraLabel284.Location = New System.Drawing.Point(704, 443)
        Me.UltraLabel284.Name = "UltraLabel284"
        Me.UltraLabel284.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel284.TabIndex = 37
        Me.UltraLabel284.Text = "613"
        '
        'UltraLabel359
        '
        Appearance158.TextHAlignAsString = "Left"
        Appearance158.TextVAlignAsString = "Middle"
        Me.UltraLabel359.Appearance = Appearance158
        Me.UltraLabel359.Location = New System.Drawing.Point(551, 417)
        Me.UltraLabel359.Name = "UltraLabel359"
        Me.UltraLabel359.Size = New System.Drawing.Size(43, 20)
        Me.UltraLabel359.TabIndex = 34
        Me.UltraLabel359.Text = " 407д"
        '
        'UltraLabel285
        '
        Appearance153.TextHAlignAsString = "Left"
        Appearance153.TextVAlignAsString = "Middle"
        Me.UltraLabel285.Appearance = Appearance153
        Me.UltraLabel285.Location = New System.Drawing.Point(5, 417)
        Me.UltraLabel285.Name = "UltraLabel285"
        Me.UltraLabel285.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel285.TabIndex = 34
        Me.UltraLabel285.Text = " Набавна вредност на продадени материјали и делови  (< или = на АОП 208 од БПР)"
        '
        'UltraLabel286
        '
        Appearance152.TextHAlignAsString = "Left"
        Appearance152.TextVAlignAsString = "Middle"
        Me.UltraLabel286.Appearance = Appearance152
        Me.UltraLabel286.Location = New System.Drawing.Point(706, 340)
        Me.UltraLabel286.Name = "UltraLabel286"
        Me.UltraLabel286.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel286.TabIndex = 35
        Me.UltraLabel286.Text = "611"
        '
        'UltraLabel358
        '
        Appearance155.TextHAlignAsString = "Left"
        Appearance155.TextVAlignAsString = "Middle"
        Me.UltraLabel358.Appearance = Appearance155
        Me.UltraLabel358.Location = New System.Drawing.Point(551, 338)
        Me.UltraLabel358.Name = "UltraLabel358"
        Me.UltraLabel358.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel358.TabIndex = 31
        Me.UltraLabel358.Text = " (017д-019д-029д)"
        '
        'UltraLabel287
        '
        Appearance154.TextHAlignAsString = "Left"
        Appearance154.TextVAlignAsString = "Middle"
        Me.UltraLabel287.Appearance = Appearance154
        Me.UltraLabel287.Location = New System.Drawing.Point(5, 313)
        Me.UltraLabel287.Name = "UltraLabel287"
        Me.UltraLabel287.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel287.TabIndex = 31
        Me.UltraLabel287.Text = " Основно стадо"
        '
        'UltraLabel288
        '
        Appearance166.TextHAlignAsString = "Left"
        Appearance166.TextVAlignAsString = "Middle"
        Me.UltraLabel288.Appearance = Appearance166
        Me.UltraLabel288.Location = New System.Drawing.Point(704, 158)
        Me.UltraLabel288.Name = "UltraLabel288"
        Me.UltraLabel288.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel288.TabIndex = 11
        Me.UltraLabel288.Text = "605"
        '
        'UltraLabel371
        '
        Appearance167.TextHAlignAsString = "Left"
        Appearance167.TextVAlignAsString = "Middle"
        Me.UltraLabel371.Appearance = Appearance167
        Me.UltraLabel371.Location = New System.Drawing.Point(549, 183)
        Me.UltraLabel371.Name = "UltraLabel371"
        Me.UltraLabel371.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel371.TabIndex = 10
        '
        'UltraLabel354
        '
        Appearance168.TextHAlignAsString = "Left"
        Appearance168.TextVAlignAsString = "Middle"
        Me.UltraLabel354.Appearance = Appearance168
        Me.UltraLabel354.Location = New System.Drawing.Point(549, 158)
        Me.UltraLabel354.Name = "UltraLabel354"
        Me.UltraLabel354.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel354.TabIndex = 10
        Me.UltraLabel354.Text = " (005-009д-028д)"
        '
        'UltraLabel289
        '
        Appearance179.TextHAlignAsString = "Left"
        Appearance179.TextVAlignAsString = "Middle"
        Me.UltraLabel289.Appearance = Appearance179
        Me.UltraLabel289.Location = New System.Drawing.Point(3, 158)
        Me.UltraLabel289.Name = "UltraLabel289"
        Me.UltraLabel289.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel289.TabIndex = 10
        Me.UltraLabel289.Text = " Останат нематеријален имот"
        '
        'UltraLabel290
        '
        Appearance180.TextHAlignAsString = "Left"
        Appearance180.TextVAlignAsString = "Middle"
        Me.UltraLabel290.Appearance = Appearance180
        Me.UltraLabel290.Location = New System.Drawing.Point(704, 417)
        Me.UltraLabel290.Name = "UltraLabel290"
        Me.UltraLabel290.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel290.TabIndex = 9
        Me.UltraLabel290.Text = "612"
        '
        'UltraLabel353
        '
        Appearance181.TextHAlignAsString = "Left"
        Appearance181.TextVAlignAsString = "Middle"
        Me.UltraLabel353.Appearance = Appearance181
        Me.UltraLabel353.Location = New System.Drawing.Point(551, 391)
        Me.UltraLabel353.Name = "UltraLabel353"
        Me.UltraLabel353.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel353.TabIndex = 14
        Me.UltraLabel353.Text = " "
        '
        'UltraLabel291
        '
        Appearance182.TextHAlignAsString = "Left"
        Appearance182.TextVAlignAsString = "Middle"
        Me.UltraLabel291.Appearance = Appearance182
        Me.UltraLabel291.Location = New System.Drawing.Point(5, 391)
        Me.UltraLabel291.Name = "UltraLabel291"
        Me.UltraLabel291.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel291.TabIndex = 14
        Me.UltraLabel291.Text = " I.Материјални расходи "
        '
        'UltraLabel292
        '
        Appearance183.TextHAlignAsString = "Left"
        Appearance183.TextVAlignAsString = "Middle"
        Me.UltraLabel292.Appearance = Appearance183
        Me.UltraLabel292.Location = New System.Drawing.Point(706, 314)
        Me.UltraLabel292.Name = "UltraLabel292"
        Me.UltraLabel292.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel292.TabIndex = 13
        Me.UltraLabel292.Text = "610"
        '
        'UltraLabel352
        '
        Appearance184.TextHAlignAsString = "Left"
        Appearance184.TextVAlignAsString = "Middle"
        Me.UltraLabel352.Appearance = Appearance184
        Me.UltraLabel352.Location = New System.Drawing.Point(551, 312)
        Me.UltraLabel352.Name = "UltraLabel352"
        Me.UltraLabel352.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel352.TabIndex = 12
        Me.UltraLabel352.Text = " (017д-019д-029д)"
        '
        'UltraLabel293
        '
        Appearance185.TextHAlignAsString = "Left"
        Appearance185.TextVAlignAsString = "Middle"
        Me.UltraLabel293.Appearance = Appearance185
        Me.UltraLabel293.Location = New System.Drawing.Point(5, 287)
        Me.UltraLabel293.Name = "UltraLabel293"
        Me.UltraLabel293.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel293.TabIndex = 12
        Me.UltraLabel293.Text = " Повеќегодишни насади"
        '
        'UltraLabel294
        '
        Appearance186.TextHAlignAsString = "Left"
        Appearance186.TextVAlignAsString = "Middle"
        Me.UltraLabel294.Appearance = Appearance186
        Me.UltraLabel294.Location = New System.Drawing.Point(704, 132)
        Me.UltraLabel294.Name = "UltraLabel294"
        Me.UltraLabel294.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel294.TabIndex = 8
        Me.UltraLabel294.Text = "604"
        '
        'UltraLabel347
        '
        Appearance187.TextHAlignAsString = "Left"
        Appearance187.TextVAlignAsString = "Middle"
        Me.UltraLabel347.Appearance = Appearance187
        Me.UltraLabel347.Location = New System.Drawing.Point(549, 132)
        Me.UltraLabel347.Name = "UltraLabel347"
        Me.UltraLabel347.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel347.TabIndex = 4
        Me.UltraLabel347.Text = " (002д-009д-028д)"
        '
        'UltraLabel295
        '
        Appearance188.TextHAlignAsString = "Left"
        Appearance188.TextVAlignAsString = "Middle"
        Me.UltraLabel295.Appearance = Appearance188
        Me.UltraLabel295.Location = New System.Drawing.Point(3, 132)
        Me.UltraLabel295.Name = "UltraLabel295"
        Me.UltraLabel295.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel295.TabIndex = 4
        Me.UltraLabel295.Text = " Компјутерски софтвер"
        '
        'UltraLabel342
        '
        Appearance189.TextHAlignAsString = "Left"
        Appearance189.TextVAlignAsString = "Middle"
        Me.UltraLabel342.Appearance = Appearance189
        Me.UltraLabel342.Location = New System.Drawing.Point(551, 365)
        Me.UltraLabel342.Name = "UltraLabel342"
        Me.UltraLabel342.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel342.TabIndex = 2
        Me.UltraLabel342.Text = " "
        '
        'UltraLabel297
        '
        Appearance190.TextHAlignAsString = "Left"
        Appearance190.TextVAlignAsString = "Middle"
        Me.UltraLabel297.Appearance = Appearance190
        Me.UltraLabel297.Location = New System.Drawing.Point(5, 365)
        Me.UltraLabel297.Name = "UltraLabel297"
        Me.UltraLabel297.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel297.TabIndex = 2
        Me.UltraLabel297.Text = " В. РАСХОДИ"
        '
        'UltraLabel298
        '
        Appearance191.TextHAlignAsString = "Left"
        Appearance191.TextVAlignAsString = "Middle"
        Me.UltraLabel298.Appearance = Appearance191
        Me.UltraLabel298.Location = New System.Drawing.Point(706, 288)
        Me.UltraLabel298.Name = "UltraLabel298"
        Me.UltraLabel298.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel298.TabIndex = 7
        Me.UltraLabel298.Text = "609"
        '
        'UltraLabel299
        '
        Appearance192.TextHAlignAsString = "Left"
        Appearance192.TextVAlignAsString = "Middle"
        Me.UltraLabel299.Appearance = Appearance192
        Me.UltraLabel299.Location = New System.Drawing.Point(704, 105)
        Me.UltraLabel299.Name = "UltraLabel299"
        Me.UltraLabel299.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel299.TabIndex = 5
        Me.UltraLabel299.Text = "603"
    End Sub

End Class
