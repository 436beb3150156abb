Partial Class Fin_Bilans_DBVP_DB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fin_Bilans_DBVP_DB))
        '
        'UltraLabel685
        '
        Me.UltraLabel685.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel685.TabIndex = 67
        Me.UltraLabel685.Text = "03"
        '
        'UltraLabel686
        '
        Me.UltraLabel686.Location = New System.Drawing.Point(14, 127)
        Me.UltraLabel686.Name = "UltraLabel686"
        Me.UltraLabel686.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel686.TabIndex = 63
        Me.UltraLabel686.Text = " 2. Исплатени надоместоци на трошоци и други лични примања од работен однос над " & _
    "утврдениот износ"
        '
        'UltraLabel687
        '
        Me.UltraLabel687.Location = New System.Drawing.Point(797, 61)
        Me.UltraLabel687.Name = "UltraLabel687"
        Me.UltraLabel687.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel687.TabIndex = 62
        Me.UltraLabel687.Text = "02"
        '
        'UltraLabel688
        '
        Me.UltraLabel688.Location = New System.Drawing.Point(14, 94)
        Me.UltraLabel688.Name = "UltraLabel688"
        Me.UltraLabel688.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel688.TabIndex = 64
        Me.UltraLabel688.Text = " 1. Расходи кои не се поврзани со вршење на дејноста на субјектот односно не се н" & _
    "епосреден услов за извршување на дејноста и не се последица од вршењето на дејно" & _
    "ста"
        '
        'UltraLabel689
        '
        Me.UltraLabel689.Location = New System.Drawing.Point(799, 31)
        Me.UltraLabel689.Name = "UltraLabel689"
        Me.UltraLabel689.Size = New System.Drawing.Size(27, 24)
        Me.UltraLabel689.TabIndex = 66
        Me.UltraLabel689.Text = "01"
        '
        'UltraLabel690
        '
        Me.UltraLabel690.Location = New System.Drawing.Point(12, 61)
        Me.UltraLabel690.Name = "UltraLabel690"
        Me.UltraLabel690.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel690.TabIndex = 65
        Me.UltraLabel690.Text = " II. Непризнаени расходи за даночни цели (збир од АОП 03 до АОП 39)"
        '
        'UltraLabel691
        '
        Me.UltraLabel691.Location = New System.Drawing.Point(14, 31)
        Me.UltraLabel691.Name = "UltraLabel691"
        Me.UltraLabel691.Size = New System.Drawing.Size(779, 24)
        Me.UltraLabel691.TabIndex = 73
        Me.UltraLabel691.Text = " I. Финансиски резултат во Биланс на успех"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.d26)
        Me.UltraTabPageControl6.Controls.Add(Me.d25)
        Me.UltraTabPageControl6.Controls.Add(Me.d24)
        Me.UltraTabPageControl6.Controls.Add(Me.d23)
        Me.UltraTabPageControl6.Controls.Add(Me.d22)
        Me.UltraTabPageControl6.Controls.Add(Me.d21)
        Me.UltraTabPageControl6.Controls.Add(Me.d20)
        Me.UltraTabPageControl6.Controls.Add(Me.d19)
        Me.UltraTabPageControl6.Controls.Add(Me.d18)
        Me.UltraTabPageControl6.Controls.Add(Me.d17)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel727)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel728)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel729)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel730)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel731)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel732)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel733)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel734)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel735)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel736)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel737)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel738)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel739)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel740)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel741)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel742)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel743)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel744)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel745)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel746)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(1002, 563)
        '
        'd26
        '
        Me.d26.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d26.Location = New System.Drawing.Point(833, 340)
        Me.d26.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.d26.Name = "d26"
        Me.d26.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d26.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d26.Size = New System.Drawing.Size(158, 24)
        Me.d26.TabIndex = 71
        '
        'd25
        '
        Me.d25.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d25.Location = New System.Drawing.Point(833, 307)
        Me.d25.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.d25.Name = "d25"
        Me.d25.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d25.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d25.Size = New System.Drawing.Size(158, 24)
        Me.d25.TabIndex = 72
        '
        'd24
        '
        Me.d24.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d24.Location = New System.Drawing.Point(833, 265)
        Me.d24.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.d24.Name = "d24"
        Me.d24.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d24.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d24.Size = New System.Drawing.Size(158, 24)
        Me.d24.TabIndex = 70
        '
        'd23
        '
        Me.d23.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d23.Location = New System.Drawing.Point(833, 232)
        Me.d23.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.d23.Name = "d23"
        Me.d23.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d23.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d23.Size = New System.Drawing.Size(158, 24)
        Me.d23.TabIndex = 68
        '
        'd22
        '
        Me.d22.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d22.Location = New System.Drawing.Point(833, 199)
        Me.d22.MaskInput = "-nnn,nnn,nnn"
        Me.d22.Name = "d22"
        Me.d22.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d22.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d22.Size = New System.Drawing.Size(158, 24)
        Me.d22.TabIndex = 69
        '
        'd21
        '
        Me.d21.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d21.Location = New System.Drawing.Point(833, 166)
        Me.d21.MaskInput = "-nnn,nnn,nnn"
        Me.d21.Name = "d21"
        Me.d21.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d21.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d21.Size = New System.Drawing.Size(158, 24)
        Me.d21.TabIndex = 76
        '
        'd20
        '
        Me.d20.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d20.Location = New System.Drawing.Point(833, 133)
        Me.d20.MaskInput = "-nnn,nnn,nnn"
        Me.d20.Name = "d20"
        Me.d20.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d20.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d20.Size = New System.Drawing.Size(158, 24)
        Me.d20.TabIndex = 77
        '
        'd19
        '
        Me.d19.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d19.Location = New System.Drawing.Point(833, 91)
        Me.d19.MaskInput = "-nnn,nnn,nnn"
        Me.d19.Name = "d19"
        Me.d19.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d19.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d19.Size = New System.Drawing.Size(158, 24)
        Me.d19.TabIndex = 75
        '
        'd18
        '
        Me.d18.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d18.Location = New System.Drawing.Point(833, 58)
        Me.d18.MaskInput = "-nnn,nnn,nnn"
        Me.d18.Name = "d18"
        Me.d18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d18.Size = New System.Drawing.Size(158, 24)
        Me.d18.TabIndex = 73
        '
        'd17
        '
        Me.d17.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d17.Location = New System.Drawing.Point(833, 25)
        Me.d17.MaskInput = "-nnn,nnn,nnn"
        Me.d17.Name = "d17"
        Me.d17.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d17.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d17.Size = New System.Drawing.Size(158, 24)
        Me.d17.TabIndex = 74
        '
        'UltraLabel727
        '
        Me.UltraLabel727.Location = New System.Drawing.Point(800, 337)
        Me.UltraLabel727.Name = "UltraLabel727"
        Me.UltraLabel727.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel727.TabIndex = 66
        Me.UltraLabel727.Text = "26"
        '
        'UltraLabel728
        '
        Me.UltraLabel728.Location = New System.Drawing.Point(15, 337)
        Me.UltraLabel728.Name = "UltraLabel728"
        Me.UltraLabel728.Size = New System.Drawing.Size(779, 35)
        Me.UltraLabel728.TabIndex = 67
        Me.UltraLabel728.Text = "24. Трошоци за нето износот на примањата по основ на деловна успешност над износо" & _
    "т на кој се пресметани придонеси согласно со закон"
        '
        'UltraLabel729
        '
        Me.UltraLabel729.Location = New System.Drawing.Point(800, 295)
        Me.UltraLabel729.Name = "UltraLabel729"
        Me.UltraLabel729.Size = New System.Drawing.Size(27, 36)
        Me.UltraLabel729.TabIndex = 62
        Me.UltraLabel729.Text = "25"
        '
        'UltraLabel730
        '
        Me.UltraLabel730.Location = New System.Drawing.Point(15, 295)
        Me.UltraLabel730.Name = "UltraLabel730"
        Me.UltraLabel730.Size = New System.Drawing.Size(779, 36)
        Me.UltraLabel730.TabIndex = 63
        Me.UltraLabel730.Text = "23. Траен отпис на ненаплатени побарувања"
        '
        'UltraLabel731
        '
        Me.UltraLabel731.Location = New System.Drawing.Point(800, 262)
        Me.UltraLabel731.Name = "UltraLabel731"
        Me.UltraLabel731.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel731.TabIndex = 64
        Me.UltraLabel731.Text = "24"
        '
        'UltraLabel732
        '
        Me.UltraLabel732.Location = New System.Drawing.Point(15, 262)
        Me.UltraLabel732.Name = "UltraLabel732"
        Me.UltraLabel732.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel732.TabIndex = 65
        Me.UltraLabel732.Text = "22. Трошоци на кало, растур, крш и расипување "
        '
        'UltraLabel733
        '
        Me.UltraLabel733.Location = New System.Drawing.Point(800, 229)
        Me.UltraLabel733.Name = "UltraLabel733"
        Me.UltraLabel733.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel733.TabIndex = 53
        Me.UltraLabel733.Text = "23"
        '
        'UltraLabel734
        '
        Me.UltraLabel734.Location = New System.Drawing.Point(15, 229)
        Me.UltraLabel734.Name = "UltraLabel734"
        Me.UltraLabel734.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel734.TabIndex = 52
        Me.UltraLabel734.Text = "21. Трошоци за стипендии"
        '
        'UltraLabel735
        '
        Me.UltraLabel735.Location = New System.Drawing.Point(800, 196)
        Me.UltraLabel735.Name = "UltraLabel735"
        Me.UltraLabel735.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel735.TabIndex = 54
        Me.UltraLabel735.Text = "22"
        '
        'UltraLabel736
        '
        Me.UltraLabel736.Location = New System.Drawing.Point(15, 196)
        Me.UltraLabel736.Name = "UltraLabel736"
        Me.UltraLabel736.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel736.TabIndex = 55
        Me.UltraLabel736.Text = "20. Парични и даночни казни, пенали и казнени камати за ненавремена уплата на јав" & _
    "ни давачки и на трошоци за присилна наплата"
        '
        'UltraLabel737
        '
        Me.UltraLabel737.Location = New System.Drawing.Point(800, 163)
        Me.UltraLabel737.Name = "UltraLabel737"
        Me.UltraLabel737.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel737.TabIndex = 49
        Me.UltraLabel737.Text = "21"
        '
        'UltraLabel738
        '
        Me.UltraLabel738.Location = New System.Drawing.Point(15, 163)
        Me.UltraLabel738.Name = "UltraLabel738"
        Me.UltraLabel738.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel738.TabIndex = 48
        Me.UltraLabel738.Text = "19. Даноци по задршка (одбивка) исплатени во име на трети лица кои се на товар на " & _
    "трошоците на даночниот обврзник"
        '
        'UltraLabel739
        '
        Me.UltraLabel739.Location = New System.Drawing.Point(800, 121)
        Me.UltraLabel739.Name = "UltraLabel739"
        Me.UltraLabel739.Size = New System.Drawing.Size(27, 36)
        Me.UltraLabel739.TabIndex = 51
        Me.UltraLabel739.Text = "20"
        '
        'UltraLabel740
        '
        Me.UltraLabel740.Location = New System.Drawing.Point(15, 121)
        Me.UltraLabel740.Name = "UltraLabel740"
        Me.UltraLabel740.Size = New System.Drawing.Size(779, 36)
        Me.UltraLabel740.TabIndex = 50
        Me.UltraLabel740.Text = "18. Осигурителни премии кои ги плаќа работодавачот во корист на членови на органит" & _
    "е на управување и на вработени"
        '
        'UltraLabel741
        '
        Me.UltraLabel741.Location = New System.Drawing.Point(800, 88)
        Me.UltraLabel741.Name = "UltraLabel741"
        Me.UltraLabel741.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel741.TabIndex = 59
        Me.UltraLabel741.Text = "19"
        '
        'UltraLabel742
        '
        Me.UltraLabel742.Location = New System.Drawing.Point(15, 88)
        Me.UltraLabel742.Name = "UltraLabel742"
        Me.UltraLabel742.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel742.TabIndex = 58
        Me.UltraLabel742.Text = "17. Трошоци по основ на камата по кредити кои не се користат за вршење на дејност" & _
    "а на обврзнико"
        '
        'UltraLabel743
        '
        Me.UltraLabel743.Location = New System.Drawing.Point(800, 55)
        Me.UltraLabel743.Name = "UltraLabel743"
        Me.UltraLabel743.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel743.TabIndex = 61
        Me.UltraLabel743.Text = "18"
        '
        'UltraLabel744
        '
        Me.UltraLabel744.Location = New System.Drawing.Point(15, 55)
        Me.UltraLabel744.Name = "UltraLabel744"
        Me.UltraLabel744.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel744.TabIndex = 60
        Me.UltraLabel744.Text = "16. Трошоци за донации во спортот согласно со членот 30-а од ЗД"
        '
        'UltraLabel745
        '
        Me.UltraLabel745.Location = New System.Drawing.Point(800, 22)
        Me.UltraLabel745.Name = "UltraLabel745"
        Me.UltraLabel745.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel745.TabIndex = 57
        Me.UltraLabel745.Text = "17"
        '
        'UltraLabel746
        '
        Me.UltraLabel746.Location = New System.Drawing.Point(15, 22)
        Me.UltraLabel746.Name = "UltraLabel746"
        Me.UltraLabel746.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel746.TabIndex = 56
        Me.UltraLabel746.Text = "15. Трошоци за спонзорства направени во согласност со Законот за донации и спонзор" & _
    "ства во јавните дејности, над 3% од вкупниот приход остварен во годината"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.d37)
        Me.UltraTabPageControl4.Controls.Add(Me.d36)
        Me.UltraTabPageControl4.Controls.Add(Me.d35)
        Me.UltraTabPageControl4.Controls.Add(Me.d34)
        Me.UltraTabPageControl4.Controls.Add(Me.d33)
        Me.UltraTabPageControl4.Controls.Add(Me.d32)
        Me.UltraTabPageControl4.Controls.Add(Me.d31)
        Me.UltraTabPageControl4.Controls.Add(Me.d30)
        Me.UltraTabPageControl4.Controls.Add(Me.d29)
        Me.UltraTabPageControl4.Controls.Add(Me.d28)
        Me.UltraTabPageControl4.Controls.Add(Me.d27)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel692)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel693)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel694)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel695)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel696)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel697)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel698)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel699)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel700)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel701)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel702)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel703)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel704)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel705)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel706)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel707)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel708)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel709)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel710)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel711)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel712)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel713)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(1002, 563)
        '
        'd37
        '
        Me.d37.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d37.Location = New System.Drawing.Point(832, 485)
        Me.d37.MaskInput = "-nnn,nnn,nnn"
        Me.d37.Name = "d37"
        Me.d37.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d37.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d37.Size = New System.Drawing.Size(158, 24)
        Me.d37.TabIndex = 77
        '
        'd36
        '
        Me.d36.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d36.Location = New System.Drawing.Point(832, 452)
        Me.d36.MaskInput = "-nnn,nnn,nnn"
        Me.d36.Name = "d36"
        Me.d36.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d36.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d36.Size = New System.Drawing.Size(158, 24)
        Me.d36.TabIndex = 78
        '
        'd35
        '
        Me.d35.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d35.Location = New System.Drawing.Point(832, 419)
        Me.d35.MaskInput = "-nnn,nnn,nnn"
        Me.d35.Name = "d35"
        Me.d35.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d35.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d35.Size = New System.Drawing.Size(158, 24)
        Me.d35.TabIndex = 76
        '
        'd34
        '
        Me.d34.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d34.Location = New System.Drawing.Point(832, 386)
        Me.d34.MaskInput = "-nnn,nnn,nnn"
        Me.d34.Name = "d34"
        Me.d34.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d34.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d34.Size = New System.Drawing.Size(158, 24)
        Me.d34.TabIndex = 74
        '
        'd33
        '
        Me.d33.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d33.Location = New System.Drawing.Point(832, 320)
        Me.d33.MaskInput = "-nnn,nnn,nnn"
        Me.d33.Name = "d33"
        Me.d33.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d33.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d33.Size = New System.Drawing.Size(158, 24)
        Me.d33.TabIndex = 75
        '
        'd32
        '
        Me.d32.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d32.Location = New System.Drawing.Point(832, 238)
        Me.d32.MaskInput = "-nnn,nnn,nnn"
        Me.d32.Name = "d32"
        Me.d32.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d32.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d32.Size = New System.Drawing.Size(158, 24)
        Me.d32.TabIndex = 79
        '
        'd31
        '
        Me.d31.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d31.Location = New System.Drawing.Point(832, 172)
        Me.d31.MaskInput = "-nnn,nnn,nnn"
        Me.d31.Name = "d31"
        Me.d31.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d31.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d31.Size = New System.Drawing.Size(158, 24)
        Me.d31.TabIndex = 83
        '
        'd30
        '
        Me.d30.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d30.Location = New System.Drawing.Point(832, 139)
        Me.d30.MaskInput = "-nnn,nnn,nnn"
        Me.d30.Name = "d30"
        Me.d30.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d30.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d30.Size = New System.Drawing.Size(158, 24)
        Me.d30.TabIndex = 84
        '
        'd29
        '
        Me.d29.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d29.Location = New System.Drawing.Point(832, 103)
        Me.d29.MaskInput = "-nnn,nnn,nnn"
        Me.d29.Name = "d29"
        Me.d29.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d29.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d29.Size = New System.Drawing.Size(158, 24)
        Me.d29.TabIndex = 82
        '
        'd28
        '
        Me.d28.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d28.Location = New System.Drawing.Point(832, 73)
        Me.d28.MaskInput = "-nnn,nnn,nnn"
        Me.d28.Name = "d28"
        Me.d28.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d28.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d28.Size = New System.Drawing.Size(158, 24)
        Me.d28.TabIndex = 80
        '
        'd27
        '
        Me.d27.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d27.Location = New System.Drawing.Point(832, 40)
        Me.d27.MaskInput = "-nnn,nnn,nnn"
        Me.d27.Name = "d27"
        Me.d27.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d27.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d27.Size = New System.Drawing.Size(158, 24)
        Me.d27.TabIndex = 81
        '
        'UltraLabel692
        '
        Me.UltraLabel692.Location = New System.Drawing.Point(799, 485)
        Me.UltraLabel692.Name = "UltraLabel692"
        Me.UltraLabel692.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel692.TabIndex = 68
        Me.UltraLabel692.Text = "37"
        '
        'UltraLabel693
        '
        Me.UltraLabel693.Location = New System.Drawing.Point(14, 482)
        Me.UltraLabel693.Name = "UltraLabel693"
        Me.UltraLabel693.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel693.TabIndex = 69
        Me.UltraLabel693.Text = "35, Износ на затезни камати кои произлегуваат од односите со поврзано лице"
        '
        'UltraLabel694
        '
        Me.UltraLabel694.Location = New System.Drawing.Point(799, 452)
        Me.UltraLabel694.Name = "UltraLabel694"
        Me.UltraLabel694.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel694.TabIndex = 64
        Me.UltraLabel694.Text = "36"
        '
        'UltraLabel695
        '
        Me.UltraLabel695.Location = New System.Drawing.Point(14, 449)
        Me.UltraLabel695.Name = "UltraLabel695"
        Me.UltraLabel695.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel695.TabIndex = 65
        Me.UltraLabel695.Text = "34, Износ на дел од камати по заеми кои се добиени од поврзано лице, кој го надми" & _
    "нува износот кој би се остварил доколку се работи за неповрзани лица"
        '
        'UltraLabel696
        '
        Me.UltraLabel696.Location = New System.Drawing.Point(797, 419)
        Me.UltraLabel696.Name = "UltraLabel696"
        Me.UltraLabel696.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel696.TabIndex = 67
        Me.UltraLabel696.Text = "35"
        '
        'UltraLabel697
        '
        Me.UltraLabel697.Location = New System.Drawing.Point(12, 416)
        Me.UltraLabel697.Name = "UltraLabel697"
        Me.UltraLabel697.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel697.TabIndex = 66
        Me.UltraLabel697.Text = resources.GetString("UltraLabel697.Text")
        '
        'UltraLabel698
        '
        Me.UltraLabel698.Location = New System.Drawing.Point(797, 386)
        Me.UltraLabel698.Name = "UltraLabel698"
        Me.UltraLabel698.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel698.TabIndex = 72
        Me.UltraLabel698.Text = "34"
        '
        'UltraLabel699
        '
        Me.UltraLabel699.Location = New System.Drawing.Point(12, 383)
        Me.UltraLabel699.Name = "UltraLabel699"
        Me.UltraLabel699.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel699.TabIndex = 73
        Me.UltraLabel699.Text = resources.GetString("UltraLabel699.Text")
        '
        'UltraLabel700
        '
        Me.UltraLabel700.Location = New System.Drawing.Point(799, 304)
        Me.UltraLabel700.Name = "UltraLabel700"
        Me.UltraLabel700.Size = New System.Drawing.Size(27, 43)
        Me.UltraLabel700.TabIndex = 70
        Me.UltraLabel700.Text = "33"
        '
        'UltraLabel701
        '
        Me.UltraLabel701.Location = New System.Drawing.Point(14, 301)
        Me.UltraLabel701.Name = "UltraLabel701"
        Me.UltraLabel701.Size = New System.Drawing.Size(779, 43)
        Me.UltraLabel701.TabIndex = 71
        Me.UltraLabel701.Text = "31, Износ на ненаплатени побарувања од заем"
        '
        'UltraLabel702
        '
        Me.UltraLabel702.Location = New System.Drawing.Point(799, 238)
        Me.UltraLabel702.Name = "UltraLabel702"
        Me.UltraLabel702.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel702.TabIndex = 57
        Me.UltraLabel702.Text = "32"
        '
        'UltraLabel703
        '
        Me.UltraLabel703.Location = New System.Drawing.Point(14, 235)
        Me.UltraLabel703.Name = "UltraLabel703"
        Me.UltraLabel703.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel703.TabIndex = 56
        Me.UltraLabel703.Text = "30 Трошоци за исправка на вредноста на ненаплатени побарувања"
        '
        'UltraLabel704
        '
        Me.UltraLabel704.Location = New System.Drawing.Point(799, 172)
        Me.UltraLabel704.Name = "UltraLabel704"
        Me.UltraLabel704.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel704.TabIndex = 52
        Me.UltraLabel704.Text = "31"
        '
        'UltraLabel705
        '
        Me.UltraLabel705.Location = New System.Drawing.Point(799, 139)
        Me.UltraLabel705.Name = "UltraLabel705"
        Me.UltraLabel705.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel705.TabIndex = 54
        Me.UltraLabel705.Text = "30"
        '
        'UltraLabel706
        '
        Me.UltraLabel706.Location = New System.Drawing.Point(14, 169)
        Me.UltraLabel706.Name = "UltraLabel706"
        Me.UltraLabel706.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel706.TabIndex = 53
        Me.UltraLabel706.Text = "29. Преостаната сегашна вредност на основните средства кои не се користат, а се а" & _
    "мортизираат во целост за кои не е издадена согласност од Управата за јавни прихо" & _
    "ди"
        '
        'UltraLabel707
        '
        Me.UltraLabel707.Location = New System.Drawing.Point(799, 106)
        Me.UltraLabel707.Name = "UltraLabel707"
        Me.UltraLabel707.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel707.TabIndex = 60
        Me.UltraLabel707.Text = "29"
        '
        'UltraLabel708
        '
        Me.UltraLabel708.Location = New System.Drawing.Point(14, 136)
        Me.UltraLabel708.Name = "UltraLabel708"
        Me.UltraLabel708.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel708.TabIndex = 55
        Me.UltraLabel708.Text = resources.GetString("UltraLabel708.Text")
        '
        'UltraLabel709
        '
        Me.UltraLabel709.Location = New System.Drawing.Point(799, 73)
        Me.UltraLabel709.Name = "UltraLabel709"
        Me.UltraLabel709.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel709.TabIndex = 63
        Me.UltraLabel709.Text = "28"
        '
        'UltraLabel710
        '
        Me.UltraLabel710.Location = New System.Drawing.Point(14, 103)
        Me.UltraLabel710.Name = "UltraLabel710"
        Me.UltraLabel710.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel710.TabIndex = 61
        Me.UltraLabel710.Text = "27. Трошоци за амортизација на ревалоризираната вредност на материјални и нематери" & _
    "јални средства"
        '
        'UltraLabel711
        '
        Me.UltraLabel711.Location = New System.Drawing.Point(799, 40)
        Me.UltraLabel711.Name = "UltraLabel711"
        Me.UltraLabel711.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel711.TabIndex = 59
        Me.UltraLabel711.Text = "27"
        '
        'UltraLabel712
        '
        Me.UltraLabel712.Location = New System.Drawing.Point(14, 70)
        Me.UltraLabel712.Name = "UltraLabel712"
        Me.UltraLabel712.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel712.TabIndex = 62
        Me.UltraLabel712.Text = "26. Трошоци за практична обука на ученици и практична настава на студенти во висин" & _
    "а над 8.000 денари месечно"
        '
        'UltraLabel713
        '
        Me.UltraLabel713.Location = New System.Drawing.Point(14, 37)
        Me.UltraLabel713.Name = "UltraLabel713"
        Me.UltraLabel713.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel713.TabIndex = 58
        Me.UltraLabel713.Text = "25. Трошоци за практикантска работа над износите пропишани во Законот за практика" & _
    "нство"
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.d54)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel903)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel904)
        Me.UltraTabPageControl5.Controls.Add(Me.d53)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel905)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel906)
        Me.UltraTabPageControl5.Controls.Add(Me.d52)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel907)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel908)
        Me.UltraTabPageControl5.Controls.Add(Me.d51)
        Me.UltraTabPageControl5.Controls.Add(Me.d50)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel909)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel910)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel911)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel912)
        Me.UltraTabPageControl5.Controls.Add(Me.d49)
        Me.UltraTabPageControl5.Controls.Add(Me.d48)
        Me.UltraTabPageControl5.Controls.Add(Me.d47)
        Me.UltraTabPageControl5.Controls.Add(Me.d46)
        Me.UltraTabPageControl5.Controls.Add(Me.d45)
        Me.UltraTabPageControl5.Controls.Add(Me.d44)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel714)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel715)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel716)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel717)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel718)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel719)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel720)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel721)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel722)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel723)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel724)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel725)
        Me.UltraTabPageControl5.Controls.Add(Me.d43)
        Me.UltraTabPageControl5.Controls.Add(Me.d42)
    End Sub

End Class
