Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        Dim Appearance241 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance242 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance243 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance244 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance245 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance246 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance247 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance248 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance249 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance250 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance251 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance252 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance253 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance254 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance255 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance256 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance257 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance259 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance260 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance261 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance262 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance263 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance264 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance265 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance266 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance267 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        pp721.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp721.Size = New System.Drawing.Size(152, 21)
        pp721.TabIndex = 40
        'UltraLabel839
        Appearance241.TextHAlignAsString = "Left"
        Appearance241.TextVAlignAsString = "Middle"
        UltraLabel839.Appearance = Appearance241
        UltraLabel839.Location = New System.Drawing.Point(783, 531)
        UltraLabel839.Name = "UltraLabel839"
        UltraLabel839.Size = New System.Drawing.Size(35, 20)
        UltraLabel839.TabIndex = 341
        UltraLabel839.Text = "721"
        'ppp720
        ppp720.Location = New System.Drawing.Point(623, 501)
        ppp720.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp720.Name = "ppp720"
        ppp720.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp720.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp720.Size = New System.Drawing.Size(152, 21)
        ppp720.TabIndex = 18
        'pp720
        pp720.Location = New System.Drawing.Point(824, 502)
        pp720.MaskInput = "-nnn,nnn,nnn,nnn"
        pp720.Name = "pp720"
        pp720.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp720.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp720.Size = New System.Drawing.Size(152, 21)
        pp720.TabIndex = 39
        'ppp719
        ppp719.Location = New System.Drawing.Point(623, 476)
        ppp719.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp719.Name = "ppp719"
        ppp719.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp719.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp719.Size = New System.Drawing.Size(152, 21)
        ppp719.TabIndex = 17
        'pp719
        pp719.Location = New System.Drawing.Point(824, 477)
        pp719.MaskInput = "-nnn,nnn,nnn,nnn"
        pp719.Name = "pp719"
        pp719.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp719.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp719.Size = New System.Drawing.Size(152, 21)
        pp719.TabIndex = 38
        'ppp718
        ppp718.Location = New System.Drawing.Point(623, 450)
        ppp718.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp718.Name = "ppp718"
        ppp718.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp718.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp718.Size = New System.Drawing.Size(152, 21)
        ppp718.TabIndex = 16
        'pp718
        pp718.Location = New System.Drawing.Point(824, 451)
        pp718.MaskInput = "-nnn,nnn,nnn,nnn"
        pp718.Name = "pp718"
        pp718.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp718.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp718.Size = New System.Drawing.Size(152, 21)
        pp718.TabIndex = 37
        'ppp717
        ppp717.Location = New System.Drawing.Point(623, 424)
        ppp717.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp717.Name = "ppp717"
        ppp717.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp717.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp717.Size = New System.Drawing.Size(152, 21)
        ppp717.TabIndex = 15
        'pp717
        pp717.Location = New System.Drawing.Point(824, 425)
        pp717.MaskInput = "-nnn,nnn,nnn,nnn"
        pp717.Name = "pp717"
        pp717.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp717.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp717.Size = New System.Drawing.Size(152, 21)
        pp717.TabIndex = 36
        'ppp716
        ppp716.Location = New System.Drawing.Point(623, 398)
        ppp716.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp716.Name = "ppp716"
        ppp716.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp716.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp716.Size = New System.Drawing.Size(152, 21)
        ppp716.TabIndex = 14
        'pp716
        pp716.Location = New System.Drawing.Point(824, 399)
        pp716.MaskInput = "-nnn,nnn,nnn,nnn"
        pp716.Name = "pp716"
        pp716.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp716.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp716.Size = New System.Drawing.Size(152, 21)
        pp716.TabIndex = 35
        'ppp715
        ppp715.Location = New System.Drawing.Point(623, 372)
        ppp715.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp715.Name = "ppp715"
        ppp715.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp715.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp715.Size = New System.Drawing.Size(152, 21)
        ppp715.TabIndex = 13
        'pp715
        pp715.Location = New System.Drawing.Point(824, 373)
        pp715.MaskInput = "-nnn,nnn,nnn,nnn"
        pp715.Name = "pp715"
        pp715.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp715.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp715.Size = New System.Drawing.Size(152, 21)
        pp715.TabIndex = 34
        'UltraLabel617
        Appearance242.TextHAlignAsString = "Left"
        Appearance242.TextVAlignAsString = "Middle"
        UltraLabel617.Appearance = Appearance242
        UltraLabel617.Location = New System.Drawing.Point(781, 374)
        UltraLabel617.Name = "UltraLabel617"
        UltraLabel617.Size = New System.Drawing.Size(35, 20)
        UltraLabel617.TabIndex = 328
        UltraLabel617.Text = "715"
        'UltraLabel647
        Appearance243.TextHAlignAsString = "Left"
        Appearance243.TextVAlignAsString = "Middle"
        UltraLabel647.Appearance = Appearance243
        UltraLabel647.Location = New System.Drawing.Point(783, 504)
        UltraLabel647.Name = "UltraLabel647"
        UltraLabel647.Size = New System.Drawing.Size(35, 20)
        UltraLabel647.TabIndex = 318
        UltraLabel647.Text = "720"
        'UltraLabel830
        Appearance244.TextHAlignAsString = "Left"
        Appearance244.TextVAlignAsString = "Middle"
        UltraLabel830.Appearance = Appearance244
        UltraLabel830.Location = New System.Drawing.Point(783, 478)
        UltraLabel830.Name = "UltraLabel830"
        UltraLabel830.Size = New System.Drawing.Size(35, 20)
        UltraLabel830.TabIndex = 320
        UltraLabel830.Text = "719"
        'UltraLabel832
        Appearance245.TextHAlignAsString = "Left"
        Appearance245.TextVAlignAsString = "Middle"
        UltraLabel832.Appearance = Appearance245
        UltraLabel832.Location = New System.Drawing.Point(783, 452)
        UltraLabel832.Name = "UltraLabel832"
        UltraLabel832.Size = New System.Drawing.Size(35, 20)
        UltraLabel832.TabIndex = 327
        UltraLabel832.Text = "718"
        'UltraLabel834
        Appearance246.TextHAlignAsString = "Left"
        Appearance246.TextVAlignAsString = "Middle"
        UltraLabel834.Appearance = Appearance246
        UltraLabel834.Location = New System.Drawing.Point(783, 426)
        UltraLabel834.Name = "UltraLabel834"
        UltraLabel834.Size = New System.Drawing.Size(35, 20)
        UltraLabel834.TabIndex = 322
        UltraLabel834.Text = "717"
        'UltraLabel836
        Appearance247.TextHAlignAsString = "Left"
        Appearance247.TextVAlignAsString = "Middle"
        UltraLabel836.Appearance = Appearance247
        UltraLabel836.Location = New System.Drawing.Point(783, 400)
        UltraLabel836.Name = "UltraLabel836"
        UltraLabel836.Size = New System.Drawing.Size(35, 20)
        UltraLabel836.TabIndex = 323
        UltraLabel836.Text = "716"
        'ppp714
        ppp714.Location = New System.Drawing.Point(623, 345)
        ppp714.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp714.Name = "ppp714"
        ppp714.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp714.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp714.Size = New System.Drawing.Size(152, 21)
        ppp714.TabIndex = 12
        'pp714
        pp714.Location = New System.Drawing.Point(824, 346)
        pp714.MaskInput = "-nnn,nnn,nnn,nnn"
        pp714.Name = "pp714"
        pp714.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp714.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp714.Size = New System.Drawing.Size(152, 21)
        pp714.TabIndex = 33
        'ppp713
        ppp713.Location = New System.Drawing.Point(623, 320)
        ppp713.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp713.Name = "ppp713"
        ppp713.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp713.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp713.Size = New System.Drawing.Size(152, 21)
        ppp713.TabIndex = 11
        'pp713
        pp713.Location = New System.Drawing.Point(824, 321)
        pp713.MaskInput = "-nnn,nnn,nnn,nnn"
        pp713.Name = "pp713"
        pp713.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp713.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp713.Size = New System.Drawing.Size(152, 21)
        pp713.TabIndex = 32
        'ppp712
        ppp712.Location = New System.Drawing.Point(623, 294)
        ppp712.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp712.Name = "ppp712"
        ppp712.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp712.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp712.Size = New System.Drawing.Size(152, 21)
        ppp712.TabIndex = 10
        'pp712
        pp712.Location = New System.Drawing.Point(824, 295)
        pp712.MaskInput = "-nnn,nnn,nnn,nnn"
        pp712.Name = "pp712"
        pp712.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp712.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp712.Size = New System.Drawing.Size(152, 21)
        pp712.TabIndex = 31
        'ppp711
        ppp711.Location = New System.Drawing.Point(623, 268)
        ppp711.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp711.Name = "ppp711"
        ppp711.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp711.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp711.Size = New System.Drawing.Size(152, 21)
        ppp711.TabIndex = 9
        'pp711
        pp711.Location = New System.Drawing.Point(824, 269)
        pp711.MaskInput = "-nnn,nnn,nnn,nnn"
        pp711.Name = "pp711"
        pp711.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp711.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp711.Size = New System.Drawing.Size(152, 21)
        pp711.TabIndex = 30
        'ppp710
        ppp710.Location = New System.Drawing.Point(623, 242)
        ppp710.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp710.Name = "ppp710"
        ppp710.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp710.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp710.Size = New System.Drawing.Size(152, 21)
        ppp710.TabIndex = 8
        'pp710
        pp710.Location = New System.Drawing.Point(824, 243)
        pp710.MaskInput = "-nnn,nnn,nnn,nnn"
        pp710.Name = "pp710"
        pp710.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp710.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp710.Size = New System.Drawing.Size(152, 21)
        pp710.TabIndex = 29
        'ppp709
        ppp709.Location = New System.Drawing.Point(623, 216)
        ppp709.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp709.Name = "ppp709"
        ppp709.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp709.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp709.Size = New System.Drawing.Size(152, 21)
        ppp709.TabIndex = 7
        'pp709
        pp709.Location = New System.Drawing.Point(824, 217)
        pp709.MaskInput = "-nnn,nnn,nnn,nnn"
        pp709.Name = "pp709"
        pp709.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp709.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp709.Size = New System.Drawing.Size(152, 21)
        pp709.TabIndex = 28
        'ppp708
        ppp708.Location = New System.Drawing.Point(623, 190)
        ppp708.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp708.Name = "ppp708"
        ppp708.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp708.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp708.Size = New System.Drawing.Size(152, 21)
        ppp708.TabIndex = 6
        'pp708
        pp708.Location = New System.Drawing.Point(824, 191)
        pp708.MaskInput = "-nnn,nnn,nnn,nnn"
        pp708.Name = "pp708"
        pp708.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp708.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp708.Size = New System.Drawing.Size(152, 21)
        pp708.TabIndex = 27
        'ppp707
        ppp707.Location = New System.Drawing.Point(623, 164)
        ppp707.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp707.Name = "ppp707"
        ppp707.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp707.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp707.Size = New System.Drawing.Size(152, 21)
        ppp707.TabIndex = 5
        'pp707
        pp707.Location = New System.Drawing.Point(824, 165)
        pp707.MaskInput = "-nnn,nnn,nnn,nnn"
        pp707.Name = "pp707"
        pp707.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp707.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp707.Size = New System.Drawing.Size(152, 21)
        pp707.TabIndex = 26
        'ppp706
        ppp706.Location = New System.Drawing.Point(623, 138)
        ppp706.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp706.Name = "ppp706"
        ppp706.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp706.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp706.Size = New System.Drawing.Size(152, 21)
        ppp706.TabIndex = 4
        'pp706
        pp706.Location = New System.Drawing.Point(824, 139)
        pp706.MaskInput = "-nnn,nnn,nnn,nnn"
        pp706.Name = "pp706"
        pp706.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp706.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp706.Size = New System.Drawing.Size(152, 21)
        pp706.TabIndex = 25
        'ppp705
        ppp705.Location = New System.Drawing.Point(623, 112)
        ppp705.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp705.Name = "ppp705"
        ppp705.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp705.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp705.Size = New System.Drawing.Size(152, 21)
        ppp705.TabIndex = 3
        'pp705
        pp705.Location = New System.Drawing.Point(824, 113)
        pp705.MaskInput = "-nnn,nnn,nnn,nnn"
        pp705.Name = "pp705"
        pp705.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp705.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp705.Size = New System.Drawing.Size(152, 21)
        pp705.TabIndex = 24
        'ppp704
        ppp704.Location = New System.Drawing.Point(623, 86)
        ppp704.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp704.Name = "ppp704"
        ppp704.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp704.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp704.Size = New System.Drawing.Size(152, 21)
        ppp704.TabIndex = 2
        'pp704
        pp704.Location = New System.Drawing.Point(824, 87)
        pp704.MaskInput = "-nnn,nnn,nnn,nnn"
        pp704.Name = "pp704"
        pp704.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp704.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp704.Size = New System.Drawing.Size(152, 21)
        pp704.TabIndex = 23
        'ppp703
        ppp703.Location = New System.Drawing.Point(623, 60)
        ppp703.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp703.Name = "ppp703"
        ppp703.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp703.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp703.Size = New System.Drawing.Size(152, 21)
        ppp703.TabIndex = 1
        'pp703
        pp703.Location = New System.Drawing.Point(824, 61)
        pp703.MaskInput = "-nnn,nnn,nnn,nnn"
        pp703.Name = "pp703"
        pp703.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp703.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp703.Size = New System.Drawing.Size(152, 21)
        pp703.TabIndex = 22
        'ppp702
        ppp702.Location = New System.Drawing.Point(623, 35)
        ppp702.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp702.Name = "ppp702"
        ppp702.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp702.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp702.Size = New System.Drawing.Size(152, 21)
        ppp702.TabIndex = 0
        'pp702
        pp702.Location = New System.Drawing.Point(824, 36)
        pp702.MaskInput = "-nnn,nnn,nnn,nnn"
        pp702.Name = "pp702"
        pp702.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp702.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp702.Size = New System.Drawing.Size(152, 21)
        pp702.TabIndex = 21
        'UltraLabel621
        Appearance248.TextHAlignAsString = "Left"
        Appearance248.TextVAlignAsString = "Middle"
        UltraLabel621.Appearance = Appearance248
        UltraLabel621.Location = New System.Drawing.Point(781, 218)
        UltraLabel621.Name = "UltraLabel621"
        UltraLabel621.Size = New System.Drawing.Size(35, 20)
        UltraLabel621.TabIndex = 292
        UltraLabel621.Text = "709"
        'UltraLabel629
        Appearance249.TextHAlignAsString = "Left"
        Appearance249.TextVAlignAsString = "Middle"
        UltraLabel629.Appearance = Appearance249
        UltraLabel629.Location = New System.Drawing.Point(781, 192)
        UltraLabel629.Name = "UltraLabel629"
        UltraLabel629.Size = New System.Drawing.Size(35, 20)
        UltraLabel629.TabIndex = 267
        UltraLabel629.Text = "708"
        'UltraLabel639
        Appearance250.TextHAlignAsString = "Left"
        Appearance250.TextVAlignAsString = "Middle"
        UltraLabel639.Appearance = Appearance250
        UltraLabel639.Location = New System.Drawing.Point(783, 348)
        UltraLabel639.Name = "UltraLabel639"
        UltraLabel639.Size = New System.Drawing.Size(35, 20)
        UltraLabel639.TabIndex = 255
        UltraLabel639.Text = "714"
        'UltraLabel643
        Appearance251.TextHAlignAsString = "Left"
        Appearance251.TextVAlignAsString = "Middle"
        UltraLabel643.Appearance = Appearance251
        UltraLabel643.Location = New System.Drawing.Point(781, 166)
        UltraLabel643.Name = "UltraLabel643"
        UltraLabel643.Size = New System.Drawing.Size(35, 20)
        UltraLabel643.TabIndex = 257
        UltraLabel643.Text = "707"
        'UltraLabel648
        Appearance252.TextHAlignAsString = "Left"
        Appearance252.TextVAlignAsString = "Middle"
        UltraLabel648.Appearance = Appearance252
        UltraLabel648.Location = New System.Drawing.Point(783, 322)
        UltraLabel648.Name = "UltraLabel648"
        UltraLabel648.Size = New System.Drawing.Size(35, 20)
        UltraLabel648.TabIndex = 269
        UltraLabel648.Text = "713"
        'UltraLabel650
        Appearance253.TextHAlignAsString = "Left"
        Appearance253.TextVAlignAsString = "Middle"
        UltraLabel650.Appearance = Appearance253
        UltraLabel650.Location = New System.Drawing.Point(781, 139)
        UltraLabel650.Name = "UltraLabel650"
        UltraLabel650.Size = New System.Drawing.Size(35, 20)
        UltraLabel650.TabIndex = 279
        UltraLabel650.Text = "706"
        'UltraLabel651
        Appearance254.TextHAlignAsString = "Left"
        Appearance254.TextVAlignAsString = "Middle"
        UltraLabel651.Appearance = Appearance254
        UltraLabel651.Location = New System.Drawing.Point(781, 114)
        UltraLabel651.Name = "UltraLabel651"
        UltraLabel651.Size = New System.Drawing.Size(35, 20)
        UltraLabel651.TabIndex = 278
        UltraLabel651.Text = "705"
        'UltraLabel653
        Appearance255.TextHAlignAsString = "Left"
        Appearance255.TextVAlignAsString = "Middle"
        UltraLabel653.Appearance = Appearance255
        UltraLabel653.Location = New System.Drawing.Point(783, 296)
        UltraLabel653.Name = "UltraLabel653"
        UltraLabel653.Size = New System.Drawing.Size(35, 20)
        UltraLabel653.TabIndex = 284
        UltraLabel653.Text = "712"
        'UltraLabel655
        Appearance256.TextHAlignAsString = "Left"
        Appearance256.TextVAlignAsString = "Middle"
        UltraLabel655.Appearance = Appearance256
        UltraLabel655.Location = New System.Drawing.Point(781, 88)
        UltraLabel655.Name = "UltraLabel655"
        UltraLabel655.Size = New System.Drawing.Size(35, 20)
        UltraLabel655.TabIndex = 282
        UltraLabel655.Text = "704"
        'UltraLabel657
        Appearance257.TextHAlignAsString = "Left"
        Appearance257.TextVAlignAsString = "Middle"
        UltraLabel657.Appearance = Appearance257
        UltraLabel657.Location = New System.Drawing.Point(783, 270)
        UltraLabel657.Name = "UltraLabel657"
        UltraLabel657.Size = New System.Drawing.Size(35, 20)
        UltraLabel657.TabIndex = 272
        UltraLabel657.Text = "711"
        'UltraLabel658
        Appearance258.TextHAlignAsString = "Left"
        Appearance258.TextVAlignAsString = "Middle"
        UltraLabel658.Appearance = Appearance258
        UltraLabel658.Location = New System.Drawing.Point(781, 62)
        UltraLabel658.Name = "UltraLabel658"
        UltraLabel658.Size = New System.Drawing.Size(35, 20)
        UltraLabel658.TabIndex = 271
        UltraLabel658.Text = "703"
        'UltraLabel660
        Appearance259.TextHAlignAsString = "Left"
        Appearance259.TextVAlignAsString = "Middle"
        UltraLabel660.Appearance = Appearance259
        UltraLabel660.Location = New System.Drawing.Point(783, 244)
        UltraLabel660.Name = "UltraLabel660"
        UltraLabel660.Size = New System.Drawing.Size(35, 20)
        UltraLabel660.TabIndex = 273
        UltraLabel660.Text = "710"
        'UltraLabel662
        Appearance260.TextHAlignAsString = "Left"
        Appearance260.TextVAlignAsString = "Middle"
        UltraLabel662.Appearance = Appearance260
        UltraLabel662.Location = New System.Drawing.Point(781, 36)
        UltraLabel662.Name = "UltraLabel662"
        UltraLabel662.Size = New System.Drawing.Size(35, 20)
        UltraLabel662.TabIndex = 275
        UltraLabel662.Text = "702"
        'UltraTabPageControl30
        UltraTabPageControl30.Controls.Add(UltraLabel575)
        UltraTabPageControl30.Controls.Add(ppp722)
        UltraTabPageControl30.Controls.Add(pp722)
        UltraTabPageControl30.Controls.Add(UltraLabel788)
        UltraTabPageControl30.Controls.Add(UltraLabel940)
        UltraTabPageControl30.Controls.Add(UltraLabel941)
        UltraTabPageControl30.Controls.Add(UltraLabel585)
        UltraTabPageControl30.Controls.Add(UltraLabel591)
        UltraTabPageControl30.Controls.Add(ppp724)
        UltraTabPageControl30.Controls.Add(pp724)
        UltraTabPageControl30.Controls.Add(ppp723)
        UltraTabPageControl30.Controls.Add(pp723)
        UltraTabPageControl30.Controls.Add(UltraLabel819)
        UltraTabPageControl30.Controls.Add(UltraLabel822)
        UltraTabPageControl30.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabPageControl30.Name = "UltraTabPageControl30"
        UltraTabPageControl30.Size = New System.Drawing.Size(998, 585)
        'UltraLabel575
        Appearance261.TextHAlignAsString = "Left"
        Appearance261.TextVAlignAsString = "Middle"
        UltraLabel575.Appearance = Appearance261
        UltraLabel575.Location = New System.Drawing.Point(45, 32)
        UltraLabel575.Name = "UltraLabel575"
        UltraLabel575.Size = New System.Drawing.Size(573, 20)
        UltraLabel575.TabIndex = 390
        UltraLabel575.Text = "Просечен број на вработени врз основа на состојбата на крајот на месецот"
        'ppp722
        ppp722.Location = New System.Drawing.Point(626, 32)
        ppp722.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp722.Name = "ppp722"
        ppp722.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp722.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp722.Size = New System.Drawing.Size(152, 21)
        ppp722.TabIndex = 387
        'pp722
        pp722.Location = New System.Drawing.Point(827, 33)
        pp722.MaskInput = "-nnn,nnn,nnn,nnn"
        pp722.Name = "pp722"
        pp722.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp722.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp722.Size = New System.Drawing.Size(152, 21)
        pp722.TabIndex = 388
        'UltraLabel788
        Appearance262.TextHAlignAsString = "Left"
        Appearance262.TextVAlignAsString = "Middle"
        UltraLabel788.Appearance = Appearance262
        UltraLabel788.Location = New System.Drawing.Point(786, 35)
        UltraLabel788.Name = "UltraLabel788"
        UltraLabel788.Size = New System.Drawing.Size(35, 20)
        UltraLabel788.TabIndex = 389
        UltraLabel788.Text = "722"
        'UltraLabel940
        Appearance263.TextHAlignAsString = "Center"
        Appearance263.TextVAlignAsString = "Middle"
        UltraLabel940.Appearance = Appearance263
        UltraLabel940.Location = New System.Drawing.Point(829, 8)
        UltraLabel940.Name = "UltraLabel940"
        UltraLabel940.Size = New System.Drawing.Size(152, 20)
        UltraLabel940.TabIndex = 386
        UltraLabel940.Text = "ТЕКОВНА"
        'UltraLabel941
        Appearance264.TextHAlignAsString = "Center"
        Appearance264.TextVAlignAsString = "Middle"
        UltraLabel941.Appearance = Appearance264
        UltraLabel941.Location = New System.Drawing.Point(628, 8)
        UltraLabel941.Name = "UltraLabel941"
        UltraLabel941.Size = New System.Drawing.Size(152, 20)
        UltraLabel941.TabIndex = 385
        UltraLabel941.Text = "ПРЕТХОДНА"
        'UltraLabel585
        Appearance265.TextHAlignAsString = "Left"
        Appearance265.TextVAlignAsString = "Middle"
        UltraLabel585.Appearance = Appearance265
        UltraLabel585.Location = New System.Drawing.Point(45, 85)
        UltraLabel585.Name = "UltraLabel585"
        UltraLabel585.Size = New System.Drawing.Size(573, 20)
        UltraLabel585.TabIndex = 378
        UltraLabel585.Text = "Број на подружници во кои се врши дејност, без седиштето на субјектот"
        'UltraLabel591
        Appearance266.TextHAlignAsString = "Left"
        Appearance266.TextVAlignAsString = "Middle"
        UltraLabel591.Appearance = Appearance266
        UltraLabel591.Location = New System.Drawing.Point(45, 59)
        UltraLabel591.Name = "UltraLabel591"
        UltraLabel591.Size = New System.Drawing.Size(573, 20)
        UltraLabel591.TabIndex = 379
        UltraLabel591.Text = "Просечен број на вработени во седиштето на субјектот врз основа на состојбата на " & _
            "крајот на месецот "
        'ppp724
        ppp724.Location = New System.Drawing.Point(626, 85)
        ppp724.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp724.Name = "ppp724"
        ppp724.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp724.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp724.Size = New System.Drawing.Size(152, 21)
        ppp724.TabIndex = 1
        'pp724
        pp724.Location = New System.Drawing.Point(827, 86)
        pp724.MaskInput = "-nnn,nnn,nnn,nnn"
        pp724.Name = "pp724"
        pp724.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp724.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp724.Size = New System.Drawing.Size(152, 21)
        pp724.TabIndex = 22
        'ppp723
        ppp723.Location = New System.Drawing.Point(626, 59)
        ppp723.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp723.Name = "ppp723"
        ppp723.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        ppp723.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp723.Size = New System.Drawing.Size(152, 21)
        ppp723.TabIndex = 0
        'pp723
        pp723.Location = New System.Drawing.Point(827, 60)
        pp723.MaskInput = "-nnn,nnn,nnn,nnn"
        pp723.Name = "pp723"
        pp723.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pp723.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp723.Size = New System.Drawing.Size(152, 21)
        pp723.TabIndex = 21
        'UltraLabel819
        Appearance267.TextHAlignAsString = "Left"
        Appearance267.TextVAlignAsString = "Middle"
        UltraLabel819.Appearance = Appearance267
        UltraLabel819.Location = New System.Drawing.Point(784, 87)
        UltraLabel819.Name = "UltraLabel819"
        UltraLabel819.Size = New System.Drawing.Size(35, 20)
    End Sub

End Class
