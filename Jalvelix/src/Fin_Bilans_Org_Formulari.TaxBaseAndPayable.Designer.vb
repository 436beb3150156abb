Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'UltraLabel696
        '
        Appearance202.TextHAlignAsString = "Center"
        Appearance202.TextVAlignAsString = "Middle"
        Me.UltraLabel696.Appearance = Appearance202
        Me.UltraLabel696.Location = New System.Drawing.Point(661, 496)
        Me.UltraLabel696.Name = "UltraLabel696"
        Me.UltraLabel696.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel696.TabIndex = 12
        Me.UltraLabel696.Text = "37"
        '
        'UltraLabel697
        '
        Me.UltraLabel697.Location = New System.Drawing.Point(5, 493)
        Me.UltraLabel697.Name = "UltraLabel697"
        Me.UltraLabel697.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel697.TabIndex = 12
        Me.UltraLabel697.Text = "33. Износ за доплата / повеќе платен износ (АОП 34 – АОП 35 – АОП 36) "
        '
        'UltraLabel698
        '
        Appearance203.TextHAlignAsString = "Center"
        Appearance203.TextVAlignAsString = "Middle"
        Me.UltraLabel698.Appearance = Appearance203
        Me.UltraLabel698.Location = New System.Drawing.Point(661, 463)
        Me.UltraLabel698.Name = "UltraLabel698"
        Me.UltraLabel698.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel698.TabIndex = 9
        Me.UltraLabel698.Text = "36"
        '
        'UltraLabel699
        '
        Me.UltraLabel699.Location = New System.Drawing.Point(5, 460)
        Me.UltraLabel699.Name = "UltraLabel699"
        Me.UltraLabel699.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel699.TabIndex = 9
        Me.UltraLabel699.Text = "32. Износ на повеќе платен данок на добивка пренесен од претходни даночни периоди"
        '
        'UltraLabel700
        '
        Appearance204.TextHAlignAsString = "Center"
        Appearance204.TextVAlignAsString = "Middle"
        Me.UltraLabel700.Appearance = Appearance204
        Me.UltraLabel700.Location = New System.Drawing.Point(659, 430)
        Me.UltraLabel700.Name = "UltraLabel700"
        Me.UltraLabel700.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel700.TabIndex = 10
        Me.UltraLabel700.Text = "35"
        '
        'UltraLabel701
        '
        Me.UltraLabel701.Location = New System.Drawing.Point(3, 427)
        Me.UltraLabel701.Name = "UltraLabel701"
        Me.UltraLabel701.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel701.TabIndex = 10
        Me.UltraLabel701.Text = "31. Платени аконтации на данокот на добивка за даночниот период"
        '
        'UltraLabel702
        '
        Appearance205.TextHAlignAsString = "Center"
        Appearance205.TextVAlignAsString = "Middle"
        Me.UltraLabel702.Appearance = Appearance205
        Me.UltraLabel702.Location = New System.Drawing.Point(659, 397)
        Me.UltraLabel702.Name = "UltraLabel702"
        Me.UltraLabel702.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel702.TabIndex = 15
        Me.UltraLabel702.Text = "34"
        '
        'UltraLabel703
        '
        Me.UltraLabel703.Location = New System.Drawing.Point(3, 394)
        Me.UltraLabel703.Name = "UltraLabel703"
        Me.UltraLabel703.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel703.TabIndex = 15
        Me.UltraLabel703.Text = "30. Данок на добивка по намалување (АОП 31 – АОП 32 – АОП 33 ≥ 0)"
        '
        'UltraLabel704
        '
        Me.UltraLabel704.Location = New System.Drawing.Point(3, 361)
        Me.UltraLabel704.Name = "UltraLabel704"
        Me.UltraLabel704.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel704.TabIndex = 16
        Me.UltraLabel704.Text = "Ж. Данок за плаќање/враќање"
        '
        'UltraLabel705
        '
        Appearance206.TextHAlignAsString = "Center"
        Appearance206.TextVAlignAsString = "Middle"
        Me.UltraLabel705.Appearance = Appearance206
        Me.UltraLabel705.Location = New System.Drawing.Point(661, 315)
        Me.UltraLabel705.Name = "UltraLabel705"
        Me.UltraLabel705.Size = New System.Drawing.Size(27, 43)
        Me.UltraLabel705.TabIndex = 13
        Me.UltraLabel705.Text = "33"
        '
        'UltraLabel706
        '
        Me.UltraLabel706.Location = New System.Drawing.Point(5, 312)
        Me.UltraLabel706.Name = "UltraLabel706"
        Me.UltraLabel706.Size = New System.Drawing.Size(651, 43)
        Me.UltraLabel706.TabIndex = 13
        Me.UltraLabel706.Text = "29. Износ на задржан данок платен во странство до пропишаната стапка, освен данок" & _
            "от во примените дивиденди од нерезиденти"
        '
        'UltraLabel707
        '
        Me.UltraLabel707.Location = New System.Drawing.Point(5, 279)
        Me.UltraLabel707.Name = "UltraLabel707"
        Me.UltraLabel707.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel707.TabIndex = 14
        Me.UltraLabel707.Text = "Е. Избегнување на двојно оданочување"
        '
        'UltraLabel708
        '
        Appearance207.TextHAlignAsString = "Center"
        Appearance207.TextVAlignAsString = "Middle"
        Me.UltraLabel708.Appearance = Appearance207
        Me.UltraLabel708.Location = New System.Drawing.Point(661, 249)
        Me.UltraLabel708.Name = "UltraLabel708"
        Me.UltraLabel708.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel708.TabIndex = 3
        Me.UltraLabel708.Text = "32"
        '
        'UltraLabel709
        '
        Me.UltraLabel709.Location = New System.Drawing.Point(5, 246)
        Me.UltraLabel709.Name = "UltraLabel709"
        Me.UltraLabel709.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel709.TabIndex = 3
        Me.UltraLabel709.Text = "28. Намалување на данокот за вредноста на набавени и ставени во употреба до 10 ф" & _
            "искални системи"
        '
        'UltraLabel710
        '
        Appearance208.TextHAlignAsString = "Center"
        Appearance208.TextVAlignAsString = "Middle"
        Me.UltraLabel710.Appearance = Appearance208
        Me.UltraLabel710.Location = New System.Drawing.Point(661, 183)
        Me.UltraLabel710.Name = "UltraLabel710"
        Me.UltraLabel710.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel710.TabIndex = 1
        Me.UltraLabel710.Text = "31"
        '
        'UltraLabel711
        '
        Me.UltraLabel711.Location = New System.Drawing.Point(5, 213)
        Me.UltraLabel711.Name = "UltraLabel711"
        Me.UltraLabel711.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel711.TabIndex = 4
        Me.UltraLabel711.Text = "Ѓ. Даночни олеснувања и ослободувања"
        '
        'UltraLabel712
        '
        Appearance209.TextHAlignAsString = "Center"
        Appearance209.TextVAlignAsString = "Middle"
        Me.UltraLabel712.Appearance = Appearance209
        Me.UltraLabel712.Location = New System.Drawing.Point(661, 150)
        Me.UltraLabel712.Name = "UltraLabel712"
        Me.UltraLabel712.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel712.TabIndex = 2
        Me.UltraLabel712.Text = "30"
        '
        'UltraLabel713
        '
        Me.UltraLabel713.Location = New System.Drawing.Point(5, 180)
        Me.UltraLabel713.Name = "UltraLabel713"
        Me.UltraLabel713.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel713.TabIndex = 1
        Me.UltraLabel713.Text = "Д. Пресметан данок на добивка (АОП 30 х пропишана стапка)"
        '
        'UltraLabel714
        '
        Appearance210.TextHAlignAsString = "Center"
        Appearance210.TextVAlignAsString = "Middle"
        Me.UltraLabel714.Appearance = Appearance210
        Me.UltraLabel714.Location = New System.Drawing.Point(661, 117)
        Me.UltraLabel714.Name = "UltraLabel714"
        Me.UltraLabel714.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel714.TabIndex = 7
        Me.UltraLabel714.Text = "29"
        '
        'UltraLabel715
        '
        Me.UltraLabel715.Location = New System.Drawing.Point(5, 147)
        Me.UltraLabel715.Name = "UltraLabel715"
        Me.UltraLabel715.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel715.TabIndex = 2
        Me.UltraLabel715.Text = "Г. Даночна основа намалена за пренесените даночни загуби од минати години (АОП 2" & _
            "8 – АОП 29 ≥ 0)"
        '
        'UltraLabel716
        '
        Appearance211.TextHAlignAsString = "Center"
        Appearance211.TextVAlignAsString = "Middle"
        Me.UltraLabel716.Appearance = Appearance211
        Me.UltraLabel716.Location = New System.Drawing.Point(661, 84)
        Me.UltraLabel716.Name = "UltraLabel716"
        Me.UltraLabel716.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel716.TabIndex = 8
        Me.UltraLabel716.Text = "28"
        '
        'UltraLabel717
        '
        Me.UltraLabel717.Location = New System.Drawing.Point(5, 114)
        Me.UltraLabel717.Name = "UltraLabel717"
        Me.UltraLabel717.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel717.TabIndex = 7
        Me.UltraLabel717.Text = "27. Пренесени даночни загуби од минати години"
        '
        'UltraLabel718
        '
        Appearance212.TextHAlignAsString = "Center"
        Appearance212.TextVAlignAsString = "Middle"
        Me.UltraLabel718.Appearance = Appearance212
        Me.UltraLabel718.Location = New System.Drawing.Point(661, 51)
        Me.UltraLabel718.Name = "UltraLabel718"
        Me.UltraLabel718.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel718.TabIndex = 5
        Me.UltraLabel718.Text = "27"
        '
        'UltraLabel719
        '
        Me.UltraLabel719.Location = New System.Drawing.Point(5, 81)
        Me.UltraLabel719.Name = "UltraLabel719"
        Me.UltraLabel719.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel719.TabIndex = 8
        Me.UltraLabel719.Text = "В. Даночна основа (АОП 01– АОП 27 ≥ 0)"
        '
        'UltraLabel720
        '
        Me.UltraLabel720.Location = New System.Drawing.Point(5, 48)
        Me.UltraLabel720.Name = "UltraLabel720"
        Me.UltraLabel720.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel720.TabIndex = 5
        Me.UltraLabel720.Text = "26. Износ на даночен кредит за расходи со одложено признавање за кои претходно е " & _
            "платен данок на добивка"
        '
        'UltraLabel721
        '
        Me.UltraLabel721.Location = New System.Drawing.Point(3, 14)
        Me.UltraLabel721.Name = "UltraLabel721"
        Me.UltraLabel721.Size = New System.Drawing.Size(651, 28)
        Me.UltraLabel721.TabIndex = 6
        Me.UltraLabel721.Text = "Б. Даночен кредит за расходи со одложено признавање"
        '
        'UltraTabPageControl26
        '
        Me.UltraTabPageControl26.Controls.Add(Me.d43)
        Me.UltraTabPageControl26.Controls.Add(Me.d42)
        Me.UltraTabPageControl26.Controls.Add(Me.d41)
        Me.UltraTabPageControl26.Controls.Add(Me.d400)
        Me.UltraTabPageControl26.Controls.Add(Me.d39)
        Me.UltraTabPageControl26.Controls.Add(Me.d38)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel722)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel723)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel724)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel725)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel726)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel727)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel728)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel729)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel730)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel731)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel732)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel733)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel734)
        Me.UltraTabPageControl26.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl26.Name = "UltraTabPageControl26"
        Me.UltraTabPageControl26.Size = New System.Drawing.Size(956, 544)
        '
        'd43
        '
        Me.d43.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d43.Location = New System.Drawing.Point(693, 216)
        Me.d43.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d43.Name = "d43"
        Me.d43.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d43.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d43.Size = New System.Drawing.Size(148, 24)
        Me.d43.TabIndex = 25
        '
        'd42
        '
        Me.d42.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d42.Location = New System.Drawing.Point(693, 183)
        Me.d42.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d42.Name = "d42"
        Me.d42.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d42.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d42.Size = New System.Drawing.Size(148, 24)
        Me.d42.TabIndex = 25
        '
        'd41
        '
        Me.d41.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d41.Location = New System.Drawing.Point(693, 150)
        Me.d41.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d41.Name = "d41"
        Me.d41.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d41.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d41.Size = New System.Drawing.Size(148, 24)
        Me.d41.TabIndex = 25
        '
        'd400
        '
        Me.d400.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d400.Location = New System.Drawing.Point(693, 117)
        Me.d400.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d400.Name = "d400"
        Me.d400.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d400.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d400.Size = New System.Drawing.Size(148, 24)
        Me.d400.TabIndex = 25
        '
        'd39
        '
        Me.d39.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d39.Location = New System.Drawing.Point(693, 84)
        Me.d39.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d39.Name = "d39"
        Me.d39.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d39.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d39.Size = New System.Drawing.Size(148, 24)
        Me.d39.TabIndex = 25
        '
        'd38
        '
        Me.d38.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d38.Location = New System.Drawing.Point(693, 40)
        Me.d38.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d38.Name = "d38"
        Me.d38.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d38.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d38.Size = New System.Drawing.Size(148, 24)
        Me.d38.TabIndex = 25
        '
        'UltraLabel722
        '
        Appearance213.TextHAlignAsString = "Center"
        Appearance213.TextVAlignAsString = "Middle"
        Me.UltraLabel722.Appearance = Appearance213
        Me.UltraLabel722.Location = New System.Drawing.Point(662, 213)
        Me.UltraLabel722.Name = "UltraLabel722"
        Me.UltraLabel722.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel722.TabIndex = 20
        Me.UltraLabel722.Text = "43"
        '
        'UltraLabel723
        '
        Me.UltraLabel723.Location = New System.Drawing.Point(7, 213)
        Me.UltraLabel723.Name = "UltraLabel723"
        Me.UltraLabel723.Size = New System.Drawing.Size(644, 27)
        Me.UltraLabel723.TabIndex = 20
        Me.UltraLabel723.Text = "39. Износ на даночен кредит кога АОП 01 – АОП 27< 0"
        '
        'UltraLabel724
        '
        Appearance214.TextHAlignAsString = "Center"
        Appearance214.TextVAlignAsString = "Middle"
        Me.UltraLabel724.Appearance = Appearance214
        Me.UltraLabel724.Location = New System.Drawing.Point(662, 180)
        Me.UltraLabel724.Name = "UltraLabel724"
        Me.UltraLabel724.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel724.TabIndex = 17
        Me.UltraLabel724.Text = "42"
        '
        'UltraLabel725
        '
        Me.UltraLabel725.Location = New System.Drawing.Point(7, 180)
        Me.UltraLabel725.Name = "UltraLabel725"
        Me.UltraLabel725.Size = New System.Drawing.Size(644, 27)
        Me.UltraLabel725.TabIndex = 17
        Me.UltraLabel725.Text = "38. Вкупни трошоци за спонзорства во годината"
        '
        'UltraLabel726
        '
        Appearance215.TextHAlignAsString = "Center"
        Appearance215.TextVAlignAsString = "Middle"
        Me.UltraLabel726.Appearance = Appearance215
        Me.UltraLabel726.Location = New System.Drawing.Point(662, 147)
        Me.UltraLabel726.Name = "UltraLabel726"
        Me.UltraLabel726.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel726.TabIndex = 18
        Me.UltraLabel726.Text = "41"
        '
        'UltraLabel727
        '
        Me.UltraLabel727.Location = New System.Drawing.Point(7, 147)
        Me.UltraLabel727.Name = "UltraLabel727"
        Me.UltraLabel727.Size = New System.Drawing.Size(644, 27)
        Me.UltraLabel727.TabIndex = 18
        Me.UltraLabel727.Text = "37. Вкупни трошоци за донации во годината"
        '
        'UltraLabel728
        '
        Appearance216.TextHAlignAsString = "Center"
        Appearance216.TextVAlignAsString = "Middle"
        Me.UltraLabel728.Appearance = Appearance216
        Me.UltraLabel728.Location = New System.Drawing.Point(662, 114)
        Me.UltraLabel728.Name = "UltraLabel728"
        Me.UltraLabel728.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel728.TabIndex = 23
        Me.UltraLabel728.Text = "40"
        '
        'UltraLabel729
        '
        Me.UltraLabel729.Location = New System.Drawing.Point(7, 114)
        Me.UltraLabel729.Name = "UltraLabel729"
        Me.UltraLabel729.Size = New System.Drawing.Size(644, 27)
        Me.UltraLabel729.TabIndex = 23
        Me.UltraLabel729.Text = "36. Остварен вкупен приход во годината"
        '
        'UltraLabel730
        '
        Appearance217.TextHAlignAsString = "Center"
        Appearance217.TextVAlignAsString = "Middle"
        Me.UltraLabel730.Appearance = Appearance217
        Me.UltraLabel730.Location = New System.Drawing.Point(662, 70)
        Me.UltraLabel730.Name = "UltraLabel730"
        Me.UltraLabel730.Size = New System.Drawing.Size(25, 38)
        Me.UltraLabel730.TabIndex = 24
        Me.UltraLabel730.Text = "39"
        '
        'UltraLabel731
        '
        Appearance218.TextHAlignAsString = "Center"
        Appearance218.TextVAlignAsString = "Middle"
        Me.UltraLabel731.Appearance = Appearance218
        Me.UltraLabel731.Location = New System.Drawing.Point(662, 37)
        Me.UltraLabel731.Name = "UltraLabel731"
        Me.UltraLabel731.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel731.TabIndex = 21
        Me.UltraLabel731.Text = "38"
        '
        'UltraLabel732
        '
        Me.UltraLabel732.Location = New System.Drawing.Point(7, 70)
        Me.UltraLabel732.Name = "UltraLabel732"
        Me.UltraLabel732.Size = New System.Drawing.Size(644, 38)
        Me.UltraLabel732.TabIndex = 24
        Me.UltraLabel732.Text = "35. Пренесен неискористен дел на задржан данок платен во странство до пропишаната" & _
            " стапка, освен данокот во примените дивиденди од нерезиденти"
        '
        'UltraLabel733
        '
        Me.UltraLabel733.Location = New System.Drawing.Point(7, 37)
        Me.UltraLabel733.Name = "UltraLabel733"
        Me.UltraLabel733.Size = New System.Drawing.Size(644, 27)
        Me.UltraLabel733.TabIndex = 21
        Me.UltraLabel733.Text = "34. Пренесен неискористен дел на правото за намалување на данокот по одредбите н" & _
            "а член 36-б од ЗДД"
        '
        'UltraLabel734
        '
        Me.UltraLabel734.Location = New System.Drawing.Point(5, 3)
        Me.UltraLabel734.Name = "UltraLabel734"
        Me.UltraLabel734.Size = New System.Drawing.Size(644, 28)
        Me.UltraLabel734.TabIndex = 22
        Me.UltraLabel734.Text = "З. Посебни податоци"
        '
        'UltraTabPageControl28
        '
        Me.UltraTabPageControl28.Controls.Add(Me.d51)
        Me.UltraTabPageControl28.Controls.Add(Me.d50)
        Me.UltraTabPageControl28.Controls.Add(Me.d49)
        Me.UltraTabPageControl28.Controls.Add(Me.d48)
        Me.UltraTabPageControl28.Controls.Add(Me.d47)
        Me.UltraTabPageControl28.Controls.Add(Me.d46)
        Me.UltraTabPageControl28.Controls.Add(Me.d45)
        Me.UltraTabPageControl28.Controls.Add(Me.d44)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel756)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel757)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel758)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel759)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel760)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel761)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel762)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel763)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel764)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel765)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel766)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel767)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel768)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel769)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel770)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel771)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel772)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel773)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel774)
        Me.UltraTabPageControl28.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl28.Name = "UltraTabPageControl28"
        Me.UltraTabPageControl28.Size = New System.Drawing.Size(956, 544)
        '
        'd51
        '
        Me.d51.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d51.Location = New System.Drawing.Point(667, 368)
        Me.d51.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d51.Name = "d51"
        Me.d51.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d51.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d51.Size = New System.Drawing.Size(148, 24)
        Me.d51.TabIndex = 31
        '
        'd50
        '
        Me.d50.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d50.Location = New System.Drawing.Point(667, 319)
        Me.d50.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d50.Name = "d50"
        Me.d50.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d50.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d50.Size = New System.Drawing.Size(148, 24)
        Me.d50.TabIndex = 31
        '
        'd49
        '
        Me.d49.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d49.Location = New System.Drawing.Point(667, 241)
        Me.d49.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d49.Name = "d49"
        Me.d49.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d49.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d49.Size = New System.Drawing.Size(148, 24)
        Me.d49.TabIndex = 31
        '
        'd48
        '
        Me.d48.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d48.Location = New System.Drawing.Point(667, 205)
        Me.d48.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d48.Name = "d48"
        Me.d48.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d48.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d48.Size = New System.Drawing.Size(148, 24)
        Me.d48.TabIndex = 31
        '
        'd47
        '
        Me.d47.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d47.Location = New System.Drawing.Point(667, 172)
        Me.d47.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d47.Name = "d47"
        Me.d47.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d47.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d47.Size = New System.Drawing.Size(148, 24)
        Me.d47.TabIndex = 31
        '
        'd46
        '
        Me.d46.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d46.Location = New System.Drawing.Point(667, 139)
        Me.d46.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d46.Name = "d46"
        Me.d46.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d46.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d46.Size = New System.Drawing.Size(148, 24)
        Me.d46.TabIndex = 31
        '
        'd45
        '
        Me.d45.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d45.Location = New System.Drawing.Point(667, 106)
        Me.d45.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d45.Name = "d45"
        Me.d45.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d45.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d45.Size = New System.Drawing.Size(148, 24)
        Me.d45.TabIndex = 31
        '
        'd44
        '
        Me.d44.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.OfficeCommunicator2007
        Me.d44.Location = New System.Drawing.Point(667, 73)
        Me.d44.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d44.Name = "d44"
        Me.d44.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d44.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d44.Size = New System.Drawing.Size(148, 24)
        Me.d44.TabIndex = 31
        '
        'UltraLabel756
        '
        Appearance219.TextHAlignAsString = "Center"
        Appearance219.TextVAlignAsString = "Middle"
        Me.UltraLabel756.Appearance = Appearance219
        Me.UltraLabel756.Location = New System.Drawing.Point(636, 349)
        Me.UltraLabel756.Name = "UltraLabel756"
        Me.UltraLabel756.Size = New System.Drawing.Size(25, 43)
        Me.UltraLabel756.TabIndex = 29
        Me.UltraLabel756.Text = "51"
        '
        'UltraLabel757
        '
        Me.UltraLabel757.Location = New System.Drawing.Point(7, 349)
        Me.UltraLabel757.Name = "UltraLabel757"
        Me.UltraLabel757.Size = New System.Drawing.Size(621, 43)
        Me.UltraLabel757.TabIndex = 29
        Me.UltraLabel757.Text = "47. Износ на пренесени непокриени загуби утврдени со состојба на 31.12.2008 годин" & _
            "а кои се пренесуваат на терет на нераспределените добивки остварени по 2008 год" & _
            "ина"
        '
        'UltraLabel758
        '
        Appearance220.TextHAlignAsString = "Center"
        Appearance220.TextVAlignAsString = "Middle"
        Me.UltraLabel758.Appearance = Appearance220
        Me.UltraLabel758.Location = New System.Drawing.Point(636, 305)
        Me.UltraLabel758.Name = "UltraLabel758"
        Me.UltraLabel758.Size = New System.Drawing.Size(25, 38)
        Me.UltraLabel758.TabIndex = 30
        Me.UltraLabel758.Text = "50"
        '
        'UltraLabel759
        '
        Me.UltraLabel759.Location = New System.Drawing.Point(7, 305)
        Me.UltraLabel759.Name = "UltraLabel759"
        Me.UltraLabel759.Size = New System.Drawing.Size(621, 38)
        Me.UltraLabel759.TabIndex = 30
        Me.UltraLabel759.Text = "46. Износ на пренесени нераспределени добивки утврдени со состојба на 31.12.2008 " & _
            "година и на резерви што можат да се распределуваат"
        '
        'UltraLabel760
        '
        Me.UltraLabel760.Location = New System.Drawing.Point(7, 271)
        Me.UltraLabel760.Name = "UltraLabel760"
        Me.UltraLabel760.Size = New System.Drawing.Size(621, 27)
        Me.UltraLabel760.TabIndex = 19
        Me.UltraLabel760.Text = "И. Посебни податоци"
        '
        'UltraLabel761
        '
        Appearance221.TextHAlignAsString = "Center"
        Appearance221.TextVAlignAsString = "Middle"
        Me.UltraLabel761.Appearance = Appearance221
        Me.UltraLabel761.Location = New System.Drawing.Point(634, 238)
        Me.UltraLabel761.Name = "UltraLabel761"
        Me.UltraLabel761.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel761.TabIndex = 20
        Me.UltraLabel761.Text = "49"
        '
        'UltraLabel762
        '
        Me.UltraLabel762.Location = New System.Drawing.Point(7, 238)
        Me.UltraLabel762.Name = "UltraLabel762"
        Me.UltraLabel762.Size = New System.Drawing.Size(621, 27)
        Me.UltraLabel762.TabIndex = 20
        Me.UltraLabel762.Text = "45. Акумулирана непокриена загуба по 01.01.2009 година"
        '
        'UltraLabel763
        '
        Appearance222.TextHAlignAsString = "Center"
        Appearance222.TextVAlignAsString = "Middle"
        Me.UltraLabel763.Appearance = Appearance222
        Me.UltraLabel763.Location = New System.Drawing.Point(634, 202)
        Me.UltraLabel763.Name = "UltraLabel763"
        Me.UltraLabel763.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel763.TabIndex = 17
        Me.UltraLabel763.Text = "48"
        '
        'UltraLabel764
        '
        Appearance223.TextHAlignAsString = "Center"
        Appearance223.TextVAlignAsString = "Middle"
        Me.UltraLabel764.Appearance = Appearance223
        Me.UltraLabel764.Location = New System.Drawing.Point(636, 169)
        Me.UltraLabel764.Name = "UltraLabel764"
        Me.UltraLabel764.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel764.TabIndex = 17
        Me.UltraLabel764.Text = "47"
        '
        'UltraLabel765
        '
        Me.UltraLabel765.Location = New System.Drawing.Point(7, 169)
        Me.UltraLabel765.Name = "UltraLabel765"
        Me.UltraLabel765.Size = New System.Drawing.Size(621, 27)
        Me.UltraLabel765.TabIndex = 17
        Me.UltraLabel765.Text = "43. Исплатена дивиденда од распределена добивка и слободни резерви од претходни " & _
            "години"
        '
        'UltraLabel766
        '
        Me.UltraLabel766.Location = New System.Drawing.Point(7, 205)
        Me.UltraLabel766.Name = "UltraLabel766"
        Me.UltraLabel766.Size = New System.Drawing.Size(621, 27)
        Me.UltraLabel766.TabIndex = 17
        Me.UltraLabel766.Text = "44. Акумулирана нераспределена добивка и слободни резерви за периодот по 01.01.20" & _
            "09 година"
        '
        'UltraLabel767
        '
        Appearance224.TextHAlignAsString = "Center"
        Appearance224.TextVAlignAsString = "Middle"
        Me.UltraLabel767.Appearance = Appearance224
        Me.UltraLabel767.Location = New System.Drawing.Point(636, 136)
        Me.UltraLabel767.Name = "UltraLabel767"
        Me.UltraLabel767.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel767.TabIndex = 18
        Me.UltraLabel767.Text = "46"
        '
        'UltraLabel768
        '
        Me.UltraLabel768.Location = New System.Drawing.Point(7, 136)
        Me.UltraLabel768.Name = "UltraLabel768"
        Me.UltraLabel768.Size = New System.Drawing.Size(621, 27)
        Me.UltraLabel768.TabIndex = 18
        Me.UltraLabel768.Text = "42. Исплатен аванс на дивиденда во даночниот период"
        '
        'UltraLabel769
        '
        Appearance225.TextHAlignAsString = "Center"
        Appearance225.TextVAlignAsString = "Middle"
        Me.UltraLabel769.Appearance = Appearance225
        Me.UltraLabel769.Location = New System.Drawing.Point(636, 103)
        Me.UltraLabel769.Name = "UltraLabel769"
        Me.UltraLabel769.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel769.TabIndex = 23
        Me.UltraLabel769.Text = "45"
        '
        'UltraLabel770
        '
        Appearance226.TextHAlignAsString = "Center"
        Appearance226.TextVAlignAsString = "Middle"
        Me.UltraLabel770.Appearance = Appearance226
    End Sub
End Class
