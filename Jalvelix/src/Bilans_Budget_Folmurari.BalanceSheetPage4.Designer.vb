Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        UltraLabel91.Location = New System.Drawing.Point(8, 349)
        UltraLabel91.Name = "UltraLabel91"
        UltraLabel91.Size = New System.Drawing.Size(630, 23)
        UltraLabel91.TabIndex = 7
        UltraLabel91.Text = "III. ДРУГИ СРЕДСТВА"
        Appearance25.TextHAlignAsString = "Center"
        UltraLabel92.Appearance = Appearance25
        UltraLabel92.Location = New System.Drawing.Point(644, 169)
        UltraLabel92.Name = "UltraLabel92"
        UltraLabel92.Size = New System.Drawing.Size(64, 23)
        UltraLabel92.TabIndex = 6
        UltraLabel92.Text = "152"
        UltraLabel93.Location = New System.Drawing.Point(8, 319)
        UltraLabel93.Name = "UltraLabel93"
        UltraLabel93.Size = New System.Drawing.Size(630, 23)
        UltraLabel93.TabIndex = 16
        UltraLabel93.Text = "Примени долгорочни кредити и заеми"
        pbs149.Location = New System.Drawing.Point(714, 79)
        pbs149.MaskInput = "nnn,nnn,nnn,nnn"
        pbs149.Name = "pbs149"
        pbs149.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs149.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs149.Size = New System.Drawing.Size(136, 24)
        pbs149.TabIndex = 67
        UltraLabel94.Location = New System.Drawing.Point(8, 289)
        UltraLabel94.Name = "UltraLabel94"
        UltraLabel94.Size = New System.Drawing.Size(630, 23)
        UltraLabel94.TabIndex = 26
        UltraLabel94.Text = "Непокриени расходи"
        Appearance26.TextHAlignAsString = "Center"
        UltraLabel95.Appearance = Appearance26
        UltraLabel95.Location = New System.Drawing.Point(644, 139)
        UltraLabel95.Name = "UltraLabel95"
        UltraLabel95.Size = New System.Drawing.Size(64, 23)
        UltraLabel95.TabIndex = 25
        UltraLabel95.Text = "151"
        UltraLabel96.Location = New System.Drawing.Point(8, 259)
        UltraLabel96.Name = "UltraLabel96"
        UltraLabel96.Size = New System.Drawing.Size(630, 23)
        UltraLabel96.TabIndex = 24
        UltraLabel96.Text = "Непокриени расходи од поранешни години"
        bs148.Location = New System.Drawing.Point(856, 49)
        bs148.MaskInput = "nnn,nnn,nnn,nnn"
        bs148.Name = "bs148"
        bs148.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs148.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs148.Size = New System.Drawing.Size(136, 24)
        bs148.TabIndex = 43
        UltraLabel97.Location = New System.Drawing.Point(8, 229)
        UltraLabel97.Name = "UltraLabel97"
        UltraLabel97.Size = New System.Drawing.Size(630, 23)
        UltraLabel97.TabIndex = 27
        UltraLabel97.Text = "Г) НЕПОКРИЕНИ РАСХОДИ И ДРУГИ ДОЛГОРОЧНИ КРЕДИТИ И ЗАЕМИ(155 до 157)"
        Appearance27.TextHAlignAsString = "Center"
        UltraLabel98.Appearance = Appearance27
        UltraLabel98.Location = New System.Drawing.Point(644, 109)
        UltraLabel98.Name = "UltraLabel98"
        UltraLabel98.Size = New System.Drawing.Size(64, 23)
        UltraLabel98.TabIndex = 30
        UltraLabel98.Text = "150"
        UltraLabel99.Location = New System.Drawing.Point(8, 199)
        UltraLabel99.Name = "UltraLabel99"
        UltraLabel99.Size = New System.Drawing.Size(630, 23)
        UltraLabel99.TabIndex = 29
        UltraLabel99.Text = "Стоки, аванси, депозити и кауции"
        pbs148.Location = New System.Drawing.Point(714, 49)
        pbs148.MaskInput = "nnn,nnn,nnn,nnn"
        pbs148.Name = "pbs148"
        pbs148.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs148.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs148.Size = New System.Drawing.Size(136, 24)
        pbs148.TabIndex = 39
        UltraLabel100.Location = New System.Drawing.Point(8, 169)
        UltraLabel100.Name = "UltraLabel100"
        UltraLabel100.Size = New System.Drawing.Size(630, 23)
        UltraLabel100.TabIndex = 28
        UltraLabel100.Text = "Готови производи"
        Appearance28.TextHAlignAsString = "Center"
        UltraLabel101.Appearance = Appearance28
        UltraLabel101.Location = New System.Drawing.Point(644, 79)
        UltraLabel101.Name = "UltraLabel101"
        UltraLabel101.Size = New System.Drawing.Size(64, 23)
        UltraLabel101.TabIndex = 19
        UltraLabel101.Text = "149"
        UltraLabel102.Location = New System.Drawing.Point(8, 139)
        UltraLabel102.Name = "UltraLabel102"
        UltraLabel102.Size = New System.Drawing.Size(630, 23)
        UltraLabel102.TabIndex = 18
        UltraLabel102.Text = "Производство"
        bs147.Location = New System.Drawing.Point(856, 19)
        bs147.MaskInput = "nnn,nnn,nnn,nnn"
        bs147.Name = "bs147"
        bs147.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs147.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs147.Size = New System.Drawing.Size(136, 24)
        bs147.TabIndex = 54
        UltraLabel103.Location = New System.Drawing.Point(8, 109)
        UltraLabel103.Name = "UltraLabel103"
        UltraLabel103.Size = New System.Drawing.Size(630, 23)
        UltraLabel103.TabIndex = 17
        UltraLabel103.Text = "Ситен инвентар"
        Appearance29.TextHAlignAsString = "Center"
        UltraLabel104.Appearance = Appearance29
        UltraLabel104.Location = New System.Drawing.Point(644, 49)
        UltraLabel104.Name = "UltraLabel104"
        UltraLabel104.Size = New System.Drawing.Size(64, 23)
        UltraLabel104.TabIndex = 20
        UltraLabel104.Text = "148"
        UltraLabel105.Location = New System.Drawing.Point(8, 79)
        UltraLabel105.Name = "UltraLabel105"
        UltraLabel105.Size = New System.Drawing.Size(630, 23)
        UltraLabel105.TabIndex = 23
        UltraLabel105.Text = "Резервни делови" & Global.Microsoft.VisualBasic.ChrW(9)
        pbs147.Location = New System.Drawing.Point(714, 19)
        pbs147.MaskInput = "nnn,nnn,nnn,nnn"
        pbs147.Name = "pbs147"
        pbs147.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs147.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs147.Size = New System.Drawing.Size(136, 24)
        pbs147.TabIndex = 46
        UltraLabel106.Location = New System.Drawing.Point(8, 49)
        UltraLabel106.Name = "UltraLabel106"
        UltraLabel106.Size = New System.Drawing.Size(630, 23)
        UltraLabel106.TabIndex = 22
        UltraLabel106.Text = "Материјали"
        Appearance30.TextHAlignAsString = "Center"
        UltraLabel107.Appearance = Appearance30
        UltraLabel107.Location = New System.Drawing.Point(644, 19)
        UltraLabel107.Name = "UltraLabel107"
        UltraLabel107.Size = New System.Drawing.Size(64, 23)
        UltraLabel107.TabIndex = 21
        UltraLabel107.Text = "147"
        UltraLabel108.Location = New System.Drawing.Point(8, 19)
        UltraLabel108.Name = "UltraLabel108"
        UltraLabel108.Size = New System.Drawing.Size(630, 23)
        UltraLabel108.TabIndex = 9
        UltraLabel108.Text = "В) МАТЕРИЈАЛИ, РЕЗЕРВНИ ДЕЛОВИ И СИТЕН ИНВЕНТАР (148 до 153)"
        UltraTabPageControl7.Controls.Add(Me.bs182)
        UltraTabPageControl7.Controls.Add(Me.pbs182)
        UltraTabPageControl7.Controls.Add(Me.bs181)
        UltraTabPageControl7.Controls.Add(Me.pbs181)
        UltraTabPageControl7.Controls.Add(Me.bs180)
        UltraTabPageControl7.Controls.Add(Me.pbs180)
        UltraTabPageControl7.Controls.Add(Me.bs179)
        UltraTabPageControl7.Controls.Add(Me.pbs179)
        UltraTabPageControl7.Controls.Add(Me.bs178)
        UltraTabPageControl7.Controls.Add(Me.pbs178)
        UltraTabPageControl7.Controls.Add(Me.bs177)
        UltraTabPageControl7.Controls.Add(Me.pbs177)
        UltraTabPageControl7.Controls.Add(Me.bs176)
        UltraTabPageControl7.Controls.Add(Me.pbs176)
        UltraTabPageControl7.Controls.Add(Me.bs175)
        UltraTabPageControl7.Controls.Add(Me.pbs175)
        UltraTabPageControl7.Controls.Add(Me.bs174)
        UltraTabPageControl7.Controls.Add(Me.pbs174)
        UltraTabPageControl7.Controls.Add(Me.bs173)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel109)
        UltraTabPageControl7.Controls.Add(Me.pbs173)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel110)
        UltraTabPageControl7.Controls.Add(Me.bs172)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel111)
        UltraTabPageControl7.Controls.Add(Me.pbs172)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel112)
        UltraTabPageControl7.Controls.Add(Me.bs171)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel113)
        UltraTabPageControl7.Controls.Add(Me.pbs171)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel114)
        UltraTabPageControl7.Controls.Add(Me.bs170)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel115)
        UltraTabPageControl7.Controls.Add(Me.pbs170)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel116)
        UltraTabPageControl7.Controls.Add(Me.bs169)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel117)
        UltraTabPageControl7.Controls.Add(Me.pbs169)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel118)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel119)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel120)
        UltraTabPageControl7.Controls.Add(Me.bs168)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel121)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel122)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel123)
        UltraTabPageControl7.Controls.Add(Me.pbs168)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel124)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel125)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel126)
        UltraTabPageControl7.Controls.Add(Me.bs167)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel127)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel128)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel129)
        UltraTabPageControl7.Controls.Add(Me.pbs167)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel130)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel131)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel132)
        UltraTabPageControl7.Controls.Add(Me.bs166)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel133)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel134)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel135)
        UltraTabPageControl7.Controls.Add(Me.pbs166)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel136)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel137)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel138)
        UltraTabPageControl7.Controls.Add(Me.bs165)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel139)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel140)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel141)
        UltraTabPageControl7.Controls.Add(Me.pbs165)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel142)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel143)
        UltraTabPageControl7.Controls.Add(Me.UltraLabel144)
        UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabPageControl7.Name = "UltraTabPageControl7"
        UltraTabPageControl7.Size = New System.Drawing.Size(1000, 573)
        bs182.Location = New System.Drawing.Point(856, 529)
        bs182.MaskInput = "nnn,nnn,nnn,nnn"
        bs182.Name = "bs182"
        bs182.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs182.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs182.Size = New System.Drawing.Size(136, 24)
        bs182.TabIndex = 48
        pbs182.Location = New System.Drawing.Point(714, 529)
        pbs182.MaskInput = "nnn,nnn,nnn,nnn"
        pbs182.Name = "pbs182"
        pbs182.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs182.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs182.Size = New System.Drawing.Size(136, 24)
        pbs182.TabIndex = 49
        bs181.Location = New System.Drawing.Point(856, 499)
        bs181.MaskInput = "nnn,nnn,nnn,nnn"
        bs181.Name = "bs181"
        bs181.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs181.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs181.Size = New System.Drawing.Size(136, 24)
        bs181.TabIndex = 47
        pbs181.Location = New System.Drawing.Point(714, 499)
        pbs181.MaskInput = "nnn,nnn,nnn,nnn"
        pbs181.Name = "pbs181"
        pbs181.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs181.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs181.Size = New System.Drawing.Size(136, 24)
        pbs181.TabIndex = 50
        bs180.Location = New System.Drawing.Point(856, 469)
        bs180.MaskInput = "nnn,nnn,nnn,nnn"
        bs180.Name = "bs180"
        bs180.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs180.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs180.Size = New System.Drawing.Size(136, 24)
        bs180.TabIndex = 53
        pbs180.Location = New System.Drawing.Point(714, 469)
        pbs180.MaskInput = "nnn,nnn,nnn,nnn"
        pbs180.Name = "pbs180"
        pbs180.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs180.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs180.Size = New System.Drawing.Size(136, 24)
        pbs180.TabIndex = 51
        bs179.Location = New System.Drawing.Point(856, 439)
        bs179.MaskInput = "nnn,nnn,nnn,nnn"
        bs179.Name = "bs179"
        bs179.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs179.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs179.Size = New System.Drawing.Size(136, 24)
        bs179.TabIndex = 52
        pbs179.Location = New System.Drawing.Point(714, 439)
        pbs179.MaskInput = "nnn,nnn,nnn,nnn"
        pbs179.Name = "pbs179"
        pbs179.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs179.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs179.Size = New System.Drawing.Size(136, 24)
        pbs179.TabIndex = 38
        bs178.Location = New System.Drawing.Point(856, 409)
        bs178.MaskInput = "nnn,nnn,nnn,nnn"
        bs178.Name = "bs178"
        bs178.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs178.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs178.Size = New System.Drawing.Size(136, 24)
        bs178.TabIndex = 40
        pbs178.Location = New System.Drawing.Point(714, 409)
        pbs178.MaskInput = "nnn,nnn,nnn,nnn"
        pbs178.Name = "pbs178"
        pbs178.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs178.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs178.Size = New System.Drawing.Size(136, 24)
        pbs178.TabIndex = 44
        bs177.Location = New System.Drawing.Point(856, 379)
        bs177.MaskInput = "nnn,nnn,nnn,nnn"
        bs177.Name = "bs177"
        bs177.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs177.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs177.Size = New System.Drawing.Size(136, 24)
        bs177.TabIndex = 45
        pbs177.Location = New System.Drawing.Point(714, 379)
        pbs177.MaskInput = "nnn,nnn,nnn,nnn"
        pbs177.Name = "pbs177"
        pbs177.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs177.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs177.Size = New System.Drawing.Size(136, 24)
        pbs177.TabIndex = 41
        bs176.Location = New System.Drawing.Point(856, 349)
        bs176.MaskInput = "nnn,nnn,nnn,nnn"
        bs176.Name = "bs176"
        bs176.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs176.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs176.Size = New System.Drawing.Size(136, 24)
        bs176.TabIndex = 42
        pbs176.Location = New System.Drawing.Point(714, 349)
        pbs176.MaskInput = "nnn,nnn,nnn,nnn"
        pbs176.Name = "pbs176"
        pbs176.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs176.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs176.Size = New System.Drawing.Size(136, 24)
        pbs176.TabIndex = 55
        bs175.Location = New System.Drawing.Point(856, 319)
        bs175.MaskInput = "nnn,nnn,nnn,nnn"
        bs175.Name = "bs175"
        bs175.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs175.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs175.Size = New System.Drawing.Size(136, 24)
        bs175.TabIndex = 68
        pbs175.Location = New System.Drawing.Point(714, 319)
        pbs175.MaskInput = "nnn,nnn,nnn,nnn"
        pbs175.Name = "pbs175"
        pbs175.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs175.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs175.Size = New System.Drawing.Size(136, 24)
        pbs175.TabIndex = 65
        bs174.Location = New System.Drawing.Point(856, 289)
        bs174.MaskInput = "nnn,nnn,nnn,nnn"
        bs174.Name = "bs174"
        bs174.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs174.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs174.Size = New System.Drawing.Size(136, 24)
        bs174.TabIndex = 66
        pbs174.Location = New System.Drawing.Point(714, 289)
        pbs174.MaskInput = "nnn,nnn,nnn,nnn"
        pbs174.Name = "pbs174"
        pbs174.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs174.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs174.Size = New System.Drawing.Size(136, 24)
        pbs174.TabIndex = 72
        bs173.Location = New System.Drawing.Point(856, 259)
        bs173.MaskInput = "nnn,nnn,nnn,nnn"
        bs173.Name = "bs173"
        bs173.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs173.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs173.Size = New System.Drawing.Size(136, 24)
        bs173.TabIndex = 73
        Appearance31.TextHAlignAsString = "Center"
        UltraLabel109.Appearance = Appearance31
        UltraLabel109.Location = New System.Drawing.Point(644, 529)
        UltraLabel109.Name = "UltraLabel109"
        UltraLabel109.Size = New System.Drawing.Size(64, 23)
        UltraLabel109.TabIndex = 33
        UltraLabel109.Text = "182"
        pbs173.Location = New System.Drawing.Point(714, 259)
        pbs173.MaskInput = "nnn,nnn,nnn,nnn"
        pbs173.Name = "pbs173"
        pbs173.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs173.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs173.Size = New System.Drawing.Size(136, 24)
        pbs173.TabIndex = 71
        Appearance32.TextHAlignAsString = "Center"
        UltraLabel110.Appearance = Appearance32
        UltraLabel110.Location = New System.Drawing.Point(644, 499)
        UltraLabel110.Name = "UltraLabel110"
        UltraLabel110.Size = New System.Drawing.Size(64, 23)
        UltraLabel110.TabIndex = 37
        UltraLabel110.Text = "181"
        bs172.Location = New System.Drawing.Point(856, 229)
        bs172.MaskInput = "nnn,nnn,nnn,nnn"
        bs172.Name = "bs172"
        bs172.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs172.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs172.Size = New System.Drawing.Size(136, 24)
        bs172.TabIndex = 58
        Appearance33.TextHAlignAsString = "Center"
        UltraLabel111.Appearance = Appearance33
        UltraLabel111.Location = New System.Drawing.Point(644, 469)
        UltraLabel111.Name = "UltraLabel111"
        UltraLabel111.Size = New System.Drawing.Size(64, 23)
        UltraLabel111.TabIndex = 34
        UltraLabel111.Text = "180"
        pbs172.Location = New System.Drawing.Point(714, 229)
        pbs172.MaskInput = "nnn,nnn,nnn,nnn"
        pbs172.Name = "pbs172"
        pbs172.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs172.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs172.Size = New System.Drawing.Size(136, 24)
        pbs172.TabIndex = 56
        Appearance34.TextHAlignAsString = "Center"
        UltraLabel112.Appearance = Appearance34
        UltraLabel112.Location = New System.Drawing.Point(644, 439)
        UltraLabel112.Name = "UltraLabel112"
        UltraLabel112.Size = New System.Drawing.Size(64, 23)
        UltraLabel112.TabIndex = 32
        UltraLabel112.Text = "179"
        bs171.Location = New System.Drawing.Point(856, 199)
        bs171.MaskInput = "nnn,nnn,nnn,nnn"
        bs171.Name = "bs171"
        bs171.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs171.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs171.Size = New System.Drawing.Size(136, 24)
        bs171.TabIndex = 60
        Appearance35.TextHAlignAsString = "Center"
        UltraLabel113.Appearance = Appearance35
        UltraLabel113.Location = New System.Drawing.Point(644, 409)
        UltraLabel113.Name = "UltraLabel113"
        UltraLabel113.Size = New System.Drawing.Size(64, 23)
        UltraLabel113.TabIndex = 35
        UltraLabel113.Text = "178"
        pbs171.Location = New System.Drawing.Point(714, 199)
        pbs171.MaskInput = "nnn,nnn,nnn,nnn"
        pbs171.Name = "pbs171"
        pbs171.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs171.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs171.Size = New System.Drawing.Size(136, 24)
        pbs171.TabIndex = 61
        Appearance36.TextHAlignAsString = "Center"
        UltraLabel114.Appearance = Appearance36
        UltraLabel114.Location = New System.Drawing.Point(644, 379)
        UltraLabel114.Name = "UltraLabel114"
        UltraLabel114.Size = New System.Drawing.Size(64, 23)
        UltraLabel114.TabIndex = 31
        UltraLabel114.Text = "177"
        bs170.Location = New System.Drawing.Point(856, 169)
        bs170.MaskInput = "nnn,nnn,nnn,nnn"
        bs170.Name = "bs170"
        bs170.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs170.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs170.Size = New System.Drawing.Size(136, 24)
        bs170.TabIndex = 62
        Appearance37.TextHAlignAsString = "Center"
        UltraLabel115.Appearance = Appearance37
        UltraLabel115.Location = New System.Drawing.Point(644, 349)
        UltraLabel115.Name = "UltraLabel115"
        UltraLabel115.Size = New System.Drawing.Size(64, 23)
        UltraLabel115.TabIndex = 11
        UltraLabel115.Text = "176"
        pbs170.Location = New System.Drawing.Point(714, 169)
        pbs170.MaskInput = "nnn,nnn,nnn,nnn"
        pbs170.Name = "pbs170"
        pbs170.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs170.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs170.Size = New System.Drawing.Size(136, 24)
        pbs170.TabIndex = 64
        Appearance38.TextHAlignAsString = "Center"
        UltraLabel116.Appearance = Appearance38
        UltraLabel116.Location = New System.Drawing.Point(644, 319)
        UltraLabel116.Name = "UltraLabel116"
        UltraLabel116.Size = New System.Drawing.Size(64, 23)
        UltraLabel116.TabIndex = 10
        UltraLabel116.Text = "175"
        bs169.Location = New System.Drawing.Point(856, 139)
        bs169.MaskInput = "nnn,nnn,nnn,nnn"
        bs169.Name = "bs169"
        bs169.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs169.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs169.Size = New System.Drawing.Size(136, 24)
        bs169.TabIndex = 63
        Appearance39.TextHAlignAsString = "Center"
        UltraLabel117.Appearance = Appearance39
        UltraLabel117.Location = New System.Drawing.Point(644, 289)
        UltraLabel117.Name = "UltraLabel117"
        UltraLabel117.Size = New System.Drawing.Size(64, 23)
        UltraLabel117.TabIndex = 36
        UltraLabel117.Text = "174"
        pbs169.Location = New System.Drawing.Point(714, 139)
        pbs169.MaskInput = "nnn,nnn,nnn,nnn"
        pbs169.Name = "pbs169"
        pbs169.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs169.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs169.Size = New System.Drawing.Size(136, 24)
        pbs169.TabIndex = 57
        UltraLabel118.Location = New System.Drawing.Point(8, 529)
        UltraLabel118.Name = "UltraLabel118"
        UltraLabel118.Size = New System.Drawing.Size(630, 23)
        UltraLabel118.TabIndex = 12
        UltraLabel118.Text = "Обврски од заедничко работење со субјектите"
        Appearance40.TextHAlignAsString = "Center"
        UltraLabel119.Appearance = Appearance40
        UltraLabel119.Location = New System.Drawing.Point(644, 259)
        UltraLabel119.Name = "UltraLabel119"
        UltraLabel119.Size = New System.Drawing.Size(64, 23)
        UltraLabel119.TabIndex = 15
        UltraLabel119.Text = "173"
        UltraLabel120.Location = New System.Drawing.Point(8, 499)
        UltraLabel120.Name = "UltraLabel120"
        UltraLabel120.Size = New System.Drawing.Size(630, 23)
        UltraLabel120.TabIndex = 14
        UltraLabel120.Text = "г) Краткорочни финасиски обврски (182 до 188)"
        bs168.Location = New System.Drawing.Point(856, 109)
        bs168.MaskInput = "nnn,nnn,nnn,nnn"
        bs168.Name = "bs168"
        bs168.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bs168.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs168.Size = New System.Drawing.Size(136, 24)
        bs168.TabIndex = 59
        UltraLabel121.Location = New System.Drawing.Point(8, 469)
        UltraLabel121.Name = "UltraLabel121"
        UltraLabel121.Size = New System.Drawing.Size(630, 23)
        UltraLabel121.TabIndex = 13
        UltraLabel121.Text = " в) Примени аванси, депозити и кауции"
        Appearance41.TextHAlignAsString = "Center"
        UltraLabel122.Appearance = Appearance41
        UltraLabel122.Location = New System.Drawing.Point(644, 229)
        UltraLabel122.Name = "UltraLabel122"
        UltraLabel122.Size = New System.Drawing.Size(64, 23)
        UltraLabel122.TabIndex = 4
        UltraLabel122.Text = "172"
        UltraLabel123.Location = New System.Drawing.Point(8, 439)
        UltraLabel123.Name = "UltraLabel123"
        UltraLabel123.Size = New System.Drawing.Size(630, 23)
        UltraLabel123.TabIndex = 3
        UltraLabel123.Text = " Обврски спрема добавувачи - граѓани"
        pbs168.Location = New System.Drawing.Point(714, 109)
        pbs168.MaskInput = "nnn,nnn,nnn,nnn"
        pbs168.Name = "pbs168"
        pbs168.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbs168.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbs168.Size = New System.Drawing.Size(136, 24)
        pbs168.TabIndex = 70
        UltraLabel124.Location = New System.Drawing.Point(8, 409)
        UltraLabel124.Name = "UltraLabel124"
        UltraLabel124.Size = New System.Drawing.Size(630, 23)
        UltraLabel124.TabIndex = 2
        UltraLabel124.Text = " Обврски спрема добавувачи за нефактурирани стоки, материјали и услуги"
        Appearance42.TextHAlignAsString = "Center"
        UltraLabel125.Appearance = Appearance42
        UltraLabel125.Location = New System.Drawing.Point(644, 199)
        UltraLabel125.Name = "UltraLabel125"
    End Sub

End Class
