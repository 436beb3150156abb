Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel5.TabIndex = 0
        Me.UltraLabel5.Text = "Залихи на готови производи и на недовршено производство на почетокот на годината"
        Appearance101.TextHAlignAsString = "Left"
        Appearance101.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance101
        Me.UltraLabel28.Location = New System.Drawing.Point(790, 423)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel28.TabIndex = 0
        Me.UltraLabel28.Text = "215"
        Appearance99.TextHAlignAsString = "Left"
        Appearance99.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance99
        Me.UltraLabel15.Location = New System.Drawing.Point(12, 397)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel15.TabIndex = 0
        Me.UltraLabel15.Text = "Плати и надоместоци на плата (нето)"
        Appearance97.TextHAlignAsString = "Left"
        Appearance97.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance97
        Me.UltraLabel27.Location = New System.Drawing.Point(792, 319)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel27.TabIndex = 0
        Me.UltraLabel27.Text = "211"
        Appearance107.TextHAlignAsString = "Left"
        Appearance107.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance107
        Me.UltraLabel11.Location = New System.Drawing.Point(14, 293)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel11.TabIndex = 0
        Me.UltraLabel11.Text = "Набавна вредност на продадени материјали, резервни делови, ситен инвентар, амбалаж" & _
            "а и автогуми"
        Appearance105.TextHAlignAsString = "Left"
        Appearance105.TextVAlignAsString = "Middle"
        Me.UltraLabel41.Appearance = Appearance105
        Me.UltraLabel41.Location = New System.Drawing.Point(790, 136)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel41.TabIndex = 0
        Me.UltraLabel41.Text = "204"
        Appearance95.TextHAlignAsString = "Left"
        Appearance95.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance95
        Me.UltraLabel26.Location = New System.Drawing.Point(790, 111)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel26.TabIndex = 0
        Me.UltraLabel26.Text = "xxx"
        Appearance92.TextHAlignAsString = "Left"
        Appearance92.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance92
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 111)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel4.TabIndex = 0
        Me.UltraLabel4.Text = "Промена на вредноста на залихи на готови производи и на недовршено производство"
        Appearance94.TextHAlignAsString = "Left"
        Appearance94.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance94
        Me.UltraLabel25.Location = New System.Drawing.Point(792, 293)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel25.TabIndex = 0
        Me.UltraLabel25.Text = "210"
        Appearance80.TextHAlignAsString = "Left"
        Appearance80.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance80
        Me.UltraLabel10.Location = New System.Drawing.Point(14, 267)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel10.TabIndex = 0
        Me.UltraLabel10.Text = "Набавна вредност на продадени стоки "
        Appearance85.TextHAlignAsString = "Left"
        Appearance85.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance85
        Me.UltraLabel24.Location = New System.Drawing.Point(790, 85)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel24.TabIndex = 0
        Me.UltraLabel24.Text = "203"
        Appearance47.TextHAlignAsString = "Left"
        Appearance47.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance47
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 85)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel3.TabIndex = 0
        Me.UltraLabel3.Text = "Останати приходи "
        Appearance49.TextHAlignAsString = "Left"
        Appearance49.TextVAlignAsString = "Middle"
        Me.UltraLabel23.Appearance = Appearance49
        Me.UltraLabel23.Location = New System.Drawing.Point(792, 267)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel23.TabIndex = 0
        Me.UltraLabel23.Text = "209"
        Appearance51.TextHAlignAsString = "Left"
        Appearance51.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance51
        Me.UltraLabel22.Location = New System.Drawing.Point(790, 59)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel22.TabIndex = 0
        Me.UltraLabel22.Text = "202"
        Appearance90.TextHAlignAsString = "Left"
        Appearance90.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance90
        Me.UltraLabel9.Location = New System.Drawing.Point(14, 241)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel9.TabIndex = 0
        Me.UltraLabel9.Text = "Трошоци за суровини и други материјали"
        Appearance86.TextHAlignAsString = "Left"
        Appearance86.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance86
        Me.UltraLabel21.Location = New System.Drawing.Point(792, 241)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel21.TabIndex = 0
        Me.UltraLabel21.Text = "208"
        Appearance83.TextHAlignAsString = "Left"
        Appearance83.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance83
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 59)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel2.TabIndex = 0
        Me.UltraLabel2.Text = "Приходи од продажба"
        Appearance87.TextHAlignAsString = "Left"
        Appearance87.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance87
        Me.UltraLabel20.Location = New System.Drawing.Point(790, 33)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel20.TabIndex = 0
        Me.UltraLabel20.Text = "201"
        Appearance88.TextHAlignAsString = "Left"
        Appearance88.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance88
        Me.UltraLabel8.Location = New System.Drawing.Point(14, 215)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel8.TabIndex = 0
        Me.UltraLabel8.Text = "II. РАСХОДИ ОД РАБОТЕЊЕТО (208+209+210+211+212+213+218+219+220+221+222)"
        Appearance89.TextHAlignAsString = "Left"
        Appearance89.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance89
        Me.UltraLabel1.Location = New System.Drawing.Point(12, 33)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "I. ПРИХОДИ ОД РАБОТЕЊЕТО (202+203+206)"
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel920)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel921)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu241)
        Me.UltraTabPageControl6.Controls.Add(Me.bu241)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu240)
        Me.UltraTabPageControl6.Controls.Add(Me.bu240)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu239)
        Me.UltraTabPageControl6.Controls.Add(Me.bu239)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu234)
        Me.UltraTabPageControl6.Controls.Add(Me.bu234)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu238)
        Me.UltraTabPageControl6.Controls.Add(Me.bu238)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu233)
        Me.UltraTabPageControl6.Controls.Add(Me.bu233)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu237)
        Me.UltraTabPageControl6.Controls.Add(Me.bu237)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu232)
        Me.UltraTabPageControl6.Controls.Add(Me.bu232)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu236)
        Me.UltraTabPageControl6.Controls.Add(Me.bu236)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu231)
        Me.UltraTabPageControl6.Controls.Add(Me.bu231)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu235)
        Me.UltraTabPageControl6.Controls.Add(Me.bu235)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu230)
        Me.UltraTabPageControl6.Controls.Add(Me.bu230)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu229)
        Me.UltraTabPageControl6.Controls.Add(Me.bu229)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu228)
        Me.UltraTabPageControl6.Controls.Add(Me.bu228)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu227)
        Me.UltraTabPageControl6.Controls.Add(Me.bu227)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu226)
        Me.UltraTabPageControl6.Controls.Add(Me.bu226)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu225)
        Me.UltraTabPageControl6.Controls.Add(Me.bu225)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu224)
        Me.UltraTabPageControl6.Controls.Add(Me.bu224)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu223)
        Me.UltraTabPageControl6.Controls.Add(Me.bu223)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu222)
        Me.UltraTabPageControl6.Controls.Add(Me.bu222)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel43)
        Me.UltraTabPageControl6.Controls.Add(Me.pbu221)
        Me.UltraTabPageControl6.Controls.Add(Me.bu221)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel44)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel45)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel46)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel47)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel48)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel49)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel50)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel51)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel52)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel53)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel54)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel55)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel56)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel57)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel58)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel59)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel60)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel61)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel62)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel63)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel64)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel65)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel66)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel67)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel68)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel69)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel70)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel71)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel72)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel73)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel74)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel75)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel76)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel77)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel78)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel79)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel80)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel81)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel82)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel83)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel84)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(998, 585)
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.UltraLabel920.Appearance = Appearance91
        Me.UltraLabel920.Location = New System.Drawing.Point(834, 9)
        Me.UltraLabel920.Name = "UltraLabel920"
        Me.UltraLabel920.Size = New System.Drawing.Size(148, 20)
        Me.UltraLabel920.TabIndex = 106
        Me.UltraLabel920.Text = "ТЕКОВНА"
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Middle"
        Me.UltraLabel921.Appearance = Appearance82
        Me.UltraLabel921.Location = New System.Drawing.Point(637, 9)
        Me.UltraLabel921.Name = "UltraLabel921"
        Me.UltraLabel921.Size = New System.Drawing.Size(148, 20)
        Me.UltraLabel921.TabIndex = 105
        Me.UltraLabel921.Text = "ПРЕТХОДНА"
        Me.pbu241.Location = New System.Drawing.Point(639, 556)
        Me.pbu241.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu241.Name = "pbu241"
        Me.pbu241.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu241.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu241.Size = New System.Drawing.Size(148, 21)
        Me.pbu241.TabIndex = 20
        Me.bu241.Location = New System.Drawing.Point(836, 556)
        Me.bu241.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu241.Name = "bu241"
        Me.bu241.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu241.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu241.Size = New System.Drawing.Size(148, 21)
        Me.bu241.TabIndex = 41
        Me.pbu240.Location = New System.Drawing.Point(639, 529)
        Me.pbu240.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu240.Name = "pbu240"
        Me.pbu240.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu240.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu240.Size = New System.Drawing.Size(148, 21)
        Me.pbu240.TabIndex = 19
        Me.bu240.Location = New System.Drawing.Point(836, 529)
        Me.bu240.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu240.Name = "bu240"
        Me.bu240.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu240.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu240.Size = New System.Drawing.Size(148, 21)
        Me.bu240.TabIndex = 40
        Me.pbu239.Location = New System.Drawing.Point(639, 502)
        Me.pbu239.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu239.Name = "pbu239"
        Me.pbu239.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu239.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu239.Size = New System.Drawing.Size(148, 21)
        Me.pbu239.TabIndex = 18
        Me.bu239.Location = New System.Drawing.Point(836, 502)
        Me.bu239.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu239.Name = "bu239"
        Me.bu239.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu239.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu239.Size = New System.Drawing.Size(148, 21)
        Me.bu239.TabIndex = 39
        Me.pbu234.Location = New System.Drawing.Point(639, 372)
        Me.pbu234.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu234.Name = "pbu234"
        Me.pbu234.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu234.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu234.Size = New System.Drawing.Size(148, 21)
        Me.pbu234.TabIndex = 13
        Me.bu234.Location = New System.Drawing.Point(836, 372)
        Me.bu234.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu234.Name = "bu234"
        Me.bu234.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu234.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu234.Size = New System.Drawing.Size(148, 21)
        Me.bu234.TabIndex = 34
        Me.pbu238.Location = New System.Drawing.Point(639, 475)
        Me.pbu238.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu238.Name = "pbu238"
        Me.pbu238.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu238.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu238.Size = New System.Drawing.Size(148, 21)
        Me.pbu238.TabIndex = 17
        Me.bu238.Location = New System.Drawing.Point(836, 475)
        Me.bu238.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu238.Name = "bu238"
        Me.bu238.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu238.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu238.Size = New System.Drawing.Size(148, 21)
        Me.bu238.TabIndex = 38
        Me.pbu233.Location = New System.Drawing.Point(639, 345)
        Me.pbu233.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu233.Name = "pbu233"
        Me.pbu233.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu233.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu233.Size = New System.Drawing.Size(148, 21)
        Me.pbu233.TabIndex = 12
        Me.bu233.Location = New System.Drawing.Point(836, 345)
        Me.bu233.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu233.Name = "bu233"
        Me.bu233.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu233.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu233.Size = New System.Drawing.Size(148, 21)
        Me.bu233.TabIndex = 33
        Me.pbu237.Location = New System.Drawing.Point(639, 450)
        Me.pbu237.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu237.Name = "pbu237"
        Me.pbu237.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu237.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu237.Size = New System.Drawing.Size(148, 21)
        Me.pbu237.TabIndex = 16
        Me.bu237.Location = New System.Drawing.Point(836, 450)
        Me.bu237.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu237.Name = "bu237"
        Me.bu237.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu237.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu237.Size = New System.Drawing.Size(148, 21)
        Me.bu237.TabIndex = 37
        Me.pbu232.Location = New System.Drawing.Point(639, 320)
        Me.pbu232.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu232.Name = "pbu232"
        Me.pbu232.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu232.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu232.Size = New System.Drawing.Size(148, 21)
        Me.pbu232.TabIndex = 11
        Me.bu232.Location = New System.Drawing.Point(836, 320)
        Me.bu232.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu232.Name = "bu232"
        Me.bu232.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu232.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu232.Size = New System.Drawing.Size(148, 21)
        Me.bu232.TabIndex = 32
        Me.pbu236.Location = New System.Drawing.Point(639, 424)
        Me.pbu236.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu236.Name = "pbu236"
        Me.pbu236.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu236.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu236.Size = New System.Drawing.Size(148, 21)
        Me.pbu236.TabIndex = 15
        Me.bu236.Location = New System.Drawing.Point(836, 424)
        Me.bu236.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu236.Name = "bu236"
        Me.bu236.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu236.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu236.Size = New System.Drawing.Size(148, 21)
        Me.bu236.TabIndex = 36
        Me.pbu231.Location = New System.Drawing.Point(639, 294)
        Me.pbu231.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu231.Name = "pbu231"
        Me.pbu231.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu231.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu231.Size = New System.Drawing.Size(148, 21)
        Me.pbu231.TabIndex = 10
        Me.bu231.Location = New System.Drawing.Point(836, 294)
        Me.bu231.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu231.Name = "bu231"
        Me.bu231.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu231.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu231.Size = New System.Drawing.Size(148, 21)
        Me.bu231.TabIndex = 31
        Me.pbu235.Location = New System.Drawing.Point(639, 398)
        Me.pbu235.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu235.Name = "pbu235"
        Me.pbu235.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu235.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu235.Size = New System.Drawing.Size(148, 21)
        Me.pbu235.TabIndex = 14
        Me.bu235.Location = New System.Drawing.Point(836, 398)
        Me.bu235.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu235.Name = "bu235"
        Me.bu235.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu235.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu235.Size = New System.Drawing.Size(148, 21)
        Me.bu235.TabIndex = 35
        Me.pbu230.Location = New System.Drawing.Point(639, 268)
        Me.pbu230.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu230.Name = "pbu230"
        Me.pbu230.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu230.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu230.Size = New System.Drawing.Size(148, 21)
        Me.pbu230.TabIndex = 9
        Me.bu230.Location = New System.Drawing.Point(836, 268)
        Me.bu230.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu230.Name = "bu230"
        Me.bu230.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu230.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu230.Size = New System.Drawing.Size(148, 21)
        Me.bu230.TabIndex = 30
        Me.pbu229.Location = New System.Drawing.Point(639, 242)
        Me.pbu229.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu229.Name = "pbu229"
        Me.pbu229.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu229.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu229.Size = New System.Drawing.Size(148, 21)
        Me.pbu229.TabIndex = 8
        Me.bu229.Location = New System.Drawing.Point(836, 242)
        Me.bu229.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu229.Name = "bu229"
        Me.bu229.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu229.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu229.Size = New System.Drawing.Size(148, 21)
        Me.bu229.TabIndex = 29
        Me.pbu228.Location = New System.Drawing.Point(639, 216)
        Me.pbu228.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu228.Name = "pbu228"
        Me.pbu228.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu228.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu228.Size = New System.Drawing.Size(148, 21)
        Me.pbu228.TabIndex = 7
        Me.bu228.Location = New System.Drawing.Point(836, 216)
        Me.bu228.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu228.Name = "bu228"
        Me.bu228.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu228.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu228.Size = New System.Drawing.Size(148, 21)
        Me.bu228.TabIndex = 28
        Me.pbu227.Location = New System.Drawing.Point(639, 190)
        Me.pbu227.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu227.Name = "pbu227"
        Me.pbu227.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu227.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu227.Size = New System.Drawing.Size(148, 21)
        Me.pbu227.TabIndex = 6
        Me.bu227.Location = New System.Drawing.Point(836, 190)
        Me.bu227.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu227.Name = "bu227"
        Me.bu227.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu227.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu227.Size = New System.Drawing.Size(148, 21)
        Me.bu227.TabIndex = 27
        Me.pbu226.Location = New System.Drawing.Point(639, 164)
        Me.pbu226.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu226.Name = "pbu226"
        Me.pbu226.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu226.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu226.Size = New System.Drawing.Size(148, 21)
        Me.pbu226.TabIndex = 5
        Me.bu226.Location = New System.Drawing.Point(836, 164)
        Me.bu226.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu226.Name = "bu226"
        Me.bu226.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu226.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu226.Size = New System.Drawing.Size(148, 21)
        Me.bu226.TabIndex = 26
        Me.pbu225.Location = New System.Drawing.Point(639, 138)
        Me.pbu225.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu225.Name = "pbu225"
        Me.pbu225.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu225.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu225.Size = New System.Drawing.Size(148, 21)
        Me.pbu225.TabIndex = 4
        Me.bu225.Location = New System.Drawing.Point(836, 138)
        Me.bu225.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu225.Name = "bu225"
        Me.bu225.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu225.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu225.Size = New System.Drawing.Size(148, 21)
        Me.bu225.TabIndex = 25
        Me.pbu224.Location = New System.Drawing.Point(639, 112)
        Me.pbu224.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu224.Name = "pbu224"
        Me.pbu224.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu224.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu224.Size = New System.Drawing.Size(148, 21)
        Me.pbu224.TabIndex = 3
        Me.bu224.Location = New System.Drawing.Point(836, 112)
        Me.bu224.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu224.Name = "bu224"
        Me.bu224.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu224.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu224.Size = New System.Drawing.Size(148, 21)
        Me.bu224.TabIndex = 24
        Me.pbu223.Location = New System.Drawing.Point(639, 86)
        Me.pbu223.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu223.Name = "pbu223"
        Me.pbu223.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu223.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu223.Size = New System.Drawing.Size(148, 21)
        Me.pbu223.TabIndex = 2
        Me.bu223.Location = New System.Drawing.Point(836, 86)
        Me.bu223.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu223.Name = "bu223"
        Me.bu223.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu223.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu223.Size = New System.Drawing.Size(148, 21)
        Me.bu223.TabIndex = 23
        Me.pbu222.Location = New System.Drawing.Point(639, 60)
        Me.pbu222.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu222.Name = "pbu222"
        Me.pbu222.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu222.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu222.Size = New System.Drawing.Size(148, 21)
        Me.pbu222.TabIndex = 1
        Me.bu222.Location = New System.Drawing.Point(836, 60)
        Me.bu222.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu222.Name = "bu222"
        Me.bu222.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu222.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    End Sub
End Class
