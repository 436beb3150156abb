Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim Appearance543 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance544 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance545 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance546 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance547 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance548 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance549 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance550 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance551 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance552 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance553 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance554 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance555 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance556 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance557 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance558 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance559 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance560 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance561 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance562 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance563 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance564 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance565 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance566 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance567 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance649 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance650 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance651 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance652 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance653 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance654 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance655 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance656 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance657 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraLabel392.Name = "UltraLabel392"
        Me.UltraLabel392.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel392.TabIndex = 208
        Me.UltraLabel392.Text = "086"
        Appearance543.TextHAlignAsString = "Left"
        Appearance543.TextVAlignAsString = "Middle"
        Me.UltraLabel393.Appearance = Appearance543
        Me.UltraLabel393.Location = New System.Drawing.Point(17, 243)
        Me.UltraLabel393.Name = "UltraLabel393"
        Me.UltraLabel393.Size = New System.Drawing.Size(606, 20)
        Me.UltraLabel393.TabIndex = 207
        Me.UltraLabel393.Text = " Останати долгорочни обврски"
        Appearance544.TextHAlignAsString = "Left"
        Appearance544.TextVAlignAsString = "Middle"
        Me.UltraLabel394.Appearance = Appearance544
        Me.UltraLabel394.Location = New System.Drawing.Point(791, 243)
        Me.UltraLabel394.Name = "UltraLabel394"
        Me.UltraLabel394.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel394.TabIndex = 210
        Me.UltraLabel394.Text = "093"
        Appearance545.TextHAlignAsString = "Left"
        Appearance545.TextVAlignAsString = "Middle"
        Me.UltraLabel395.Appearance = Appearance545
        Me.UltraLabel395.Location = New System.Drawing.Point(15, 61)
        Me.UltraLabel395.Name = "UltraLabel395"
        Me.UltraLabel395.Size = New System.Drawing.Size(606, 20)
        Me.UltraLabel395.TabIndex = 213
        Me.UltraLabel395.Text = " Обврски спрема поврзани друштва "
        Appearance546.TextHAlignAsString = "Left"
        Appearance546.TextVAlignAsString = "Middle"
        Me.UltraLabel396.Appearance = Appearance546
        Me.UltraLabel396.Location = New System.Drawing.Point(789, 35)
        Me.UltraLabel396.Name = "UltraLabel396"
        Me.UltraLabel396.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel396.TabIndex = 212
        Me.UltraLabel396.Text = "085"
        Appearance547.TextHAlignAsString = "Left"
        Appearance547.TextVAlignAsString = "Middle"
        Me.UltraLabel397.Appearance = Appearance547
        Me.UltraLabel397.Location = New System.Drawing.Point(17, 217)
        Me.UltraLabel397.Name = "UltraLabel397"
        Me.UltraLabel397.Size = New System.Drawing.Size(606, 20)
        Me.UltraLabel397.TabIndex = 211
        Me.UltraLabel397.Text = " Останати финансиски обврски"
        Appearance548.TextHAlignAsString = "Left"
        Appearance548.TextVAlignAsString = "Middle"
        Me.UltraLabel398.Appearance = Appearance548
        Me.UltraLabel398.Location = New System.Drawing.Point(15, 35)
        Me.UltraLabel398.Name = "UltraLabel398"
        Me.UltraLabel398.Size = New System.Drawing.Size(606, 20)
        Me.UltraLabel398.TabIndex = 201
        Me.UltraLabel398.Text = "  II. ДОЛГОРОЧНИ ОБВРСКИ (од 086 до 093)"
        '
        'UltraTabPageControl20
        '
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel924)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel925)
        Me.UltraTabPageControl20.Controls.Add(Me.razlika)
        Me.UltraTabPageControl20.Controls.Add(Me.Pasiva)
        Me.UltraTabPageControl20.Controls.Add(Me.Aktiva)
        Me.UltraTabPageControl20.Controls.Add(Me.pbs112)
        Me.UltraTabPageControl20.Controls.Add(Me.bs112)
        Me.UltraTabPageControl20.Controls.Add(Me.pbs111)
        Me.UltraTabPageControl20.Controls.Add(Me.bs111)
        Me.UltraTabPageControl20.Controls.Add(Me.pbs110)
        Me.UltraTabPageControl20.Controls.Add(Me.bs110)
        Me.UltraTabPageControl20.Controls.Add(Me.pbs109)
        Me.UltraTabPageControl20.Controls.Add(Me.bs109)
        Me.UltraTabPageControl20.Controls.Add(Me.pbs108)
        Me.UltraTabPageControl20.Controls.Add(Me.bs108)
        Me.UltraTabPageControl20.Controls.Add(Me.pbs107)
        Me.UltraTabPageControl20.Controls.Add(Me.bs107)
        Me.UltraTabPageControl20.Controls.Add(Me.pbs106)
        Me.UltraTabPageControl20.Controls.Add(Me.bs106)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel777)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel776)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel775)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel613)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel618)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel619)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel624)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel625)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel630)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel631)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel632)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel635)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel636)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel638)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel641)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel642)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel644)
        Me.UltraTabPageControl20.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl20.Name = "UltraTabPageControl20"
        Me.UltraTabPageControl20.Size = New System.Drawing.Size(998, 585)
        '
        'UltraLabel924
        '
        Appearance549.TextHAlignAsString = "Center"
        Appearance549.TextVAlignAsString = "Middle"
        Me.UltraLabel924.Appearance = Appearance549
        Me.UltraLabel924.Location = New System.Drawing.Point(833, 8)
        Me.UltraLabel924.Name = "UltraLabel924"
        Me.UltraLabel924.Size = New System.Drawing.Size(148, 20)
        Me.UltraLabel924.TabIndex = 287
        Me.UltraLabel924.Text = "ТЕКОВНА"
        '
        'UltraLabel925
        '
        Appearance550.TextHAlignAsString = "Center"
        Appearance550.TextVAlignAsString = "Middle"
        Me.UltraLabel925.Appearance = Appearance550
        Me.UltraLabel925.Location = New System.Drawing.Point(636, 8)
        Me.UltraLabel925.Name = "UltraLabel925"
        Me.UltraLabel925.Size = New System.Drawing.Size(148, 20)
        Me.UltraLabel925.TabIndex = 286
        Me.UltraLabel925.Text = "ПРЕТХОДНА"
        '
        'razlika
        '
        Me.razlika.Location = New System.Drawing.Point(493, 417)
        Me.razlika.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.razlika.Name = "razlika"
        Me.razlika.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.razlika.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.razlika.Size = New System.Drawing.Size(152, 21)
        Me.razlika.TabIndex = 16
        '
        'Pasiva
        '
        Me.Pasiva.Location = New System.Drawing.Point(493, 390)
        Me.Pasiva.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.Pasiva.Name = "Pasiva"
        Me.Pasiva.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.Pasiva.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Pasiva.Size = New System.Drawing.Size(152, 21)
        Me.Pasiva.TabIndex = 15
        '
        'Aktiva
        '
        Me.Aktiva.Location = New System.Drawing.Point(493, 363)
        Me.Aktiva.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.Aktiva.Name = "Aktiva"
        Me.Aktiva.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.Aktiva.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Aktiva.Size = New System.Drawing.Size(152, 21)
        Me.Aktiva.TabIndex = 14
        '
        'pbs112
        '
        Me.pbs112.Location = New System.Drawing.Point(632, 188)
        Me.pbs112.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs112.Name = "pbs112"
        Me.pbs112.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs112.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs112.Size = New System.Drawing.Size(152, 21)
        Me.pbs112.TabIndex = 6
        '
        'bs112
        '
        Me.bs112.Location = New System.Drawing.Point(833, 189)
        Me.bs112.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs112.Name = "bs112"
        Me.bs112.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs112.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs112.Size = New System.Drawing.Size(152, 21)
        Me.bs112.TabIndex = 13
        '
        'pbs111
        '
        Me.pbs111.Location = New System.Drawing.Point(632, 162)
        Me.pbs111.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs111.Name = "pbs111"
        Me.pbs111.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs111.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs111.Size = New System.Drawing.Size(152, 21)
        Me.pbs111.TabIndex = 5
        '
        'bs111
        '
        Me.bs111.Location = New System.Drawing.Point(833, 163)
        Me.bs111.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs111.Name = "bs111"
        Me.bs111.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs111.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs111.Size = New System.Drawing.Size(152, 21)
        Me.bs111.TabIndex = 12
        '
        'pbs110
        '
        Me.pbs110.Location = New System.Drawing.Point(632, 136)
        Me.pbs110.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs110.Name = "pbs110"
        Me.pbs110.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs110.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs110.Size = New System.Drawing.Size(152, 21)
        Me.pbs110.TabIndex = 4
        '
        'bs110
        '
        Me.bs110.Location = New System.Drawing.Point(833, 137)
        Me.bs110.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs110.Name = "bs110"
        Me.bs110.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs110.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs110.Size = New System.Drawing.Size(152, 21)
        Me.bs110.TabIndex = 11
        '
        'pbs109
        '
        Me.pbs109.Location = New System.Drawing.Point(632, 110)
        Me.pbs109.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs109.Name = "pbs109"
        Me.pbs109.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs109.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs109.Size = New System.Drawing.Size(152, 21)
        Me.pbs109.TabIndex = 3
        '
        'bs109
        '
        Me.bs109.Location = New System.Drawing.Point(833, 111)
        Me.bs109.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs109.Name = "bs109"
        Me.bs109.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs109.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs109.Size = New System.Drawing.Size(152, 21)
        Me.bs109.TabIndex = 10
        '
        'pbs108
        '
        Me.pbs108.Location = New System.Drawing.Point(632, 84)
        Me.pbs108.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs108.Name = "pbs108"
        Me.pbs108.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs108.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs108.Size = New System.Drawing.Size(152, 21)
        Me.pbs108.TabIndex = 2
        '
        'bs108
        '
        Me.bs108.Location = New System.Drawing.Point(833, 85)
        Me.bs108.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs108.Name = "bs108"
        Me.bs108.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs108.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs108.Size = New System.Drawing.Size(152, 21)
        Me.bs108.TabIndex = 9
        '
        'pbs107
        '
        Me.pbs107.Location = New System.Drawing.Point(632, 58)
        Me.pbs107.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs107.Name = "pbs107"
        Me.pbs107.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs107.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs107.Size = New System.Drawing.Size(152, 21)
        Me.pbs107.TabIndex = 1
        '
        'bs107
        '
        Me.bs107.Location = New System.Drawing.Point(833, 59)
        Me.bs107.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs107.Name = "bs107"
        Me.bs107.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs107.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs107.Size = New System.Drawing.Size(152, 21)
        Me.bs107.TabIndex = 8
        '
        'pbs106
        '
        Me.pbs106.Location = New System.Drawing.Point(632, 33)
        Me.pbs106.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs106.Name = "pbs106"
        Me.pbs106.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs106.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs106.Size = New System.Drawing.Size(152, 21)
        Me.pbs106.TabIndex = 0
        '
        'bs106
        '
        Me.bs106.Location = New System.Drawing.Point(833, 34)
        Me.bs106.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs106.Name = "bs106"
        Me.bs106.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs106.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs106.Size = New System.Drawing.Size(152, 21)
        Me.bs106.TabIndex = 7
        '
        'UltraLabel777
        '
        Appearance551.TextHAlignAsString = "Right"
        Appearance551.TextVAlignAsString = "Middle"
        Me.UltraLabel777.Appearance = Appearance551
        Me.UltraLabel777.Location = New System.Drawing.Point(327, 417)
        Me.UltraLabel777.Name = "UltraLabel777"
        Me.UltraLabel777.Size = New System.Drawing.Size(160, 21)
        Me.UltraLabel777.TabIndex = 285
        Me.UltraLabel777.Text = "РАЗЛИКА :"
        '
        'UltraLabel776
        '
        Appearance552.TextHAlignAsString = "Right"
        Appearance552.TextVAlignAsString = "Middle"
        Me.UltraLabel776.Appearance = Appearance552
        Me.UltraLabel776.Location = New System.Drawing.Point(327, 390)
        Me.UltraLabel776.Name = "UltraLabel776"
        Me.UltraLabel776.Size = New System.Drawing.Size(160, 21)
        Me.UltraLabel776.TabIndex = 285
        Me.UltraLabel776.Text = "ПАСИВА :"
        '
        'UltraLabel775
        '
        Appearance553.TextHAlignAsString = "Right"
        Appearance553.TextVAlignAsString = "Middle"
        Me.UltraLabel775.Appearance = Appearance553
        Me.UltraLabel775.Location = New System.Drawing.Point(327, 363)
        Me.UltraLabel775.Name = "UltraLabel775"
        Me.UltraLabel775.Size = New System.Drawing.Size(160, 21)
        Me.UltraLabel775.TabIndex = 285
        Me.UltraLabel775.Text = "АКТИВА :"
        '
        'UltraLabel613
        '
        Appearance554.TextHAlignAsString = "Left"
        Appearance554.TextVAlignAsString = "Middle"
        Me.UltraLabel613.Appearance = Appearance554
        Me.UltraLabel613.Location = New System.Drawing.Point(16, 190)
        Me.UltraLabel613.Name = "UltraLabel613"
        Me.UltraLabel613.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel613.TabIndex = 285
        Me.UltraLabel613.Text = " В.ВОНБИЛАНСНА ЕВИДЕНЦИЈА –ПАСИВА"
        '
        'UltraLabel618
        '
        Appearance555.TextHAlignAsString = "Left"
        Appearance555.TextVAlignAsString = "Middle"
        Me.UltraLabel618.Appearance = Appearance555
        Me.UltraLabel618.Location = New System.Drawing.Point(790, 190)
        Me.UltraLabel618.Name = "UltraLabel618"
        Me.UltraLabel618.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel618.TabIndex = 267
        Me.UltraLabel618.Text = "112"
        '
        'UltraLabel619
        '
        Appearance556.TextHAlignAsString = "Left"
        Appearance556.TextVAlignAsString = "Middle"
        Me.UltraLabel619.Appearance = Appearance556
        Me.UltraLabel619.Location = New System.Drawing.Point(16, 164)
        Me.UltraLabel619.Name = "UltraLabel619"
        Me.UltraLabel619.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel619.TabIndex = 266
        Me.UltraLabel619.Text = " ВКУПНА ПАСИВА:    ГЛАВНИНА И РЕЗЕРВИ  И ОБВРСКИ   (065+081+094+109+110)"
        '
        'UltraLabel624
        '
        Appearance557.TextHAlignAsString = "Left"
        Appearance557.TextVAlignAsString = "Middle"
        Me.UltraLabel624.Appearance = Appearance557
        Me.UltraLabel624.Location = New System.Drawing.Point(790, 164)
        Me.UltraLabel624.Name = "UltraLabel624"
        Me.UltraLabel624.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel624.TabIndex = 257
        Me.UltraLabel624.Text = "111"
        '
        'UltraLabel625
        '
        Appearance558.TextHAlignAsString = "Left"
        Appearance558.TextVAlignAsString = "Middle"
        Me.UltraLabel625.Appearance = Appearance558
        Me.UltraLabel625.Location = New System.Drawing.Point(16, 138)
        Me.UltraLabel625.Name = "UltraLabel625"
        Me.UltraLabel625.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel625.TabIndex = 260
        Me.UltraLabel625.Text = " VI. ОБВРСКИ ПО ОСНОВ НА НЕТЕКОВНИ    СРЕДСТВА (ИЛИ ГРУПИ ЗА ОТУЃУВАЊЕ)   КОИ " & _
            "СЕ ЧУВААТ ЗА ПРОДАЖБА И ПРЕКИНАТИ  "
        '
        'UltraLabel630
        '
        Appearance559.TextHAlignAsString = "Left"
        Appearance559.TextVAlignAsString = "Middle"
        Me.UltraLabel630.Appearance = Appearance559
        Me.UltraLabel630.Location = New System.Drawing.Point(790, 137)
        Me.UltraLabel630.Name = "UltraLabel630"
        Me.UltraLabel630.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel630.TabIndex = 279
        Me.UltraLabel630.Text = "110"
        '
        'UltraLabel631
        '
        Appearance560.TextHAlignAsString = "Left"
        Appearance560.TextVAlignAsString = "Middle"
        Me.UltraLabel631.Appearance = Appearance560
        Me.UltraLabel631.Location = New System.Drawing.Point(790, 112)
        Me.UltraLabel631.Name = "UltraLabel631"
        Me.UltraLabel631.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel631.TabIndex = 278
        Me.UltraLabel631.Text = "109"
        '
        'UltraLabel632
        '
        Appearance561.TextHAlignAsString = "Left"
        Appearance561.TextVAlignAsString = "Middle"
        Me.UltraLabel632.Appearance = Appearance561
        Me.UltraLabel632.Location = New System.Drawing.Point(16, 112)
        Me.UltraLabel632.Name = "UltraLabel632"
        Me.UltraLabel632.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel632.TabIndex = 281
        Me.UltraLabel632.Text = " V. ОДЛОЖЕНО ПЛАЌАЊЕ НА ТРОШОЦИ И ПРИХОДИ НА ИДНИТЕ ПЕРИОДИ (ПВР)"
        '
        'UltraLabel635
        '
        Appearance562.TextHAlignAsString = "Left"
        Appearance562.TextVAlignAsString = "Middle"
        Me.UltraLabel635.Appearance = Appearance562
        Me.UltraLabel635.Location = New System.Drawing.Point(790, 86)
        Me.UltraLabel635.Name = "UltraLabel635"
        Me.UltraLabel635.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel635.TabIndex = 282
        Me.UltraLabel635.Text = "108"
        '
        'UltraLabel636
        '
        Appearance563.TextHAlignAsString = "Left"
        Appearance563.TextVAlignAsString = "Middle"
        Me.UltraLabel636.Appearance = Appearance563
        Me.UltraLabel636.Location = New System.Drawing.Point(16, 86)
        Me.UltraLabel636.Name = "UltraLabel636"
        Me.UltraLabel636.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel636.TabIndex = 277
        Me.UltraLabel636.Text = " Останати  краткорочни обврски"
        '
        'UltraLabel638
        '
        Appearance564.TextHAlignAsString = "Left"
        Appearance564.TextVAlignAsString = "Middle"
        Me.UltraLabel638.Appearance = Appearance564
        Me.UltraLabel638.Location = New System.Drawing.Point(790, 60)
        Me.UltraLabel638.Name = "UltraLabel638"
        Me.UltraLabel638.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel638.TabIndex = 271
        Me.UltraLabel638.Text = "107"
        '
        'UltraLabel641
        '
        Appearance565.TextHAlignAsString = "Left"
        Appearance565.TextVAlignAsString = "Middle"
        Me.UltraLabel641.Appearance = Appearance565
        Me.UltraLabel641.Location = New System.Drawing.Point(16, 60)
        Me.UltraLabel641.Name = "UltraLabel641"
        Me.UltraLabel641.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel641.TabIndex = 276
        Me.UltraLabel641.Text = " Останати финансиски обврски"
        '
        'UltraLabel642
        '
        Appearance566.TextHAlignAsString = "Left"
        Appearance566.TextVAlignAsString = "Middle"
        Me.UltraLabel642.Appearance = Appearance566
        Me.UltraLabel642.Location = New System.Drawing.Point(790, 34)
        Me.UltraLabel642.Name = "UltraLabel642"
        Me.UltraLabel642.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel642.TabIndex = 275
        Me.UltraLabel642.Text = "106"
        '
        'UltraLabel644
        '
        Appearance567.TextHAlignAsString = "Left"
        Appearance567.TextVAlignAsString = "Middle"
        Me.UltraLabel644.Appearance = Appearance567
        Me.UltraLabel644.Location = New System.Drawing.Point(16, 34)
        Me.UltraLabel644.Name = "UltraLabel644"
        Me.UltraLabel644.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel644.TabIndex = 264
        Me.UltraLabel644.Text = "Обврски по основ на учество во резултатот"
        '
        'UltraTabPageControl15
        '
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel952)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel953)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel399)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel401)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel403)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel405)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel407)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel409)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel411)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel413)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel417)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel419)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel421)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel423)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel425)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel428)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel430)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel432)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel435)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel437)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel439)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel440)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp619)
        Me.UltraTabPageControl15.Controls.Add(Me.pp619)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp618)
        Me.UltraTabPageControl15.Controls.Add(Me.pp618)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp617)
        Me.UltraTabPageControl15.Controls.Add(Me.pp617)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp612)
        Me.UltraTabPageControl15.Controls.Add(Me.pp612)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp616)
        Me.UltraTabPageControl15.Controls.Add(Me.pp616)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp611)
        Me.UltraTabPageControl15.Controls.Add(Me.pp611)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp615)
        Me.UltraTabPageControl15.Controls.Add(Me.pp615)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp610)
        Me.UltraTabPageControl15.Controls.Add(Me.pp610)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp614)
        Me.UltraTabPageControl15.Controls.Add(Me.pp614)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp609)
        Me.UltraTabPageControl15.Controls.Add(Me.pp609)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp613)
        Me.UltraTabPageControl15.Controls.Add(Me.pp613)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp608)
        Me.UltraTabPageControl15.Controls.Add(Me.pp608)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp607)
        Me.UltraTabPageControl15.Controls.Add(Me.pp607)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp606)
        Me.UltraTabPageControl15.Controls.Add(Me.pp606)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp605)
        Me.UltraTabPageControl15.Controls.Add(Me.pp605)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp604)
        Me.UltraTabPageControl15.Controls.Add(Me.pp604)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp603)
        Me.UltraTabPageControl15.Controls.Add(Me.pp603)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp602)
        Me.UltraTabPageControl15.Controls.Add(Me.ppp601)
        Me.UltraTabPageControl15.Controls.Add(Me.pp602)
        Me.UltraTabPageControl15.Controls.Add(Me.pp601)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel400)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel402)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel404)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel406)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel408)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel410)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel412)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel414)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel416)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel418)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel422)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel424)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel426)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel427)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel429)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel431)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel433)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel434)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel436)
        Me.UltraTabPageControl15.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl15.Name = "UltraTabPageControl15"
        Me.UltraTabPageControl15.Size = New System.Drawing.Size(998, 585)
        '
        'UltraLabel952
        '
        Appearance649.TextHAlignAsString = "Center"
        Appearance649.TextVAlignAsString = "Middle"
        Me.UltraLabel952.Appearance = Appearance649
        Me.UltraLabel952.Location = New System.Drawing.Point(821, 19)
        Me.UltraLabel952.Name = "UltraLabel952"
        Me.UltraLabel952.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel952.TabIndex = 389
        Me.UltraLabel952.Text = "ТЕКОВНА"
        '
        'UltraLabel953
        '
        Appearance650.TextHAlignAsString = "Center"
        Appearance650.TextVAlignAsString = "Middle"
        Me.UltraLabel953.Appearance = Appearance650
        Me.UltraLabel953.Location = New System.Drawing.Point(620, 19)
        Me.UltraLabel953.Name = "UltraLabel953"
        Me.UltraLabel953.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel953.TabIndex = 388
        Me.UltraLabel953.Text = "ПРЕТХОДНА"
        '
        'UltraLabel399
        '
        Appearance651.TextHAlignAsString = "Left"
        Appearance651.TextVAlignAsString = "Middle"
        Me.UltraLabel399.Appearance = Appearance651
        Me.UltraLabel399.Location = New System.Drawing.Point(10, 541)
        Me.UltraLabel399.Name = "UltraLabel399"
        Me.UltraLabel399.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel399.TabIndex = 249
        Me.UltraLabel399.Text = "Книги, слики, вајарски дела, музејски експонати, предмети од архивска граѓа и сличн" & _
            "о (< или = АОП 019 од БС)"
        '
        'UltraLabel401
        '
        Appearance652.TextHAlignAsString = "Left"
        Appearance652.TextVAlignAsString = "Middle"
        Me.UltraLabel401.Appearance = Appearance652
        Me.UltraLabel401.Location = New System.Drawing.Point(10, 514)
        Me.UltraLabel401.Name = "UltraLabel401"
        Me.UltraLabel401.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel401.TabIndex = 247
        Me.UltraLabel401.Text = "Оригинални уметнички и литературни дела за вршење на дејности од културата и умет" & _
            "носта  (< или = АОП 019 од БС)"
        '
        'UltraLabel403
        '
        Appearance653.TextHAlignAsString = "Left"
        Appearance653.TextVAlignAsString = "Middle"
        Me.UltraLabel403.Appearance = Appearance653
        Me.UltraLabel403.Location = New System.Drawing.Point(10, 487)
        Me.UltraLabel403.Name = "UltraLabel403"
        Me.UltraLabel403.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel403.TabIndex = 250
        Me.UltraLabel403.Text = "Сегашна вредност на основното стадо   (< или = АОП 016 од БС)"
        '
        'UltraLabel405
        '
        Appearance654.TextHAlignAsString = "Left"
        Appearance654.TextVAlignAsString = "Middle"
        Me.UltraLabel405.Appearance = Appearance654
        Me.UltraLabel405.Location = New System.Drawing.Point(10, 461)
        Me.UltraLabel405.Name = "UltraLabel405"
        Me.UltraLabel405.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel405.TabIndex = 252
        Me.UltraLabel405.Text = "Сегашна вредност на повеќегодишните насади  (< или = АОП 016 од БС)"
        '
        'UltraLabel407
        '
        Appearance655.TextHAlignAsString = "Left"
        Appearance655.TextVAlignAsString = "Middle"
        Me.UltraLabel407.Appearance = Appearance655
        Me.UltraLabel407.Location = New System.Drawing.Point(12, 357)
        Me.UltraLabel407.Name = "UltraLabel407"
        Me.UltraLabel407.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel407.TabIndex = 251
        Me.UltraLabel407.Text = "Сегашна вредност на градежни објекти од високоградба кои се користат за вршење на" & _
            " дејност (< или = АОП 012 од БС)"
        '
        'UltraLabel409
        '
        Appearance656.TextHAlignAsString = "Left"
        Appearance656.TextVAlignAsString = "Middle"
        Me.UltraLabel409.Appearance = Appearance656
        Me.UltraLabel409.Location = New System.Drawing.Point(10, 175)
        Me.UltraLabel409.Name = "UltraLabel409"
        Me.UltraLabel409.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel409.TabIndex = 248
        Me.UltraLabel409.Text = "Сегашна вредност на софтвер со лиценца (< или = АОП 004 од БС)"
        '
        'UltraLabel411
        '
        Appearance657.TextHAlignAsString = "Left"
        Appearance657.TextVAlignAsString = "Middle"
        Me.UltraLabel411.Appearance = Appearance657
        Me.UltraLabel411.Location = New System.Drawing.Point(10, 435)
        Me.UltraLabel411.Name = "UltraLabel411"
    End Sub

End Class
