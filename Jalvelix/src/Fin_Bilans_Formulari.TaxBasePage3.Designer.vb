Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fin_Bilans_Formulari))
        '
        'UltraLabel736
        '
        Me.UltraLabel736.Location = New System.Drawing.Point(13, 194)
        Me.UltraLabel736.Name = "UltraLabel736"
        Me.UltraLabel736.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel736.TabIndex = 25
        Me.UltraLabel736.Text = "20. Парични и даночни казни, пенали и казнени камати за ненавремена уплата на јав" & _
    "ни давачки и на трошоци за присилна наплата"
        '
        'UltraLabel737
        '
        Me.UltraLabel737.Location = New System.Drawing.Point(798, 161)
        Me.UltraLabel737.Name = "UltraLabel737"
        Me.UltraLabel737.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel737.TabIndex = 19
        Me.UltraLabel737.Text = "21"
        '
        'UltraLabel738
        '
        Me.UltraLabel738.Location = New System.Drawing.Point(13, 161)
        Me.UltraLabel738.Name = "UltraLabel738"
        Me.UltraLabel738.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel738.TabIndex = 18
        Me.UltraLabel738.Text = "19. Даноци по задршка (одбивка) исплатени во име на трети лица кои се на товар на" & _
    " трошоците на даночниот обврзник"
        '
        'UltraLabel739
        '
        Me.UltraLabel739.Location = New System.Drawing.Point(798, 119)
        Me.UltraLabel739.Name = "UltraLabel739"
        Me.UltraLabel739.Size = New System.Drawing.Size(27, 36)
        Me.UltraLabel739.TabIndex = 21
        Me.UltraLabel739.Text = "20"
        '
        'UltraLabel740
        '
        Me.UltraLabel740.Location = New System.Drawing.Point(13, 119)
        Me.UltraLabel740.Name = "UltraLabel740"
        Me.UltraLabel740.Size = New System.Drawing.Size(779, 36)
        Me.UltraLabel740.TabIndex = 20
        Me.UltraLabel740.Text = "18. Осигурителни премии кои ги плаќа работодавачот во корист на членови на органит" & _
    "е на управување и на вработени"
        '
        'UltraLabel741
        '
        Me.UltraLabel741.Location = New System.Drawing.Point(798, 86)
        Me.UltraLabel741.Name = "UltraLabel741"
        Me.UltraLabel741.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel741.TabIndex = 29
        Me.UltraLabel741.Text = "19"
        '
        'UltraLabel742
        '
        Me.UltraLabel742.Location = New System.Drawing.Point(13, 86)
        Me.UltraLabel742.Name = "UltraLabel742"
        Me.UltraLabel742.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel742.TabIndex = 28
        Me.UltraLabel742.Text = "17. Трошоци по основ на камата по кредити кои не се користат за вршење на дејност" & _
    "та на обврзнико"
        '
        'UltraLabel743
        '
        Me.UltraLabel743.Location = New System.Drawing.Point(798, 53)
        Me.UltraLabel743.Name = "UltraLabel743"
        Me.UltraLabel743.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel743.TabIndex = 31
        Me.UltraLabel743.Text = "18"
        '
        'UltraLabel744
        '
        Me.UltraLabel744.Location = New System.Drawing.Point(13, 53)
        Me.UltraLabel744.Name = "UltraLabel744"
        Me.UltraLabel744.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel744.TabIndex = 30
        Me.UltraLabel744.Text = "16. Трошоци за донации во спортот согласно со членот 30-а од ЗД"
        '
        'UltraLabel745
        '
        Me.UltraLabel745.Location = New System.Drawing.Point(798, 20)
        Me.UltraLabel745.Name = "UltraLabel745"
        Me.UltraLabel745.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel745.TabIndex = 27
        Me.UltraLabel745.Text = "17"
        '
        'UltraLabel746
        '
        Me.UltraLabel746.Location = New System.Drawing.Point(13, 20)
        Me.UltraLabel746.Name = "UltraLabel746"
        Me.UltraLabel746.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel746.TabIndex = 26
        Me.UltraLabel746.Text = "15. Трошоци за спонзорства направени во согласност со Законот за донации и спонзо" & _
    "рства во јавните дејности, над 3% од вкупниот приход остварен во годината"
        '
        'UltraTabPageControl25
        '
        Me.UltraTabPageControl25.Controls.Add(Me.d37)
        Me.UltraTabPageControl25.Controls.Add(Me.d36)
        Me.UltraTabPageControl25.Controls.Add(Me.d35)
        Me.UltraTabPageControl25.Controls.Add(Me.d34)
        Me.UltraTabPageControl25.Controls.Add(Me.d33)
        Me.UltraTabPageControl25.Controls.Add(Me.d32)
        Me.UltraTabPageControl25.Controls.Add(Me.d31)
        Me.UltraTabPageControl25.Controls.Add(Me.d30)
        Me.UltraTabPageControl25.Controls.Add(Me.d29)
        Me.UltraTabPageControl25.Controls.Add(Me.d28)
        Me.UltraTabPageControl25.Controls.Add(Me.d27)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel692)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel693)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel694)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel695)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel696)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel697)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel698)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel699)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel700)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel701)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel702)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel703)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel704)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel705)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel706)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel707)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel708)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel709)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel710)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel711)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel712)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel713)
        Me.UltraTabPageControl25.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl25.Name = "UltraTabPageControl25"
        Me.UltraTabPageControl25.Size = New System.Drawing.Size(996, 567)
        '
        'd37
        '
        Me.d37.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d37.Location = New System.Drawing.Point(829, 494)
        Me.d37.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d37.Name = "d37"
        Me.d37.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d37.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d37.Size = New System.Drawing.Size(158, 21)
        Me.d37.TabIndex = 44
        '
        'd36
        '
        Me.d36.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d36.Location = New System.Drawing.Point(829, 461)
        Me.d36.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d36.Name = "d36"
        Me.d36.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d36.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d36.Size = New System.Drawing.Size(158, 21)
        Me.d36.TabIndex = 45
        '
        'd35
        '
        Me.d35.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d35.Location = New System.Drawing.Point(829, 428)
        Me.d35.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d35.Name = "d35"
        Me.d35.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d35.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d35.Size = New System.Drawing.Size(158, 21)
        Me.d35.TabIndex = 43
        '
        'd34
        '
        Me.d34.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d34.Location = New System.Drawing.Point(829, 395)
        Me.d34.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d34.Name = "d34"
        Me.d34.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d34.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d34.Size = New System.Drawing.Size(158, 21)
        Me.d34.TabIndex = 41
        '
        'd33
        '
        Me.d33.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d33.Location = New System.Drawing.Point(829, 329)
        Me.d33.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d33.Name = "d33"
        Me.d33.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d33.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d33.Size = New System.Drawing.Size(158, 21)
        Me.d33.TabIndex = 42
        '
        'd32
        '
        Me.d32.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d32.Location = New System.Drawing.Point(829, 247)
        Me.d32.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d32.Name = "d32"
        Me.d32.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d32.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d32.Size = New System.Drawing.Size(158, 21)
        Me.d32.TabIndex = 46
        '
        'd31
        '
        Me.d31.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d31.Location = New System.Drawing.Point(829, 181)
        Me.d31.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d31.Name = "d31"
        Me.d31.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d31.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d31.Size = New System.Drawing.Size(158, 21)
        Me.d31.TabIndex = 50
        '
        'd30
        '
        Me.d30.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d30.Location = New System.Drawing.Point(829, 148)
        Me.d30.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d30.Name = "d30"
        Me.d30.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d30.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d30.Size = New System.Drawing.Size(158, 21)
        Me.d30.TabIndex = 51
        '
        'd29
        '
        Me.d29.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d29.Location = New System.Drawing.Point(829, 112)
        Me.d29.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d29.Name = "d29"
        Me.d29.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d29.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d29.Size = New System.Drawing.Size(158, 21)
        Me.d29.TabIndex = 49
        '
        'd28
        '
        Me.d28.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d28.Location = New System.Drawing.Point(829, 82)
        Me.d28.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d28.Name = "d28"
        Me.d28.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d28.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d28.Size = New System.Drawing.Size(158, 21)
        Me.d28.TabIndex = 47
        '
        'd27
        '
        Me.d27.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d27.Location = New System.Drawing.Point(829, 49)
        Me.d27.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d27.Name = "d27"
        Me.d27.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d27.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d27.Size = New System.Drawing.Size(158, 21)
        Me.d27.TabIndex = 48
        '
        'UltraLabel692
        '
        Me.UltraLabel692.Location = New System.Drawing.Point(796, 494)
        Me.UltraLabel692.Name = "UltraLabel692"
        Me.UltraLabel692.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel692.TabIndex = 35
        Me.UltraLabel692.Text = "37"
        '
        'UltraLabel693
        '
        Me.UltraLabel693.Location = New System.Drawing.Point(11, 491)
        Me.UltraLabel693.Name = "UltraLabel693"
        Me.UltraLabel693.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel693.TabIndex = 36
        Me.UltraLabel693.Text = "35, Износ на затезни камати кои произлегуваат од односите со поврзано лице"
        '
        'UltraLabel694
        '
        Me.UltraLabel694.Location = New System.Drawing.Point(796, 461)
        Me.UltraLabel694.Name = "UltraLabel694"
        Me.UltraLabel694.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel694.TabIndex = 31
        Me.UltraLabel694.Text = "36"
        '
        'UltraLabel695
        '
        Me.UltraLabel695.Location = New System.Drawing.Point(11, 458)
        Me.UltraLabel695.Name = "UltraLabel695"
        Me.UltraLabel695.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel695.TabIndex = 32
        Me.UltraLabel695.Text = "34, Износ на дел од камати по заеми кои се добиени од поврзано лице, кој го надми" & _
    "нува износот кој би се остварил доколку се работи за неповрзани лица"
        '
        'UltraLabel696
        '
        Me.UltraLabel696.Location = New System.Drawing.Point(794, 428)
        Me.UltraLabel696.Name = "UltraLabel696"
        Me.UltraLabel696.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel696.TabIndex = 34
        Me.UltraLabel696.Text = "35"
        '
        'UltraLabel697
        '
        Me.UltraLabel697.Location = New System.Drawing.Point(9, 425)
        Me.UltraLabel697.Name = "UltraLabel697"
        Me.UltraLabel697.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel697.TabIndex = 33
        Me.UltraLabel697.Text = resources.GetString("UltraLabel697.Text")
        '
        'UltraLabel698
        '
        Me.UltraLabel698.Location = New System.Drawing.Point(794, 395)
        Me.UltraLabel698.Name = "UltraLabel698"
        Me.UltraLabel698.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel698.TabIndex = 39
        Me.UltraLabel698.Text = "34"
        '
        'UltraLabel699
        '
        Me.UltraLabel699.Location = New System.Drawing.Point(9, 392)
        Me.UltraLabel699.Name = "UltraLabel699"
        Me.UltraLabel699.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel699.TabIndex = 40
        Me.UltraLabel699.Text = resources.GetString("UltraLabel699.Text")
        '
        'UltraLabel700
        '
        Me.UltraLabel700.Location = New System.Drawing.Point(796, 313)
        Me.UltraLabel700.Name = "UltraLabel700"
        Me.UltraLabel700.Size = New System.Drawing.Size(27, 43)
        Me.UltraLabel700.TabIndex = 37
        Me.UltraLabel700.Text = "33"
        '
        'UltraLabel701
        '
        Me.UltraLabel701.Location = New System.Drawing.Point(11, 310)
        Me.UltraLabel701.Name = "UltraLabel701"
        Me.UltraLabel701.Size = New System.Drawing.Size(779, 43)
        Me.UltraLabel701.TabIndex = 38
        Me.UltraLabel701.Text = "31, Износ на ненаплатени побарувања од заем"
        '
        'UltraLabel702
        '
        Me.UltraLabel702.Location = New System.Drawing.Point(796, 247)
        Me.UltraLabel702.Name = "UltraLabel702"
        Me.UltraLabel702.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel702.TabIndex = 24
        Me.UltraLabel702.Text = "32"
        '
        'UltraLabel703
        '
        Me.UltraLabel703.Location = New System.Drawing.Point(11, 244)
        Me.UltraLabel703.Name = "UltraLabel703"
        Me.UltraLabel703.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel703.TabIndex = 23
        Me.UltraLabel703.Text = "30 Трошоци за исправка на вредноста на ненаплатени побарувања"
        '
        'UltraLabel704
        '
        Me.UltraLabel704.Location = New System.Drawing.Point(796, 181)
        Me.UltraLabel704.Name = "UltraLabel704"
        Me.UltraLabel704.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel704.TabIndex = 19
        Me.UltraLabel704.Text = "31"
        '
        'UltraLabel705
        '
        Me.UltraLabel705.Location = New System.Drawing.Point(796, 148)
        Me.UltraLabel705.Name = "UltraLabel705"
        Me.UltraLabel705.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel705.TabIndex = 21
        Me.UltraLabel705.Text = "30"
        '
        'UltraLabel706
        '
        Me.UltraLabel706.Location = New System.Drawing.Point(11, 178)
        Me.UltraLabel706.Name = "UltraLabel706"
        Me.UltraLabel706.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel706.TabIndex = 20
        Me.UltraLabel706.Text = "29. Преостаната сегашна вредност на основните средства кои не се користат, а се " & _
    "амортизираат во целост за кои не е издадена согласност од Управата за јавни прих" & _
    "оди"
        '
        'UltraLabel707
        '
        Me.UltraLabel707.Location = New System.Drawing.Point(796, 115)
        Me.UltraLabel707.Name = "UltraLabel707"
        Me.UltraLabel707.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel707.TabIndex = 27
        Me.UltraLabel707.Text = "29"
        '
        'UltraLabel708
        '
        Me.UltraLabel708.Location = New System.Drawing.Point(11, 145)
        Me.UltraLabel708.Name = "UltraLabel708"
        Me.UltraLabel708.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel708.TabIndex = 22
        Me.UltraLabel708.Text = resources.GetString("UltraLabel708.Text")
        '
        'UltraLabel709
        '
        Me.UltraLabel709.Location = New System.Drawing.Point(796, 82)
        Me.UltraLabel709.Name = "UltraLabel709"
        Me.UltraLabel709.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel709.TabIndex = 30
        Me.UltraLabel709.Text = "28"
        '
        'UltraLabel710
        '
        Me.UltraLabel710.Location = New System.Drawing.Point(11, 112)
        Me.UltraLabel710.Name = "UltraLabel710"
        Me.UltraLabel710.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel710.TabIndex = 28
        Me.UltraLabel710.Text = "27. Трошоци за амортизација на ревалоризираната вредност на материјални и нематери" & _
    "јални средства"
        '
        'UltraLabel711
        '
        Me.UltraLabel711.Location = New System.Drawing.Point(796, 49)
        Me.UltraLabel711.Name = "UltraLabel711"
        Me.UltraLabel711.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel711.TabIndex = 26
        Me.UltraLabel711.Text = "27"
        '
        'UltraLabel712
        '
        Me.UltraLabel712.Location = New System.Drawing.Point(11, 79)
        Me.UltraLabel712.Name = "UltraLabel712"
        Me.UltraLabel712.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel712.TabIndex = 29
        Me.UltraLabel712.Text = "26. Трошоци за практична обука на ученици и практична настава на студенти во висин" & _
    "а над 8.000 денари месечно"
        '
        'UltraLabel713
        '
        Me.UltraLabel713.Location = New System.Drawing.Point(11, 46)
        Me.UltraLabel713.Name = "UltraLabel713"
        Me.UltraLabel713.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel713.TabIndex = 25
        Me.UltraLabel713.Text = "25. Трошоци за практикантска работа над износите пропишани во Законот за практиканс" & _
    "тво"
        '
        'UltraTabPageControl26
        '
        Me.UltraTabPageControl26.Controls.Add(Me.d54)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel903)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel904)
        Me.UltraTabPageControl26.Controls.Add(Me.d53)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel905)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel906)
        Me.UltraTabPageControl26.Controls.Add(Me.d52)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel907)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel908)
        Me.UltraTabPageControl26.Controls.Add(Me.d51)
        Me.UltraTabPageControl26.Controls.Add(Me.d50)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel909)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel910)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel911)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel912)
        Me.UltraTabPageControl26.Controls.Add(Me.d49)
        Me.UltraTabPageControl26.Controls.Add(Me.d48)
        Me.UltraTabPageControl26.Controls.Add(Me.d47)
        Me.UltraTabPageControl26.Controls.Add(Me.d46)
        Me.UltraTabPageControl26.Controls.Add(Me.d45)
        Me.UltraTabPageControl26.Controls.Add(Me.d44)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel714)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel715)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel716)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel717)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel718)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel719)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel720)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel721)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel722)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel723)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel724)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel725)
        Me.UltraTabPageControl26.Controls.Add(Me.d43)
        Me.UltraTabPageControl26.Controls.Add(Me.d42)
        Me.UltraTabPageControl26.Controls.Add(Me.d41)
        Me.UltraTabPageControl26.Controls.Add(Me.d40)
        Me.UltraTabPageControl26.Controls.Add(Me.d39)
        Me.UltraTabPageControl26.Controls.Add(Me.d38)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel726)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel747)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel889)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel890)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel891)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel892)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel893)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel894)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel895)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel896)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel897)
        Me.UltraTabPageControl26.Controls.Add(Me.UltraLabel898)
        Me.UltraTabPageControl26.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl26.Name = "UltraTabPageControl26"
        Me.UltraTabPageControl26.Size = New System.Drawing.Size(996, 567)
        '
        'd54
        '
        Me.d54.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d54.Location = New System.Drawing.Point(834, 545)
        Me.d54.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d54.Name = "d54"
        Me.d54.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d54.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d54.Size = New System.Drawing.Size(158, 21)
        Me.d54.TabIndex = 118
        '
        'UltraLabel903
        '
        Me.UltraLabel903.Location = New System.Drawing.Point(801, 542)
        Me.UltraLabel903.Name = "UltraLabel903"
        Me.UltraLabel903.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel903.TabIndex = 117
        Me.UltraLabel903.Text = "54"
        '
        'UltraLabel904
        '
        Me.UltraLabel904.Location = New System.Drawing.Point(18, 542)
        Me.UltraLabel904.Name = "UltraLabel904"
        Me.UltraLabel904.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel904.TabIndex = 116
        Me.UltraLabel904.Text = "47. Данок кој го платила подружницата во странство за добивката вклучена во прихо" & _
    "дите на матичното правно лице во Република Македонија но не повеќе од износот на" & _
    " данокот по пропишаната стапка во ЗДД"
        '
        'd53
        '
        Me.d53.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d53.Location = New System.Drawing.Point(834, 515)
        Me.d53.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d53.Name = "d53"
        Me.d53.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d53.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d53.Size = New System.Drawing.Size(158, 21)
        Me.d53.TabIndex = 115
        '
        'UltraLabel905
        '
        Me.UltraLabel905.Location = New System.Drawing.Point(801, 512)
        Me.UltraLabel905.Name = "UltraLabel905"
        Me.UltraLabel905.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel905.TabIndex = 114
        Me.UltraLabel905.Text = "53"
        '
        'UltraLabel906
        '
        Me.UltraLabel906.Location = New System.Drawing.Point(18, 512)
        Me.UltraLabel906.Name = "UltraLabel906"
        Me.UltraLabel906.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel906.TabIndex = 113
        Me.UltraLabel906.Text = "46. Износ на данок содржан во оданочени приходи / добивки во странство (withholdin" & _
    "g tax) до пропишаната стапка"
        '
        'd52
        '
        Me.d52.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d52.Location = New System.Drawing.Point(834, 485)
        Me.d52.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d52.Name = "d52"
        Me.d52.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d52.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d52.Size = New System.Drawing.Size(158, 21)
        Me.d52.TabIndex = 112
        '
        'UltraLabel907
        '
        Me.UltraLabel907.Location = New System.Drawing.Point(801, 482)
        Me.UltraLabel907.Name = "UltraLabel907"
        Me.UltraLabel907.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel907.TabIndex = 111
        Me.UltraLabel907.Text = "52"
        '
        'UltraLabel908
        '
        Me.UltraLabel908.Location = New System.Drawing.Point(18, 482)
        Me.UltraLabel908.Name = "UltraLabel908"
        Me.UltraLabel908.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel908.TabIndex = 110
        Me.UltraLabel908.Text = "45. Намалување на данокот за вредноста на набавени и ставени во употреба до 10 фи" & _
    "скални системи на опрема за регистрирање на готовински плаќања"
        '
        'd51
        '
        Me.d51.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d51.Location = New System.Drawing.Point(834, 455)
        Me.d51.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d51.Name = "d51"
        Me.d51.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d51.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d51.Size = New System.Drawing.Size(158, 21)
        Me.d51.TabIndex = 108
        '
        'd50
        '
        Me.d50.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d50.Location = New System.Drawing.Point(834, 425)
        Me.d50.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d50.Name = "d50"
        Me.d50.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d50.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d50.Size = New System.Drawing.Size(158, 21)
        Me.d50.TabIndex = 109
        '
        'UltraLabel909
        '
        Me.UltraLabel909.Location = New System.Drawing.Point(803, 455)
        Me.UltraLabel909.Name = "UltraLabel909"
        Me.UltraLabel909.Size = New System.Drawing.Size(25, 24)
        Me.UltraLabel909.TabIndex = 104
        Me.UltraLabel909.Text = "51"
        '
        'UltraLabel910
        '
        Me.UltraLabel910.Location = New System.Drawing.Point(18, 455)
        Me.UltraLabel910.Name = "UltraLabel910"
        Me.UltraLabel910.Size = New System.Drawing.Size(779, 24)
        Me.UltraLabel910.TabIndex = 105
        Me.UltraLabel910.Text = "VII  - Намалување на пресметаниот данок на добивка (АОП 52+АОП 53+АОП 54+АОП 55)"
        '
        'UltraLabel911
        '
        Me.UltraLabel911.Location = New System.Drawing.Point(803, 429)
        Me.UltraLabel911.Name = "UltraLabel911"
        Me.UltraLabel911.Size = New System.Drawing.Size(25, 20)
        Me.UltraLabel911.TabIndex = 107
        Me.UltraLabel911.Text = "50"
        '
        'UltraLabel912
        '
        Me.UltraLabel912.Location = New System.Drawing.Point(18, 425)
        Me.UltraLabel912.Name = "UltraLabel912"
        Me.UltraLabel912.Size = New System.Drawing.Size(779, 24)
        Me.UltraLabel912.TabIndex = 106
        Me.UltraLabel912.Text = "VI  - Пресметан данок на добивка (V x 10%"
        '
        'd49
        '
        Me.d49.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d49.Location = New System.Drawing.Point(834, 398)
        Me.d49.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d49.Name = "d49"
        Me.d49.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d49.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d49.Size = New System.Drawing.Size(158, 21)
        Me.d49.TabIndex = 82
        '
        'd48
        '
        Me.d48.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d48.Location = New System.Drawing.Point(834, 362)
        Me.d48.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d48.Name = "d48"
        Me.d48.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d48.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d48.Size = New System.Drawing.Size(158, 21)
        Me.d48.TabIndex = 81
        '
        'd47
        '
        Me.d47.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d47.Location = New System.Drawing.Point(834, 329)
        Me.d47.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d47.Name = "d47"
        Me.d47.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d47.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d47.Size = New System.Drawing.Size(158, 21)
        Me.d47.TabIndex = 80
        '
        'd46
        '
        Me.d46.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d46.Location = New System.Drawing.Point(834, 296)
        Me.d46.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d46.Name = "d46"
        Me.d46.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d46.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d46.Size = New System.Drawing.Size(158, 21)
        Me.d46.TabIndex = 85
        '
        'd45
        '
        Me.d45.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d45.Location = New System.Drawing.Point(834, 263)
        Me.d45.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d45.Name = "d45"
        Me.d45.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d45.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d45.Size = New System.Drawing.Size(158, 21)
        Me.d45.TabIndex = 84
        '
        'd44
        '
        Me.d44.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d44.Location = New System.Drawing.Point(834, 230)
        Me.d44.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d44.Name = "d44"
        Me.d44.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d44.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d44.Size = New System.Drawing.Size(158, 21)
        Me.d44.TabIndex = 83
        '
        'UltraLabel714
        '
        Me.UltraLabel714.Location = New System.Drawing.Point(801, 395)
        Me.UltraLabel714.Name = "UltraLabel714"
        Me.UltraLabel714.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel714.TabIndex = 75
        Me.UltraLabel714.Text = "49"
        '
        'UltraLabel715
        '
        Me.UltraLabel715.Location = New System.Drawing.Point(18, 395)
        Me.UltraLabel715.Name = "UltraLabel715"
        Me.UltraLabel715.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel715.TabIndex = 74
        Me.UltraLabel715.Text = "V   Даночна основа по намалување (III- IV)"
        '
        'UltraLabel716
        '
        Me.UltraLabel716.Location = New System.Drawing.Point(801, 359)
        Me.UltraLabel716.Name = "UltraLabel716"
        Me.UltraLabel716.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel716.TabIndex = 71
        Me.UltraLabel716.Text = "48"
        '
        'UltraLabel717
        '
        Me.UltraLabel717.Location = New System.Drawing.Point(803, 326)
        Me.UltraLabel717.Name = "UltraLabel717"
        Me.UltraLabel717.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel717.TabIndex = 70
        Me.UltraLabel717.Text = "47"
        '
        'UltraLabel718
        '
        Me.UltraLabel718.Location = New System.Drawing.Point(18, 326)
        Me.UltraLabel718.Name = "UltraLabel718"
        Me.UltraLabel718.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel718.TabIndex = 68
    End Sub

End Class
