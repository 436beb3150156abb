Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim Appearance785 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance786 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance787 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance788 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance789 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance790 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance791 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance792 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance793 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance794 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance798 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance801 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance803 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance806 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance807 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance808 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance809 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance810 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance811 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance812 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraLabel201
        '
        Appearance785.TextHAlignAsString = "Left"
        Appearance785.TextVAlignAsString = "Middle"
        Me.UltraLabel201.Appearance = Appearance785
        Me.UltraLabel201.Location = New System.Drawing.Point(794, 87)
        Me.UltraLabel201.Name = "UltraLabel201"
        Me.UltraLabel201.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel201.TabIndex = 93
        Me.UltraLabel201.Text = "286"
        '
        'UltraLabel202
        '
        Appearance786.TextHAlignAsString = "Left"
        Appearance786.TextVAlignAsString = "Middle"
        Me.UltraLabel202.Appearance = Appearance786
        Me.UltraLabel202.Location = New System.Drawing.Point(16, 87)
        Me.UltraLabel202.Name = "UltraLabel202"
        Me.UltraLabel202.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel202.TabIndex = 88
        Me.UltraLabel202.Text = " Нето останата сеопфатна добивка (271-285) "
        '
        'UltraLabel203
        '
        Appearance787.TextHAlignAsString = "Left"
        Appearance787.TextVAlignAsString = "Middle"
        Me.UltraLabel203.Appearance = Appearance787
        Me.UltraLabel203.Location = New System.Drawing.Point(796, 269)
        Me.UltraLabel203.Name = "UltraLabel203"
        Me.UltraLabel203.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel203.TabIndex = 83
        Me.UltraLabel203.Text = "293"
        '
        'UltraLabel204
        '
        Appearance788.TextHAlignAsString = "Left"
        Appearance788.TextVAlignAsString = "Middle"
        Me.UltraLabel204.Appearance = Appearance788
        Me.UltraLabel204.Location = New System.Drawing.Point(794, 61)
        Me.UltraLabel204.Name = "UltraLabel204"
        Me.UltraLabel204.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel204.TabIndex = 82
        Me.UltraLabel204.Text = "285"
        '
        'UltraLabel205
        '
        Appearance789.TextHAlignAsString = "Left"
        Appearance789.TextVAlignAsString = "Middle"
        Me.UltraLabel205.Appearance = Appearance789
        Me.UltraLabel205.Location = New System.Drawing.Point(18, 243)
        Me.UltraLabel205.Name = "UltraLabel205"
        Me.UltraLabel205.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel205.TabIndex = 81
        Me.UltraLabel205.Text = " Сеопфатна загуба која им припаѓа на имателите на акции на матичното друштво"
        '
        'UltraLabel206
        '
        Appearance790.TextHAlignAsString = "Left"
        Appearance790.TextVAlignAsString = "Middle"
        Me.UltraLabel206.Appearance = Appearance790
        Me.UltraLabel206.Location = New System.Drawing.Point(796, 243)
        Me.UltraLabel206.Name = "UltraLabel206"
        Me.UltraLabel206.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel206.TabIndex = 84
        Me.UltraLabel206.Text = "292"
        '
        'UltraLabel207
        '
        Appearance791.TextHAlignAsString = "Left"
        Appearance791.TextVAlignAsString = "Middle"
        Me.UltraLabel207.Appearance = Appearance791
        Me.UltraLabel207.Location = New System.Drawing.Point(16, 61)
        Me.UltraLabel207.Name = "UltraLabel207"
        Me.UltraLabel207.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel207.TabIndex = 87
        Me.UltraLabel207.Text = " Данок на добивка на компоненти на останата сеопфатна добивка"
        '
        'UltraLabel208
        '
        Appearance792.TextHAlignAsString = "Left"
        Appearance792.TextVAlignAsString = "Middle"
        Me.UltraLabel208.Appearance = Appearance792
        Me.UltraLabel208.Location = New System.Drawing.Point(794, 35)
        Me.UltraLabel208.Name = "UltraLabel208"
        Me.UltraLabel208.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel208.TabIndex = 86
        Me.UltraLabel208.Text = "284"
        '
        'UltraLabel209
        '
        Appearance793.TextHAlignAsString = "Left"
        Appearance793.TextVAlignAsString = "Middle"
        Me.UltraLabel209.Appearance = Appearance793
        Me.UltraLabel209.Location = New System.Drawing.Point(18, 217)
        Me.UltraLabel209.Name = "UltraLabel209"
        Me.UltraLabel209.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel209.TabIndex = 85
        Me.UltraLabel209.Text = " Вкупна сеопфатна загуба за годината (270+287) или (270-286) или (287-269)"
        '
        'UltraLabel210
        '
        Appearance794.TextHAlignAsString = "Left"
        Appearance794.TextVAlignAsString = "Middle"
        Me.UltraLabel210.Appearance = Appearance794
        Me.UltraLabel210.Location = New System.Drawing.Point(16, 35)
        Me.UltraLabel210.Name = "UltraLabel210"
        Me.UltraLabel210.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel210.TabIndex = 75
        Me.UltraLabel210.Text = "Удел во останата сеопфатна загуба на придружни друштва (само за потреби на конс" & _
    "олидација)"
        '
        'UltraTabPageControl10
        '
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel934)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel935)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs021)
        Me.UltraTabPageControl10.Controls.Add(Me.bs021)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs020)
        Me.UltraTabPageControl10.Controls.Add(Me.bs020)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs019)
        Me.UltraTabPageControl10.Controls.Add(Me.bs019)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs014)
        Me.UltraTabPageControl10.Controls.Add(Me.bs014)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs018)
        Me.UltraTabPageControl10.Controls.Add(Me.bs018)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs013)
        Me.UltraTabPageControl10.Controls.Add(Me.bs013)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs017)
        Me.UltraTabPageControl10.Controls.Add(Me.bs017)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs012)
        Me.UltraTabPageControl10.Controls.Add(Me.bs012)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs016)
        Me.UltraTabPageControl10.Controls.Add(Me.bs016)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs011)
        Me.UltraTabPageControl10.Controls.Add(Me.bs011)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs015)
        Me.UltraTabPageControl10.Controls.Add(Me.bs015)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs010)
        Me.UltraTabPageControl10.Controls.Add(Me.bs010)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs009)
        Me.UltraTabPageControl10.Controls.Add(Me.bs009)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs008)
        Me.UltraTabPageControl10.Controls.Add(Me.bs008)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs007)
        Me.UltraTabPageControl10.Controls.Add(Me.bs007)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs006)
        Me.UltraTabPageControl10.Controls.Add(Me.bs006)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs005)
        Me.UltraTabPageControl10.Controls.Add(Me.bs005)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs004)
        Me.UltraTabPageControl10.Controls.Add(Me.bs004)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs003)
        Me.UltraTabPageControl10.Controls.Add(Me.bs003)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs002)
        Me.UltraTabPageControl10.Controls.Add(Me.bs002)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel169)
        Me.UltraTabPageControl10.Controls.Add(Me.pbs001)
        Me.UltraTabPageControl10.Controls.Add(Me.bs001)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel170)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel171)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel172)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel173)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel174)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel175)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel176)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel177)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel180)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel181)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel182)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel183)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel186)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel187)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel188)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel189)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel192)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel193)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel194)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel195)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel199)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel211)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel212)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel213)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel214)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel215)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel216)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel217)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel218)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel219)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel220)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel221)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel222)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel223)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel224)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel225)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel226)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel227)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel228)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel229)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel230)
        Me.UltraTabPageControl10.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl10.Name = "UltraTabPageControl10"
        Me.UltraTabPageControl10.Size = New System.Drawing.Size(998, 585)
        '
        'UltraLabel934
        '
        Appearance798.TextHAlignAsString = "Center"
        Appearance798.TextVAlignAsString = "Middle"
        Me.UltraLabel934.Appearance = Appearance798
        Me.UltraLabel934.Location = New System.Drawing.Point(832, 8)
        Me.UltraLabel934.Name = "UltraLabel934"
        Me.UltraLabel934.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel934.TabIndex = 238
        Me.UltraLabel934.Text = "ТЕКОВНА"
        '
        'UltraLabel935
        '
        Appearance801.TextHAlignAsString = "Center"
        Appearance801.TextVAlignAsString = "Middle"
        Me.UltraLabel935.Appearance = Appearance801
        Me.UltraLabel935.Location = New System.Drawing.Point(631, 8)
        Me.UltraLabel935.Name = "UltraLabel935"
        Me.UltraLabel935.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel935.TabIndex = 237
        Me.UltraLabel935.Text = "ПРЕТХОДНА"
        '
        'pbs021
        '
        Me.pbs021.Location = New System.Drawing.Point(631, 555)
        Me.pbs021.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs021.Name = "pbs021"
        Me.pbs021.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs021.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs021.Size = New System.Drawing.Size(152, 21)
        Me.pbs021.TabIndex = 20
        '
        'bs021
        '
        Me.bs021.Location = New System.Drawing.Point(832, 555)
        Me.bs021.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs021.Name = "bs021"
        Me.bs021.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs021.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs021.Size = New System.Drawing.Size(152, 21)
        Me.bs021.TabIndex = 41
        '
        'pbs020
        '
        Me.pbs020.Location = New System.Drawing.Point(631, 528)
        Me.pbs020.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs020.Name = "pbs020"
        Me.pbs020.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs020.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs020.Size = New System.Drawing.Size(152, 21)
        Me.pbs020.TabIndex = 19
        '
        'bs020
        '
        Me.bs020.Location = New System.Drawing.Point(832, 528)
        Me.bs020.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs020.Name = "bs020"
        Me.bs020.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs020.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs020.Size = New System.Drawing.Size(152, 21)
        Me.bs020.TabIndex = 40
        '
        'pbs019
        '
        Me.pbs019.Location = New System.Drawing.Point(631, 501)
        Me.pbs019.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs019.Name = "pbs019"
        Me.pbs019.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs019.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs019.Size = New System.Drawing.Size(152, 21)
        Me.pbs019.TabIndex = 18
        '
        'bs019
        '
        Me.bs019.Location = New System.Drawing.Point(832, 501)
        Me.bs019.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs019.Name = "bs019"
        Me.bs019.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs019.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs019.Size = New System.Drawing.Size(152, 21)
        Me.bs019.TabIndex = 39
        '
        'pbs014
        '
        Me.pbs014.Location = New System.Drawing.Point(631, 371)
        Me.pbs014.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs014.Name = "pbs014"
        Me.pbs014.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs014.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs014.Size = New System.Drawing.Size(152, 21)
        Me.pbs014.TabIndex = 13
        '
        'bs014
        '
        Me.bs014.Location = New System.Drawing.Point(832, 371)
        Me.bs014.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs014.Name = "bs014"
        Me.bs014.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs014.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs014.Size = New System.Drawing.Size(152, 21)
        Me.bs014.TabIndex = 34
        '
        'pbs018
        '
        Me.pbs018.Location = New System.Drawing.Point(631, 474)
        Me.pbs018.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs018.Name = "pbs018"
        Me.pbs018.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs018.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs018.Size = New System.Drawing.Size(152, 21)
        Me.pbs018.TabIndex = 17
        '
        'bs018
        '
        Me.bs018.Location = New System.Drawing.Point(832, 474)
        Me.bs018.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs018.Name = "bs018"
        Me.bs018.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs018.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs018.Size = New System.Drawing.Size(152, 21)
        Me.bs018.TabIndex = 38
        '
        'pbs013
        '
        Me.pbs013.Location = New System.Drawing.Point(631, 344)
        Me.pbs013.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs013.Name = "pbs013"
        Me.pbs013.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs013.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs013.Size = New System.Drawing.Size(152, 21)
        Me.pbs013.TabIndex = 12
        '
        'bs013
        '
        Me.bs013.Location = New System.Drawing.Point(832, 344)
        Me.bs013.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs013.Name = "bs013"
        Me.bs013.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs013.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs013.Size = New System.Drawing.Size(152, 21)
        Me.bs013.TabIndex = 33
        '
        'pbs017
        '
        Me.pbs017.Location = New System.Drawing.Point(631, 449)
        Me.pbs017.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs017.Name = "pbs017"
        Me.pbs017.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs017.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs017.Size = New System.Drawing.Size(152, 21)
        Me.pbs017.TabIndex = 16
        '
        'bs017
        '
        Me.bs017.Location = New System.Drawing.Point(832, 449)
        Me.bs017.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs017.Name = "bs017"
        Me.bs017.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs017.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs017.Size = New System.Drawing.Size(152, 21)
        Me.bs017.TabIndex = 37
        '
        'pbs012
        '
        Me.pbs012.Location = New System.Drawing.Point(631, 319)
        Me.pbs012.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs012.Name = "pbs012"
        Me.pbs012.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs012.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs012.Size = New System.Drawing.Size(152, 21)
        Me.pbs012.TabIndex = 11
        '
        'bs012
        '
        Me.bs012.Location = New System.Drawing.Point(832, 319)
        Me.bs012.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs012.Name = "bs012"
        Me.bs012.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs012.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs012.Size = New System.Drawing.Size(152, 21)
        Me.bs012.TabIndex = 32
        '
        'pbs016
        '
        Me.pbs016.Location = New System.Drawing.Point(631, 423)
        Me.pbs016.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs016.Name = "pbs016"
        Me.pbs016.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs016.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs016.Size = New System.Drawing.Size(152, 21)
        Me.pbs016.TabIndex = 15
        '
        'bs016
        '
        Me.bs016.Location = New System.Drawing.Point(832, 423)
        Me.bs016.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs016.Name = "bs016"
        Me.bs016.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs016.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs016.Size = New System.Drawing.Size(152, 21)
        Me.bs016.TabIndex = 36
        '
        'pbs011
        '
        Me.pbs011.Location = New System.Drawing.Point(631, 293)
        Me.pbs011.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs011.Name = "pbs011"
        Me.pbs011.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs011.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs011.Size = New System.Drawing.Size(152, 21)
        Me.pbs011.TabIndex = 10
        '
        'bs011
        '
        Me.bs011.Location = New System.Drawing.Point(832, 293)
        Me.bs011.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs011.Name = "bs011"
        Me.bs011.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs011.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs011.Size = New System.Drawing.Size(152, 21)
        Me.bs011.TabIndex = 31
        '
        'pbs015
        '
        Me.pbs015.Location = New System.Drawing.Point(631, 397)
        Me.pbs015.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs015.Name = "pbs015"
        Me.pbs015.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs015.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs015.Size = New System.Drawing.Size(152, 21)
        Me.pbs015.TabIndex = 14
        '
        'bs015
        '
        Me.bs015.Location = New System.Drawing.Point(832, 397)
        Me.bs015.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs015.Name = "bs015"
        Me.bs015.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs015.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs015.Size = New System.Drawing.Size(152, 21)
        Me.bs015.TabIndex = 35
        '
        'pbs010
        '
        Me.pbs010.Location = New System.Drawing.Point(631, 267)
        Me.pbs010.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs010.Name = "pbs010"
        Me.pbs010.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs010.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs010.Size = New System.Drawing.Size(152, 21)
        Me.pbs010.TabIndex = 9
        '
        'bs010
        '
        Me.bs010.Location = New System.Drawing.Point(832, 267)
        Me.bs010.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs010.Name = "bs010"
        Me.bs010.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs010.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs010.Size = New System.Drawing.Size(152, 21)
        Me.bs010.TabIndex = 30
        '
        'pbs009
        '
        Me.pbs009.Location = New System.Drawing.Point(631, 241)
        Me.pbs009.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs009.Name = "pbs009"
        Me.pbs009.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs009.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs009.Size = New System.Drawing.Size(152, 21)
        Me.pbs009.TabIndex = 8
        '
        'bs009
        '
        Me.bs009.Location = New System.Drawing.Point(832, 241)
        Me.bs009.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs009.Name = "bs009"
        Me.bs009.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs009.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs009.Size = New System.Drawing.Size(152, 21)
        Me.bs009.TabIndex = 29
        '
        'pbs008
        '
        Me.pbs008.Location = New System.Drawing.Point(631, 215)
        Me.pbs008.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs008.Name = "pbs008"
        Me.pbs008.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs008.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs008.Size = New System.Drawing.Size(152, 21)
        Me.pbs008.TabIndex = 7
        '
        'bs008
        '
        Me.bs008.Location = New System.Drawing.Point(832, 215)
        Me.bs008.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs008.Name = "bs008"
        Me.bs008.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs008.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs008.Size = New System.Drawing.Size(152, 21)
        Me.bs008.TabIndex = 28
        '
        'pbs007
        '
        Me.pbs007.Location = New System.Drawing.Point(631, 189)
        Me.pbs007.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs007.Name = "pbs007"
        Me.pbs007.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs007.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs007.Size = New System.Drawing.Size(152, 21)
        Me.pbs007.TabIndex = 6
        '
        'bs007
        '
        Me.bs007.Location = New System.Drawing.Point(832, 189)
        Me.bs007.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs007.Name = "bs007"
        Me.bs007.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs007.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs007.Size = New System.Drawing.Size(152, 21)
        Me.bs007.TabIndex = 27
        '
        'pbs006
        '
        Me.pbs006.Location = New System.Drawing.Point(631, 163)
        Me.pbs006.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs006.Name = "pbs006"
        Me.pbs006.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs006.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs006.Size = New System.Drawing.Size(152, 21)
        Me.pbs006.TabIndex = 5
        '
        'bs006
        '
        Me.bs006.Location = New System.Drawing.Point(832, 163)
        Me.bs006.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs006.Name = "bs006"
        Me.bs006.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs006.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs006.Size = New System.Drawing.Size(152, 21)
        Me.bs006.TabIndex = 26
        '
        'pbs005
        '
        Me.pbs005.Location = New System.Drawing.Point(631, 137)
        Me.pbs005.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs005.Name = "pbs005"
        Me.pbs005.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs005.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs005.Size = New System.Drawing.Size(152, 21)
        Me.pbs005.TabIndex = 4
        '
        'bs005
        '
        Me.bs005.Location = New System.Drawing.Point(832, 137)
        Me.bs005.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs005.Name = "bs005"
        Me.bs005.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs005.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs005.Size = New System.Drawing.Size(152, 21)
        Me.bs005.TabIndex = 25
        '
        'pbs004
        '
        Me.pbs004.Location = New System.Drawing.Point(631, 111)
        Me.pbs004.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs004.Name = "pbs004"
        Me.pbs004.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs004.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs004.Size = New System.Drawing.Size(152, 21)
        Me.pbs004.TabIndex = 3
        '
        'bs004
        '
        Me.bs004.Location = New System.Drawing.Point(832, 111)
        Me.bs004.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs004.Name = "bs004"
        Me.bs004.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs004.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs004.Size = New System.Drawing.Size(152, 21)
        Me.bs004.TabIndex = 24
        '
        'pbs003
        '
        Me.pbs003.Location = New System.Drawing.Point(631, 85)
        Me.pbs003.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs003.Name = "pbs003"
        Me.pbs003.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs003.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs003.Size = New System.Drawing.Size(152, 21)
        Me.pbs003.TabIndex = 2
        '
        'bs003
        '
        Me.bs003.Location = New System.Drawing.Point(832, 85)
        Me.bs003.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs003.Name = "bs003"
        Me.bs003.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs003.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs003.Size = New System.Drawing.Size(152, 21)
        Me.bs003.TabIndex = 23
        '
        'pbs002
        '
        Me.pbs002.Location = New System.Drawing.Point(631, 59)
        Me.pbs002.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs002.Name = "pbs002"
        Me.pbs002.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs002.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs002.Size = New System.Drawing.Size(152, 21)
        Me.pbs002.TabIndex = 1
        '
        'bs002
        '
        Me.bs002.Location = New System.Drawing.Point(832, 59)
        Me.bs002.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs002.Name = "bs002"
        Me.bs002.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs002.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs002.Size = New System.Drawing.Size(152, 21)
        Me.bs002.TabIndex = 22
        '
        'UltraLabel169
        '
        Appearance803.TextHAlignAsString = "Left"
        Appearance803.TextVAlignAsString = "Middle"
        Me.UltraLabel169.Appearance = Appearance803
        Me.UltraLabel169.Location = New System.Drawing.Point(15, 556)
        Me.UltraLabel169.Name = "UltraLabel169"
        Me.UltraLabel169.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel169.TabIndex = 163
        Me.UltraLabel169.Text = "  IV. ДОЛГОРОЧНИ ФИНАНСИСКИ СРЕДСТВА     (022+023+024+025+026+030)"
        '
        'pbs001
        '
        Me.pbs001.Location = New System.Drawing.Point(631, 34)
        Me.pbs001.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs001.Name = "pbs001"
        Me.pbs001.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs001.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs001.Size = New System.Drawing.Size(152, 21)
        Me.pbs001.TabIndex = 0
        '
        'bs001
        '
        Me.bs001.Location = New System.Drawing.Point(832, 34)
        Me.bs001.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs001.Name = "bs001"
        Me.bs001.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs001.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs001.Size = New System.Drawing.Size(152, 21)
        Me.bs001.TabIndex = 21
        '
        'UltraLabel170
        '
        Appearance806.TextHAlignAsString = "Left"
        Appearance806.TextVAlignAsString = "Middle"
        Me.UltraLabel170.Appearance = Appearance806
        Me.UltraLabel170.Location = New System.Drawing.Point(789, 555)
        Me.UltraLabel170.Name = "UltraLabel170"
        Me.UltraLabel170.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel170.TabIndex = 161
        Me.UltraLabel170.Text = "021"
        '
        'UltraLabel171
        '
        Appearance807.TextHAlignAsString = "Left"
        Appearance807.TextVAlignAsString = "Middle"
        Me.UltraLabel171.Appearance = Appearance807
        Me.UltraLabel171.Location = New System.Drawing.Point(15, 529)
        Me.UltraLabel171.Name = "UltraLabel171"
        Me.UltraLabel171.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel171.TabIndex = 159
        Me.UltraLabel171.Text = " III. ВЛОЖУВАЊА ВО НЕДВИЖНОСТИ"
        '
        'UltraLabel172
        '
        Appearance808.TextHAlignAsString = "Left"
        Appearance808.TextVAlignAsString = "Middle"
        Me.UltraLabel172.Appearance = Appearance808
        Me.UltraLabel172.Location = New System.Drawing.Point(789, 528)
        Me.UltraLabel172.Name = "UltraLabel172"
        Me.UltraLabel172.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel172.TabIndex = 160
        Me.UltraLabel172.Text = "020"
        '
        'UltraLabel173
        '
        Appearance809.TextHAlignAsString = "Left"
        Appearance809.TextVAlignAsString = "Middle"
        Me.UltraLabel173.Appearance = Appearance809
        Me.UltraLabel173.Location = New System.Drawing.Point(15, 502)
        Me.UltraLabel173.Name = "UltraLabel173"
        Me.UltraLabel173.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel173.TabIndex = 164
        Me.UltraLabel173.Text = " Останати материјални средства"
        '
        'UltraLabel174
        '
        Appearance810.TextHAlignAsString = "Left"
        Appearance810.TextVAlignAsString = "Middle"
        Me.UltraLabel174.Appearance = Appearance810
        Me.UltraLabel174.Location = New System.Drawing.Point(789, 502)
        Me.UltraLabel174.Name = "UltraLabel174"
        Me.UltraLabel174.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel174.TabIndex = 168
        Me.UltraLabel174.Text = "019"
        '
        'UltraLabel175
        '
        Appearance811.TextHAlignAsString = "Left"
        Appearance811.TextVAlignAsString = "Middle"
        Me.UltraLabel175.Appearance = Appearance811
        Me.UltraLabel175.Location = New System.Drawing.Point(15, 476)
        Me.UltraLabel175.Name = "UltraLabel175"
        Me.UltraLabel175.Size = New System.Drawing.Size(601, 20)
        Me.UltraLabel175.TabIndex = 169
        Me.UltraLabel175.Text = " Материјални средства во подготовка"
        '
        'UltraLabel176
        '
        Appearance812.TextHAlignAsString = "Left"
        Appearance812.TextVAlignAsString = "Middle"
        Me.UltraLabel176.Appearance = Appearance812
    End Sub

End Class
