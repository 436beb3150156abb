Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart25()

        Dim Appearance819 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance820 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance814 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance828 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance815 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance822 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance816 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance826 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance817 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance821 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance818 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance827 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance823 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance824 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance825 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance829 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance830 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance831 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance832 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance833 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance834 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance835 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance836 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance837 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance838 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance839 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance840 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance841 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance842 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance843 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance844 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'UltraLabel864
        '
        Appearance819.TextHAlignAsString = "Left"
        Appearance819.TextVAlignAsString = "Middle"
        Me.UltraLabel864.Appearance = Appearance819
        Me.UltraLabel864.Location = New System.Drawing.Point(42, 343)
        Me.UltraLabel864.Name = "UltraLabel864"
        Me.UltraLabel864.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel864.TabIndex = 370
        Me.UltraLabel864.Text = "Трошоци за  амбалажа(< или = АОП 208 од БУ)"
        '
        'UltraLabel866
        '
        Appearance820.TextHAlignAsString = "Left"
        Appearance820.TextVAlignAsString = "Middle"
        Me.UltraLabel866.Appearance = Appearance820
        Me.UltraLabel866.Location = New System.Drawing.Point(44, 499)
        Me.UltraLabel866.Name = "UltraLabel866"
        Me.UltraLabel866.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel866.TabIndex = 367
        Me.UltraLabel866.Text = "Потрошени резервни делови и материјали за одржување (< или = АОП 208 од БУ)"
        '
        'UltraLabel867
        '
        Appearance814.TextHAlignAsString = "Left"
        Appearance814.TextVAlignAsString = "Middle"
        Me.UltraLabel867.Appearance = Appearance814
        Me.UltraLabel867.Location = New System.Drawing.Point(42, 317)
        Me.UltraLabel867.Name = "UltraLabel867"
        Me.UltraLabel867.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel867.TabIndex = 368
        Me.UltraLabel867.Text = "Канцелариски материјали(< или = АОП 208 од БУ)" & vbTab
        '
        'UltraLabel870
        '
        Appearance828.TextHAlignAsString = "Left"
        Appearance828.TextVAlignAsString = "Middle"
        Me.UltraLabel870.Appearance = Appearance828
        Me.UltraLabel870.Location = New System.Drawing.Point(44, 473)
        Me.UltraLabel870.Name = "UltraLabel870"
        Me.UltraLabel870.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel870.TabIndex = 376
        Me.UltraLabel870.Text = "Потрошени енергетски горива (< или = АОП 208 од БУ)"
        '
        'UltraLabel872
        '
        Appearance815.TextHAlignAsString = "Left"
        Appearance815.TextVAlignAsString = "Middle"
        Me.UltraLabel872.Appearance = Appearance815
        Me.UltraLabel872.Location = New System.Drawing.Point(42, 291)
        Me.UltraLabel872.Name = "UltraLabel872"
        Me.UltraLabel872.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel872.TabIndex = 377
        Me.UltraLabel872.Text = "Прехранбени артикли(< или = АОП 208 од БУ)"
        '
        'UltraLabel874
        '
        Appearance822.TextHAlignAsString = "Left"
        Appearance822.TextVAlignAsString = "Middle"
        Me.UltraLabel874.Appearance = Appearance822
        Me.UltraLabel874.Location = New System.Drawing.Point(44, 447)
        Me.UltraLabel874.Name = "UltraLabel874"
        Me.UltraLabel874.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel874.TabIndex = 378
        Me.UltraLabel874.Text = "Потрошена електрична енергија(< или = АОП 208 од БУ)"
        '
        'UltraLabel875
        '
        Appearance816.TextHAlignAsString = "Left"
        Appearance816.TextVAlignAsString = "Middle"
        Me.UltraLabel875.Appearance = Appearance816
        Me.UltraLabel875.Location = New System.Drawing.Point(42, 265)
        Me.UltraLabel875.Name = "UltraLabel875"
        Me.UltraLabel875.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel875.TabIndex = 375
        Me.UltraLabel875.Text = "Огрев, гориво и мазивa(< или = АОП 208 од БУ)"
        '
        'UltraLabel876
        '
        Appearance826.TextHAlignAsString = "Left"
        Appearance826.TextVAlignAsString = "Middle"
        Me.UltraLabel876.Appearance = Appearance826
        Me.UltraLabel876.Location = New System.Drawing.Point(44, 421)
        Me.UltraLabel876.Name = "UltraLabel876"
        Me.UltraLabel876.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel876.TabIndex = 372
        Me.UltraLabel876.Text = "Вода (< или = АОП 208 од БУ)"
        '
        'UltraLabel877
        '
        Appearance817.TextHAlignAsString = "Left"
        Appearance817.TextVAlignAsString = "Middle"
        Me.UltraLabel877.Appearance = Appearance817
        Me.UltraLabel877.Location = New System.Drawing.Point(42, 239)
        Me.UltraLabel877.Name = "UltraLabel877"
        Me.UltraLabel877.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel877.TabIndex = 374
        Me.UltraLabel877.Text = "Трошоци за  суровини и материјали (< или = АОП 208 од БУ)"
        '
        'UltraLabel878
        '
        Appearance821.TextHAlignAsString = "Left"
        Appearance821.TextVAlignAsString = "Middle"
        Me.UltraLabel878.Appearance = Appearance821
        Me.UltraLabel878.Location = New System.Drawing.Point(44, 395)
        Me.UltraLabel878.Name = "UltraLabel878"
        Me.UltraLabel878.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel878.TabIndex = 373
        Me.UltraLabel878.Text = "Материјал за чистење и одржување(< или = АОП 208 од БУ)"
        '
        'UltraLabel879
        '
        Appearance818.TextHAlignAsString = "Left"
        Appearance818.TextVAlignAsString = "Middle"
        Me.UltraLabel879.Appearance = Appearance818
        Me.UltraLabel879.Location = New System.Drawing.Point(42, 213)
        Me.UltraLabel879.Name = "UltraLabel879"
        Me.UltraLabel879.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel879.TabIndex = 369
        Me.UltraLabel879.Text = "Расходи на продадени производи и услуги"
        '
        'UltraLabel563
        '
        Appearance827.TextHAlignAsString = "Left"
        Appearance827.TextVAlignAsString = "Middle"
        Me.UltraLabel563.Appearance = Appearance827
        Me.UltraLabel563.Location = New System.Drawing.Point(38, 58)
        Me.UltraLabel563.Name = "UltraLabel563"
        Me.UltraLabel563.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel563.TabIndex = 243
        Me.UltraLabel563.Text = "Останати  приходи од работењето  (< или = АОП 203 од БУ)"
        '
        'UltraLabel566
        '
        Appearance823.TextHAlignAsString = "Left"
        Appearance823.TextVAlignAsString = "Middle"
        Me.UltraLabel566.Appearance = Appearance823
        Me.UltraLabel566.Location = New System.Drawing.Point(38, 32)
        Me.UltraLabel566.Name = "UltraLabel566"
        Me.UltraLabel566.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel566.TabIndex = 238
        Me.UltraLabel566.Text = "Приходи од укинување на долгорочни резервирања (< или = АОП 203 од БУ)"
        '
        'ppp680
        '
        Me.ppp680.Location = New System.Drawing.Point(621, 554)
        Me.ppp680.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp680.Name = "ppp680"
        Me.ppp680.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp680.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp680.Size = New System.Drawing.Size(152, 21)
        Me.ppp680.TabIndex = 20
        '
        'pp680
        '
        Me.pp680.Location = New System.Drawing.Point(822, 554)
        Me.pp680.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp680.Name = "pp680"
        Me.pp680.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp680.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp680.Size = New System.Drawing.Size(152, 21)
        Me.pp680.TabIndex = 41
        '
        'ppp679
        '
        Me.ppp679.Location = New System.Drawing.Point(621, 527)
        Me.ppp679.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp679.Name = "ppp679"
        Me.ppp679.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp679.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp679.Size = New System.Drawing.Size(152, 21)
        Me.ppp679.TabIndex = 19
        '
        'pp679
        '
        Me.pp679.Location = New System.Drawing.Point(822, 527)
        Me.pp679.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp679.Name = "pp679"
        Me.pp679.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp679.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp679.Size = New System.Drawing.Size(152, 21)
        Me.pp679.TabIndex = 40
        '
        'ppp678
        '
        Me.ppp678.Location = New System.Drawing.Point(621, 500)
        Me.ppp678.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp678.Name = "ppp678"
        Me.ppp678.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp678.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp678.Size = New System.Drawing.Size(152, 21)
        Me.ppp678.TabIndex = 18
        '
        'pp678
        '
        Me.pp678.Location = New System.Drawing.Point(822, 500)
        Me.pp678.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp678.Name = "pp678"
        Me.pp678.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp678.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp678.Size = New System.Drawing.Size(152, 21)
        Me.pp678.TabIndex = 39
        '
        'ppp673
        '
        Me.ppp673.Location = New System.Drawing.Point(621, 370)
        Me.ppp673.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp673.Name = "ppp673"
        Me.ppp673.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp673.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp673.Size = New System.Drawing.Size(152, 21)
        Me.ppp673.TabIndex = 13
        '
        'pp673
        '
        Me.pp673.Location = New System.Drawing.Point(822, 370)
        Me.pp673.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp673.Name = "pp673"
        Me.pp673.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp673.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp673.Size = New System.Drawing.Size(152, 21)
        Me.pp673.TabIndex = 34
        '
        'ppp677
        '
        Me.ppp677.Location = New System.Drawing.Point(621, 473)
        Me.ppp677.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp677.Name = "ppp677"
        Me.ppp677.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp677.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp677.Size = New System.Drawing.Size(152, 21)
        Me.ppp677.TabIndex = 17
        '
        'pp677
        '
        Me.pp677.Location = New System.Drawing.Point(822, 473)
        Me.pp677.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp677.Name = "pp677"
        Me.pp677.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp677.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp677.Size = New System.Drawing.Size(152, 21)
        Me.pp677.TabIndex = 38
        '
        'ppp672
        '
        Me.ppp672.Location = New System.Drawing.Point(621, 343)
        Me.ppp672.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp672.Name = "ppp672"
        Me.ppp672.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp672.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp672.Size = New System.Drawing.Size(152, 21)
        Me.ppp672.TabIndex = 12
        '
        'pp672
        '
        Me.pp672.Location = New System.Drawing.Point(822, 343)
        Me.pp672.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp672.Name = "pp672"
        Me.pp672.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp672.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp672.Size = New System.Drawing.Size(152, 21)
        Me.pp672.TabIndex = 33
        '
        'ppp676
        '
        Me.ppp676.Location = New System.Drawing.Point(621, 448)
        Me.ppp676.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp676.Name = "ppp676"
        Me.ppp676.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp676.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp676.Size = New System.Drawing.Size(152, 21)
        Me.ppp676.TabIndex = 16
        '
        'pp676
        '
        Me.pp676.Location = New System.Drawing.Point(822, 448)
        Me.pp676.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp676.Name = "pp676"
        Me.pp676.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp676.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp676.Size = New System.Drawing.Size(152, 21)
        Me.pp676.TabIndex = 37
        '
        'ppp671
        '
        Me.ppp671.Location = New System.Drawing.Point(621, 318)
        Me.ppp671.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp671.Name = "ppp671"
        Me.ppp671.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp671.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp671.Size = New System.Drawing.Size(152, 21)
        Me.ppp671.TabIndex = 11
        '
        'pp671
        '
        Me.pp671.Location = New System.Drawing.Point(822, 318)
        Me.pp671.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp671.Name = "pp671"
        Me.pp671.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp671.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp671.Size = New System.Drawing.Size(152, 21)
        Me.pp671.TabIndex = 32
        '
        'ppp675
        '
        Me.ppp675.Location = New System.Drawing.Point(621, 422)
        Me.ppp675.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp675.Name = "ppp675"
        Me.ppp675.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp675.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp675.Size = New System.Drawing.Size(152, 21)
        Me.ppp675.TabIndex = 15
        '
        'pp675
        '
        Me.pp675.Location = New System.Drawing.Point(822, 422)
        Me.pp675.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp675.Name = "pp675"
        Me.pp675.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp675.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp675.Size = New System.Drawing.Size(152, 21)
        Me.pp675.TabIndex = 36
        '
        'ppp670
        '
        Me.ppp670.Location = New System.Drawing.Point(621, 292)
        Me.ppp670.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp670.Name = "ppp670"
        Me.ppp670.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp670.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp670.Size = New System.Drawing.Size(152, 21)
        Me.ppp670.TabIndex = 10
        '
        'pp670
        '
        Me.pp670.Location = New System.Drawing.Point(822, 292)
        Me.pp670.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp670.Name = "pp670"
        Me.pp670.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp670.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp670.Size = New System.Drawing.Size(152, 21)
        Me.pp670.TabIndex = 31
        '
        'ppp674
        '
        Me.ppp674.Location = New System.Drawing.Point(621, 396)
        Me.ppp674.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp674.Name = "ppp674"
        Me.ppp674.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp674.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp674.Size = New System.Drawing.Size(152, 21)
        Me.ppp674.TabIndex = 14
        '
        'pp674
        '
        Me.pp674.Location = New System.Drawing.Point(822, 396)
        Me.pp674.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp674.Name = "pp674"
        Me.pp674.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp674.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp674.Size = New System.Drawing.Size(152, 21)
        Me.pp674.TabIndex = 35
        '
        'ppp669
        '
        Me.ppp669.Location = New System.Drawing.Point(621, 266)
        Me.ppp669.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp669.Name = "ppp669"
        Me.ppp669.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp669.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp669.Size = New System.Drawing.Size(152, 21)
        Me.ppp669.TabIndex = 9
        '
        'pp669
        '
        Me.pp669.Location = New System.Drawing.Point(822, 266)
        Me.pp669.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp669.Name = "pp669"
        Me.pp669.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp669.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp669.Size = New System.Drawing.Size(152, 21)
        Me.pp669.TabIndex = 30
        '
        'ppp668
        '
        Me.ppp668.Location = New System.Drawing.Point(621, 240)
        Me.ppp668.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp668.Name = "ppp668"
        Me.ppp668.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp668.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp668.Size = New System.Drawing.Size(152, 21)
        Me.ppp668.TabIndex = 8
        '
        'pp668
        '
        Me.pp668.Location = New System.Drawing.Point(822, 240)
        Me.pp668.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp668.Name = "pp668"
        Me.pp668.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp668.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp668.Size = New System.Drawing.Size(152, 21)
        Me.pp668.TabIndex = 29
        '
        'ppp667
        '
        Me.ppp667.Location = New System.Drawing.Point(621, 214)
        Me.ppp667.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp667.Name = "ppp667"
        Me.ppp667.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp667.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp667.Size = New System.Drawing.Size(152, 21)
        Me.ppp667.TabIndex = 7
        '
        'ppp666
        '
        Me.ppp666.Location = New System.Drawing.Point(621, 188)
        Me.ppp666.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp666.Name = "ppp666"
        Me.ppp666.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp666.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp666.Size = New System.Drawing.Size(152, 21)
        Me.ppp666.TabIndex = 6
        '
        'pp667
        '
        Me.pp667.Location = New System.Drawing.Point(822, 214)
        Me.pp667.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp667.Name = "pp667"
        Me.pp667.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp667.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp667.Size = New System.Drawing.Size(152, 21)
        Me.pp667.TabIndex = 28
        '
        'ppp665
        '
        Me.ppp665.Location = New System.Drawing.Point(621, 162)
        Me.ppp665.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp665.Name = "ppp665"
        Me.ppp665.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp665.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp665.Size = New System.Drawing.Size(152, 21)
        Me.ppp665.TabIndex = 5
        '
        'pp666
        '
        Me.pp666.Location = New System.Drawing.Point(822, 188)
        Me.pp666.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp666.Name = "pp666"
        Me.pp666.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp666.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp666.Size = New System.Drawing.Size(152, 21)
        Me.pp666.TabIndex = 27
        '
        'ppp664
        '
        Me.ppp664.Location = New System.Drawing.Point(621, 136)
        Me.ppp664.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp664.Name = "ppp664"
        Me.ppp664.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp664.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp664.Size = New System.Drawing.Size(152, 21)
        Me.ppp664.TabIndex = 4
        '
        'pp665
        '
        Me.pp665.Location = New System.Drawing.Point(822, 162)
        Me.pp665.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp665.Name = "pp665"
        Me.pp665.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp665.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp665.Size = New System.Drawing.Size(152, 21)
        Me.pp665.TabIndex = 26
        '
        'ppp663
        '
        Me.ppp663.Location = New System.Drawing.Point(621, 110)
        Me.ppp663.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp663.Name = "ppp663"
        Me.ppp663.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp663.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp663.Size = New System.Drawing.Size(152, 21)
        Me.ppp663.TabIndex = 3
        '
        'pp664
        '
        Me.pp664.Location = New System.Drawing.Point(822, 136)
        Me.pp664.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp664.Name = "pp664"
        Me.pp664.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp664.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp664.Size = New System.Drawing.Size(152, 21)
        Me.pp664.TabIndex = 25
        '
        'ppp662
        '
        Me.ppp662.Location = New System.Drawing.Point(621, 84)
        Me.ppp662.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp662.Name = "ppp662"
        Me.ppp662.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp662.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp662.Size = New System.Drawing.Size(152, 21)
        Me.ppp662.TabIndex = 2
        '
        'pp663
        '
        Me.pp663.Location = New System.Drawing.Point(822, 110)
        Me.pp663.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp663.Name = "pp663"
        Me.pp663.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp663.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp663.Size = New System.Drawing.Size(152, 21)
        Me.pp663.TabIndex = 24
        '
        'ppp661
        '
        Me.ppp661.Location = New System.Drawing.Point(621, 58)
        Me.ppp661.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp661.Name = "ppp661"
        Me.ppp661.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp661.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp661.Size = New System.Drawing.Size(152, 21)
        Me.ppp661.TabIndex = 1
        '
        'pp662
        '
        Me.pp662.Location = New System.Drawing.Point(822, 84)
        Me.pp662.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp662.Name = "pp662"
        Me.pp662.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp662.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp662.Size = New System.Drawing.Size(152, 21)
        Me.pp662.TabIndex = 23
        '
        'pp661
        '
        Me.pp661.Location = New System.Drawing.Point(822, 58)
        Me.pp661.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp661.Name = "pp661"
        Me.pp661.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp661.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp661.Size = New System.Drawing.Size(152, 21)
        Me.pp661.TabIndex = 22
        '
        'ppp660
        '
        Me.ppp660.Location = New System.Drawing.Point(621, 33)
        Me.ppp660.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp660.Name = "ppp660"
        Me.ppp660.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp660.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp660.Size = New System.Drawing.Size(152, 21)
        Me.ppp660.TabIndex = 0
        '
        'pp660
        '
        Me.pp660.Location = New System.Drawing.Point(822, 33)
        Me.pp660.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp660.Name = "pp660"
        Me.pp660.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp660.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp660.Size = New System.Drawing.Size(152, 21)
        Me.pp660.TabIndex = 21
        '
        'UltraLabel526
        '
        Appearance824.TextHAlignAsString = "Left"
        Appearance824.TextVAlignAsString = "Middle"
        Me.UltraLabel526.Appearance = Appearance824
        Me.UltraLabel526.Location = New System.Drawing.Point(779, 554)
        Me.UltraLabel526.Name = "UltraLabel526"
        Me.UltraLabel526.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel526.TabIndex = 224
        Me.UltraLabel526.Text = "680"
        '
        'UltraLabel528
        '
        Appearance825.TextHAlignAsString = "Left"
        Appearance825.TextVAlignAsString = "Middle"
        Me.UltraLabel528.Appearance = Appearance825
        Me.UltraLabel528.Location = New System.Drawing.Point(779, 527)
        Me.UltraLabel528.Name = "UltraLabel528"
        Me.UltraLabel528.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel528.TabIndex = 223
        Me.UltraLabel528.Text = "679"
        '
        'UltraLabel530
        '
        Appearance829.TextHAlignAsString = "Left"
        Appearance829.TextVAlignAsString = "Middle"
        Me.UltraLabel530.Appearance = Appearance829
        Me.UltraLabel530.Location = New System.Drawing.Point(779, 501)
        Me.UltraLabel530.Name = "UltraLabel530"
        Me.UltraLabel530.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel530.TabIndex = 231
        Me.UltraLabel530.Text = "678"
        '
        'UltraLabel532
        '
        Appearance830.TextHAlignAsString = "Left"
        Appearance830.TextVAlignAsString = "Middle"
        Me.UltraLabel532.Appearance = Appearance830
        Me.UltraLabel532.Location = New System.Drawing.Point(781, 397)
        Me.UltraLabel532.Name = "UltraLabel532"
        Me.UltraLabel532.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel532.TabIndex = 230
        Me.UltraLabel532.Text = "674"
        '
        'UltraLabel534
        '
        Appearance831.TextHAlignAsString = "Left"
        Appearance831.TextVAlignAsString = "Middle"
        Me.UltraLabel534.Appearance = Appearance831
        Me.UltraLabel534.Location = New System.Drawing.Point(779, 215)
        Me.UltraLabel534.Name = "UltraLabel534"
        Me.UltraLabel534.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel534.TabIndex = 229
        Me.UltraLabel534.Text = "667"
        '
        'UltraLabel536
        '
        Appearance832.TextHAlignAsString = "Left"
        Appearance832.TextVAlignAsString = "Middle"
        Me.UltraLabel536.Appearance = Appearance832
        Me.UltraLabel536.Location = New System.Drawing.Point(779, 475)
        Me.UltraLabel536.Name = "UltraLabel536"
        Me.UltraLabel536.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel536.TabIndex = 200
        Me.UltraLabel536.Text = "677"
        '
        'UltraLabel538
        '
        Appearance833.TextHAlignAsString = "Left"
        Appearance833.TextVAlignAsString = "Middle"
        Me.UltraLabel538.Appearance = Appearance833
        Me.UltraLabel538.Location = New System.Drawing.Point(781, 371)
        Me.UltraLabel538.Name = "UltraLabel538"
        Me.UltraLabel538.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel538.TabIndex = 202
        Me.UltraLabel538.Text = "673"
        '
        'UltraLabel540
        '
        Appearance834.TextHAlignAsString = "Left"
        Appearance834.TextVAlignAsString = "Middle"
        Me.UltraLabel540.Appearance = Appearance834
        Me.UltraLabel540.Location = New System.Drawing.Point(779, 189)
        Me.UltraLabel540.Name = "UltraLabel540"
        Me.UltraLabel540.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel540.TabIndex = 204
        Me.UltraLabel540.Text = "666"
        '
        'UltraLabel542
        '
        Appearance835.TextHAlignAsString = "Left"
        Appearance835.TextVAlignAsString = "Middle"
        Me.UltraLabel542.Appearance = Appearance835
        Me.UltraLabel542.Location = New System.Drawing.Point(779, 449)
        Me.UltraLabel542.Name = "UltraLabel542"
        Me.UltraLabel542.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel542.TabIndex = 198
        Me.UltraLabel542.Text = "676"
        '
        'UltraLabel544
        '
        Appearance836.TextHAlignAsString = "Left"
        Appearance836.TextVAlignAsString = "Middle"
        Me.UltraLabel544.Appearance = Appearance836
        Me.UltraLabel544.Location = New System.Drawing.Point(781, 345)
        Me.UltraLabel544.Name = "UltraLabel544"
        Me.UltraLabel544.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel544.TabIndex = 192
        Me.UltraLabel544.Text = "672"
        '
        'UltraLabel546
        '
        Appearance837.TextHAlignAsString = "Left"
        Appearance837.TextVAlignAsString = "Middle"
        Me.UltraLabel546.Appearance = Appearance837
        Me.UltraLabel546.Location = New System.Drawing.Point(779, 163)
        Me.UltraLabel546.Name = "UltraLabel546"
        Me.UltraLabel546.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel546.TabIndex = 194
        Me.UltraLabel546.Text = "665"
        '
        'UltraLabel548
        '
        Appearance838.TextHAlignAsString = "Left"
        Appearance838.TextVAlignAsString = "Middle"
        Me.UltraLabel548.Appearance = Appearance838
        Me.UltraLabel548.Location = New System.Drawing.Point(779, 423)
        Me.UltraLabel548.Name = "UltraLabel548"
        Me.UltraLabel548.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel548.TabIndex = 196
        Me.UltraLabel548.Text = "675"
        '
        'UltraLabel550
        '
        Appearance839.TextHAlignAsString = "Left"
        Appearance839.TextVAlignAsString = "Middle"
        Me.UltraLabel550.Appearance = Appearance839
        Me.UltraLabel550.Location = New System.Drawing.Point(781, 319)
        Me.UltraLabel550.Name = "UltraLabel550"
        Me.UltraLabel550.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel550.TabIndex = 206
        Me.UltraLabel550.Text = "671"
        '
        'UltraLabel552
        '
        Appearance840.TextHAlignAsString = "Left"
        Appearance840.TextVAlignAsString = "Middle"
        Me.UltraLabel552.Appearance = Appearance840
        Me.UltraLabel552.Location = New System.Drawing.Point(779, 136)
        Me.UltraLabel552.Name = "UltraLabel552"
        Me.UltraLabel552.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel552.TabIndex = 216
        Me.UltraLabel552.Text = "664"
        '
        'UltraLabel553
        '
        Appearance841.TextHAlignAsString = "Left"
        Appearance841.TextVAlignAsString = "Middle"
        Me.UltraLabel553.Appearance = Appearance841
        Me.UltraLabel553.Location = New System.Drawing.Point(779, 111)
        Me.UltraLabel553.Name = "UltraLabel553"
        Me.UltraLabel553.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel553.TabIndex = 215
        Me.UltraLabel553.Text = "663"
        '
        'UltraLabel555
        '
        Appearance842.TextHAlignAsString = "Left"
        Appearance842.TextVAlignAsString = "Middle"
        Me.UltraLabel555.Appearance = Appearance842
        Me.UltraLabel555.Location = New System.Drawing.Point(781, 293)
        Me.UltraLabel555.Name = "UltraLabel555"
        Me.UltraLabel555.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel555.TabIndex = 221
        Me.UltraLabel555.Text = "670"
        '
        'UltraLabel557
        '
        Appearance843.TextHAlignAsString = "Left"
        Appearance843.TextVAlignAsString = "Middle"
        Me.UltraLabel557.Appearance = Appearance843
        Me.UltraLabel557.Location = New System.Drawing.Point(779, 85)
        Me.UltraLabel557.Name = "UltraLabel557"
        Me.UltraLabel557.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel557.TabIndex = 219
        Me.UltraLabel557.Text = "662"
        '
        'UltraLabel559
        '
        Appearance844.TextHAlignAsString = "Left"
        Appearance844.TextVAlignAsString = "Middle"
        Me.UltraLabel559.Appearance = Appearance844
        Me.UltraLabel559.Location = New System.Drawing.Point(781, 267)
        Me.UltraLabel559.Name = "UltraLabel559"

    End Sub


End Class
