Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'UltraTabPageControl12
        '
        Me.UltraTabPageControl12.Controls.Add(Me.pbs047)
        Me.UltraTabPageControl12.Controls.Add(Me.bs047)
        Me.UltraTabPageControl12.Controls.Add(Me.pbs046)
        Me.UltraTabPageControl12.Controls.Add(Me.bs046)
        Me.UltraTabPageControl12.Controls.Add(Me.pbs045)
        Me.UltraTabPageControl12.Controls.Add(Me.bs045)
        Me.UltraTabPageControl12.Controls.Add(Me.pbs044)
        Me.UltraTabPageControl12.Controls.Add(Me.bs044)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel273)
        Me.UltraTabPageControl12.Controls.Add(Me.pbs043)
        Me.UltraTabPageControl12.Controls.Add(Me.bs043)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel274)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel275)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel276)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel277)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel278)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel279)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel280)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel281)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel282)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel283)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel284)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel285)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel286)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel287)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel288)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel289)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel290)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel291)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel292)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel293)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel294)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel295)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel296)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel297)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel298)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel299)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel300)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel301)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel302)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel303)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel304)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel305)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel306)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel307)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel308)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel309)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel310)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel311)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel312)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel313)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraLabel314)
        Me.UltraTabPageControl12.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl12.Name = "UltraTabPageControl12"
        Me.UltraTabPageControl12.Size = New System.Drawing.Size(998, 585)
        '
        'UltraLabel930
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel930.Appearance = Appearance1
        Me.UltraLabel930.Location = New System.Drawing.Point(836, 9)
        Me.UltraLabel930.Name = "UltraLabel930"
        Me.UltraLabel930.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel930.TabIndex = 238
        Me.UltraLabel930.Text = "ТЕКОВНА"
        '
        'UltraLabel931
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel931.Appearance = Appearance2
        Me.UltraLabel931.Location = New System.Drawing.Point(635, 9)
        Me.UltraLabel931.Name = "UltraLabel931"
        Me.UltraLabel931.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel931.TabIndex = 237
        Me.UltraLabel931.Text = "ПРЕТХОДНА"
        '
        'pbs063
        '
        Me.pbs063.Location = New System.Drawing.Point(635, 556)
        Me.pbs063.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs063.Name = "pbs063"
        Me.pbs063.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs063.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs063.Size = New System.Drawing.Size(152, 21)
        Me.pbs063.TabIndex = 20
        '
        'bs063
        '
        Me.bs063.Location = New System.Drawing.Point(836, 556)
        Me.bs063.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs063.Name = "bs063"
        Me.bs063.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs063.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs063.Size = New System.Drawing.Size(152, 21)
        Me.bs063.TabIndex = 41
        '
        'pbs062
        '
        Me.pbs062.Location = New System.Drawing.Point(635, 529)
        Me.pbs062.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs062.Name = "pbs062"
        Me.pbs062.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs062.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs062.Size = New System.Drawing.Size(152, 21)
        Me.pbs062.TabIndex = 19
        '
        'bs062
        '
        Me.bs062.Location = New System.Drawing.Point(836, 529)
        Me.bs062.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs062.Name = "bs062"
        Me.bs062.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs062.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs062.Size = New System.Drawing.Size(152, 21)
        Me.bs062.TabIndex = 40
        '
        'pbs061
        '
        Me.pbs061.Location = New System.Drawing.Point(635, 502)
        Me.pbs061.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs061.Name = "pbs061"
        Me.pbs061.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs061.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs061.Size = New System.Drawing.Size(152, 21)
        Me.pbs061.TabIndex = 18
        '
        'bs061
        '
        Me.bs061.Location = New System.Drawing.Point(836, 502)
        Me.bs061.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs061.Name = "bs061"
        Me.bs061.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs061.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs061.Size = New System.Drawing.Size(152, 21)
        Me.bs061.TabIndex = 39
        '
        'pbs056
        '
        Me.pbs056.Location = New System.Drawing.Point(635, 372)
        Me.pbs056.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs056.Name = "pbs056"
        Me.pbs056.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs056.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs056.Size = New System.Drawing.Size(152, 21)
        Me.pbs056.TabIndex = 13
        '
        'bs056
        '
        Me.bs056.Location = New System.Drawing.Point(836, 372)
        Me.bs056.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs056.Name = "bs056"
        Me.bs056.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs056.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs056.Size = New System.Drawing.Size(152, 21)
        Me.bs056.TabIndex = 34
        '
        'pbs060
        '
        Me.pbs060.Location = New System.Drawing.Point(635, 475)
        Me.pbs060.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs060.Name = "pbs060"
        Me.pbs060.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs060.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs060.Size = New System.Drawing.Size(152, 21)
        Me.pbs060.TabIndex = 17
        '
        'bs060
        '
        Me.bs060.Location = New System.Drawing.Point(836, 475)
        Me.bs060.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs060.Name = "bs060"
        Me.bs060.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs060.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs060.Size = New System.Drawing.Size(152, 21)
        Me.bs060.TabIndex = 38
        '
        'pbs055
        '
        Me.pbs055.Location = New System.Drawing.Point(635, 345)
        Me.pbs055.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs055.Name = "pbs055"
        Me.pbs055.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs055.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs055.Size = New System.Drawing.Size(152, 21)
        Me.pbs055.TabIndex = 12
        '
        'bs055
        '
        Me.bs055.Location = New System.Drawing.Point(836, 345)
        Me.bs055.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs055.Name = "bs055"
        Me.bs055.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs055.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs055.Size = New System.Drawing.Size(152, 21)
        Me.bs055.TabIndex = 33
        '
        'pbs059
        '
        Me.pbs059.Location = New System.Drawing.Point(635, 450)
        Me.pbs059.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs059.Name = "pbs059"
        Me.pbs059.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs059.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs059.Size = New System.Drawing.Size(152, 21)
        Me.pbs059.TabIndex = 16
        '
        'bs059
        '
        Me.bs059.Location = New System.Drawing.Point(836, 450)
        Me.bs059.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs059.Name = "bs059"
        Me.bs059.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs059.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs059.Size = New System.Drawing.Size(152, 21)
        Me.bs059.TabIndex = 37
        '
        'pbs054
        '
        Me.pbs054.Location = New System.Drawing.Point(635, 320)
        Me.pbs054.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs054.Name = "pbs054"
        Me.pbs054.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs054.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs054.Size = New System.Drawing.Size(152, 21)
        Me.pbs054.TabIndex = 11
        '
        'bs054
        '
        Me.bs054.Location = New System.Drawing.Point(836, 320)
        Me.bs054.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs054.Name = "bs054"
        Me.bs054.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs054.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs054.Size = New System.Drawing.Size(152, 21)
        Me.bs054.TabIndex = 32
        '
        'pbs058
        '
        Me.pbs058.Location = New System.Drawing.Point(635, 424)
        Me.pbs058.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs058.Name = "pbs058"
        Me.pbs058.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs058.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs058.Size = New System.Drawing.Size(152, 21)
        Me.pbs058.TabIndex = 15
        '
        'bs058
        '
        Me.bs058.Location = New System.Drawing.Point(836, 424)
        Me.bs058.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs058.Name = "bs058"
        Me.bs058.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs058.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs058.Size = New System.Drawing.Size(152, 21)
        Me.bs058.TabIndex = 36
        '
        'pbs053
        '
        Me.pbs053.Location = New System.Drawing.Point(635, 294)
        Me.pbs053.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs053.Name = "pbs053"
        Me.pbs053.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs053.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs053.Size = New System.Drawing.Size(152, 21)
        Me.pbs053.TabIndex = 10
        '
        'bs053
        '
        Me.bs053.Location = New System.Drawing.Point(836, 294)
        Me.bs053.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs053.Name = "bs053"
        Me.bs053.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs053.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs053.Size = New System.Drawing.Size(152, 21)
        Me.bs053.TabIndex = 31
        '
        'pbs057
        '
        Me.pbs057.Location = New System.Drawing.Point(635, 398)
        Me.pbs057.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs057.Name = "pbs057"
        Me.pbs057.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs057.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs057.Size = New System.Drawing.Size(152, 21)
        Me.pbs057.TabIndex = 14
        '
        'bs057
        '
        Me.bs057.Location = New System.Drawing.Point(836, 398)
        Me.bs057.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs057.Name = "bs057"
        Me.bs057.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs057.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs057.Size = New System.Drawing.Size(152, 21)
        Me.bs057.TabIndex = 35
        '
        'pbs052
        '
        Me.pbs052.Location = New System.Drawing.Point(635, 268)
        Me.pbs052.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs052.Name = "pbs052"
        Me.pbs052.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs052.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs052.Size = New System.Drawing.Size(152, 21)
        Me.pbs052.TabIndex = 9
        '
        'bs052
        '
        Me.bs052.Location = New System.Drawing.Point(836, 268)
        Me.bs052.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs052.Name = "bs052"
        Me.bs052.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs052.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs052.Size = New System.Drawing.Size(152, 21)
        Me.bs052.TabIndex = 30
        '
        'pbs051
        '
        Me.pbs051.Location = New System.Drawing.Point(635, 242)
        Me.pbs051.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs051.Name = "pbs051"
        Me.pbs051.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs051.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs051.Size = New System.Drawing.Size(152, 21)
        Me.pbs051.TabIndex = 8
        '
        'bs051
        '
        Me.bs051.Location = New System.Drawing.Point(836, 242)
        Me.bs051.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs051.Name = "bs051"
        Me.bs051.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs051.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs051.Size = New System.Drawing.Size(152, 21)
        Me.bs051.TabIndex = 29
        '
        'pbs050
        '
        Me.pbs050.Location = New System.Drawing.Point(635, 216)
        Me.pbs050.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs050.Name = "pbs050"
        Me.pbs050.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs050.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs050.Size = New System.Drawing.Size(152, 21)
        Me.pbs050.TabIndex = 7
        '
        'bs050
        '
        Me.bs050.Location = New System.Drawing.Point(836, 216)
        Me.bs050.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs050.Name = "bs050"
        Me.bs050.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs050.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs050.Size = New System.Drawing.Size(152, 21)
        Me.bs050.TabIndex = 28
        '
        'pbs049
        '
        Me.pbs049.Location = New System.Drawing.Point(635, 190)
        Me.pbs049.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs049.Name = "pbs049"
        Me.pbs049.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs049.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs049.Size = New System.Drawing.Size(152, 21)
        Me.pbs049.TabIndex = 6
        '
        'bs049
        '
        Me.bs049.Location = New System.Drawing.Point(836, 190)
        Me.bs049.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs049.Name = "bs049"
        Me.bs049.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs049.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs049.Size = New System.Drawing.Size(152, 21)
        Me.bs049.TabIndex = 27
        '
        'pbs048
        '
        Me.pbs048.Location = New System.Drawing.Point(635, 164)
        Me.pbs048.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs048.Name = "pbs048"
        Me.pbs048.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs048.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs048.Size = New System.Drawing.Size(152, 21)
        Me.pbs048.TabIndex = 5
        '
        'bs048
        '
        Me.bs048.Location = New System.Drawing.Point(836, 164)
        Me.bs048.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs048.Name = "bs048"
        Me.bs048.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs048.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs048.Size = New System.Drawing.Size(152, 21)
        Me.bs048.TabIndex = 26
        '
        'pbs047
        '
        Me.pbs047.Location = New System.Drawing.Point(635, 138)
        Me.pbs047.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs047.Name = "pbs047"
        Me.pbs047.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs047.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs047.Size = New System.Drawing.Size(152, 21)
        Me.pbs047.TabIndex = 4
        '
        'bs047
        '
        Me.bs047.Location = New System.Drawing.Point(836, 138)
        Me.bs047.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs047.Name = "bs047"
        Me.bs047.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs047.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs047.Size = New System.Drawing.Size(152, 21)
        Me.bs047.TabIndex = 25
        '
        'pbs046
        '
        Me.pbs046.Location = New System.Drawing.Point(635, 112)
        Me.pbs046.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs046.Name = "pbs046"
        Me.pbs046.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs046.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs046.Size = New System.Drawing.Size(152, 21)
        Me.pbs046.TabIndex = 3
        '
        'bs046
        '
        Me.bs046.Location = New System.Drawing.Point(836, 112)
        Me.bs046.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs046.Name = "bs046"
        Me.bs046.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs046.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs046.Size = New System.Drawing.Size(152, 21)
        Me.bs046.TabIndex = 24
        '
        'pbs045
        '
        Me.pbs045.Location = New System.Drawing.Point(635, 86)
        Me.pbs045.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs045.Name = "pbs045"
        Me.pbs045.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs045.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs045.Size = New System.Drawing.Size(152, 21)
        Me.pbs045.TabIndex = 2
        '
        'bs045
        '
        Me.bs045.Location = New System.Drawing.Point(836, 86)
        Me.bs045.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs045.Name = "bs045"
        Me.bs045.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs045.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs045.Size = New System.Drawing.Size(152, 21)
        Me.bs045.TabIndex = 23
        '
        'pbs044
        '
        Me.pbs044.Location = New System.Drawing.Point(635, 60)
        Me.pbs044.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs044.Name = "pbs044"
        Me.pbs044.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs044.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs044.Size = New System.Drawing.Size(152, 21)
        Me.pbs044.TabIndex = 1
        '
        'bs044
        '
        Me.bs044.Location = New System.Drawing.Point(836, 60)
        Me.bs044.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs044.Name = "bs044"
        Me.bs044.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs044.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs044.Size = New System.Drawing.Size(152, 21)
        Me.bs044.TabIndex = 22
        '
        'UltraLabel273
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel273.Appearance = Appearance4
        Me.UltraLabel273.Location = New System.Drawing.Point(19, 557)
        Me.UltraLabel273.Name = "UltraLabel273"
        Me.UltraLabel273.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel273.TabIndex = 226
        Me.UltraLabel273.Text = " ВКУПНА АКТИВА: СРЕДСТВА   (001+035+036+044+062)   "
        '
        'pbs043
        '
        Me.pbs043.Location = New System.Drawing.Point(635, 35)
        Me.pbs043.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs043.Name = "pbs043"
        Me.pbs043.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs043.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs043.Size = New System.Drawing.Size(152, 21)
        Me.pbs043.TabIndex = 0
        '
        'bs043
        '
        Me.bs043.Location = New System.Drawing.Point(836, 35)
        Me.bs043.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs043.Name = "bs043"
        Me.bs043.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs043.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs043.Size = New System.Drawing.Size(152, 21)
        Me.bs043.TabIndex = 21
        '
        'UltraLabel274
        '
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel274.Appearance = Appearance5
        Me.UltraLabel274.Location = New System.Drawing.Point(793, 556)
        Me.UltraLabel274.Name = "UltraLabel274"
        Me.UltraLabel274.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel274.TabIndex = 224
        Me.UltraLabel274.Text = "063"
        '
        'UltraLabel275
        '
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel275.Appearance = Appearance6
        Me.UltraLabel275.Location = New System.Drawing.Point(19, 530)
        Me.UltraLabel275.Name = "UltraLabel275"
        Me.UltraLabel275.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel275.TabIndex = 222
        Me.UltraLabel275.Text = " VI.ПЛАТЕНИ ТРОШОЦИ ЗА ИДНИТЕ ПЕРИОДИ И ПРЕСМЕТАНИ ПРИХОДИ (АВР)"
        '
        'UltraLabel276
        '
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel276.Appearance = Appearance7
        Me.UltraLabel276.Location = New System.Drawing.Point(793, 529)
        Me.UltraLabel276.Name = "UltraLabel276"
        Me.UltraLabel276.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel276.TabIndex = 223
        Me.UltraLabel276.Text = "062"
        '
        'UltraLabel277
        '
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel277.Appearance = Appearance8
        Me.UltraLabel277.Location = New System.Drawing.Point(19, 503)
        Me.UltraLabel277.Name = "UltraLabel277"
        Me.UltraLabel277.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel277.TabIndex = 227
        Me.UltraLabel277.Text = " Парични еквиваленти"
        '
        'UltraLabel278
        '
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel278.Appearance = Appearance9
        Me.UltraLabel278.Location = New System.Drawing.Point(793, 503)
        Me.UltraLabel278.Name = "UltraLabel278"
        Me.UltraLabel278.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel278.TabIndex = 231
        Me.UltraLabel278.Text = "061"
        '
        'UltraLabel279
        '
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel279.Appearance = Appearance10
        Me.UltraLabel279.Location = New System.Drawing.Point(19, 477)
        Me.UltraLabel279.Name = "UltraLabel279"
        Me.UltraLabel279.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel279.TabIndex = 232
        Me.UltraLabel279.Text = " Парични средства"
        '
        'UltraLabel280
        '
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel280.Appearance = Appearance11
        Me.UltraLabel280.Location = New System.Drawing.Point(795, 399)
        Me.UltraLabel280.Name = "UltraLabel280"
        Me.UltraLabel280.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel280.TabIndex = 230
        Me.UltraLabel280.Text = "057"
        '
        'UltraLabel281
        '
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel281.Appearance = Appearance12
        Me.UltraLabel281.Location = New System.Drawing.Point(21, 373)
        Me.UltraLabel281.Name = "UltraLabel281"
        Me.UltraLabel281.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel281.TabIndex = 228
        Me.UltraLabel281.Text = " Побарувања по дадени заеми на поврзани  друштва"
        '
        'UltraLabel282
        '
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel282.Appearance = Appearance13
        Me.UltraLabel282.Location = New System.Drawing.Point(793, 217)
        Me.UltraLabel282.Name = "UltraLabel282"
        Me.UltraLabel282.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel282.TabIndex = 229
        Me.UltraLabel282.Text = "050"
        '
        'UltraLabel283
        '
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel283.Appearance = Appearance14
        Me.UltraLabel283.Location = New System.Drawing.Point(19, 191)
        Me.UltraLabel283.Name = "UltraLabel283"
        Me.UltraLabel283.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel283.TabIndex = 225
        Me.UltraLabel283.Text = " Побарувања од државата по основ на даноци,  придонеси, царина, акцизи и за оста" & _
    "нати давачки кон државата (претплати)"
        '
        'UltraLabel284
        '
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel284.Appearance = Appearance15
        Me.UltraLabel284.Location = New System.Drawing.Point(793, 477)
        Me.UltraLabel284.Name = "UltraLabel284"
        Me.UltraLabel284.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel284.TabIndex = 200
        Me.UltraLabel284.Text = "060"
        '
        'UltraLabel285
        '
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel285.Appearance = Appearance16
        Me.UltraLabel285.Location = New System.Drawing.Point(19, 451)
        Me.UltraLabel285.Name = "UltraLabel285"
        Me.UltraLabel285.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel285.TabIndex = 199
        Me.UltraLabel285.Text = " V. ПАРИЧНИ СРЕДСТВА И ПАРИЧНИ ЕКВИВАЛЕНТИ  (060+061)"
        '
        'UltraLabel286
        '
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel286.Appearance = Appearance17
        Me.UltraLabel286.Location = New System.Drawing.Point(795, 373)
        Me.UltraLabel286.Name = "UltraLabel286"
        Me.UltraLabel286.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel286.TabIndex = 202
        Me.UltraLabel286.Text = "056"
        '
        'UltraLabel287
        '
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel287.Appearance = Appearance18
        Me.UltraLabel287.Location = New System.Drawing.Point(21, 347)
        Me.UltraLabel287.Name = "UltraLabel287"
        Me.UltraLabel287.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel287.TabIndex = 205
        Me.UltraLabel287.Text = " Вложувања според објективната вредност преку  добивката или загубата"
        '
        'UltraLabel288
        '
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel288.Appearance = Appearance19
        Me.UltraLabel288.Location = New System.Drawing.Point(793, 191)
        Me.UltraLabel288.Name = "UltraLabel288"
        Me.UltraLabel288.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel288.TabIndex = 204
        Me.UltraLabel288.Text = "049"
        '
        'UltraLabel289
        '
        Appearance20.TextHAlignAsString = "Left"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel289.Appearance = Appearance20
        Me.UltraLabel289.Location = New System.Drawing.Point(19, 165)
        Me.UltraLabel289.Name = "UltraLabel289"
        Me.UltraLabel289.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel289.TabIndex = 203
        Me.UltraLabel289.Text = " Побарувања за дадени аванси на добавувачи"
        '
        'UltraLabel290
        '
        Appearance21.TextHAlignAsString = "Left"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel290.Appearance = Appearance21
        Me.UltraLabel290.Location = New System.Drawing.Point(793, 451)
        Me.UltraLabel290.Name = "UltraLabel290"
        Me.UltraLabel290.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel290.TabIndex = 198
        Me.UltraLabel290.Text = "059"
        '
        'UltraLabel291
        '
        Appearance22.TextHAlignAsString = "Left"
        Appearance22.TextVAlignAsString = "Middle"
        Me.UltraLabel291.Appearance = Appearance22
        Me.UltraLabel291.Location = New System.Drawing.Point(19, 425)
        Me.UltraLabel291.Name = "UltraLabel291"
        Me.UltraLabel291.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel291.TabIndex = 193
        Me.UltraLabel291.Text = " Останати краткорочни финансиски средства"
        '
        'UltraLabel292
        '
        Appearance23.TextHAlignAsString = "Left"
        Appearance23.TextVAlignAsString = "Middle"
        Me.UltraLabel292.Appearance = Appearance23
        Me.UltraLabel292.Location = New System.Drawing.Point(795, 347)
        Me.UltraLabel292.Name = "UltraLabel292"
        Me.UltraLabel292.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel292.TabIndex = 192
        Me.UltraLabel292.Text = "055"
        '
        'UltraLabel293
        '
        Appearance24.TextHAlignAsString = "Left"
        Appearance24.TextVAlignAsString = "Middle"
        Me.UltraLabel293.Appearance = Appearance24
        Me.UltraLabel293.Location = New System.Drawing.Point(21, 321)
        Me.UltraLabel293.Name = "UltraLabel293"
        Me.UltraLabel293.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel293.TabIndex = 191
        Me.UltraLabel293.Text = " Вложувања кои се чуваат до доспевање "
        '
        'UltraLabel294
        '
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.TextVAlignAsString = "Middle"
        Me.UltraLabel294.Appearance = Appearance25
    End Sub

End Class
