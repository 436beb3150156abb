Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'UltraLabel242
        '
        Me.UltraLabel242.Name = "UltraLabel242"
        Me.UltraLabel242.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel242.TabIndex = 350
        Me.UltraLabel242.Text = " Приходи од укинување на долгорочни резервирања "
        '
        'pp722
        '
        Me.pp722.Location = New System.Drawing.Point(820, 523)
        Me.pp722.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp722.Name = "pp722"
        Me.pp722.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp722.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp722.Size = New System.Drawing.Size(152, 21)
        Me.pp722.TabIndex = 347
        '
        'UltraLabel788
        '
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel788.Appearance = Appearance1
        Me.UltraLabel788.Location = New System.Drawing.Point(779, 525)
        Me.UltraLabel788.Name = "UltraLabel788"
        Me.UltraLabel788.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel788.TabIndex = 345
        Me.UltraLabel788.Text = "722"
        '
        'pp721
        '
        Me.pp721.Location = New System.Drawing.Point(820, 496)
        Me.pp721.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp721.Name = "pp721"
        Me.pp721.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp721.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp721.Size = New System.Drawing.Size(152, 21)
        Me.pp721.TabIndex = 343
        '
        'UltraLabel839
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel839.Appearance = Appearance2
        Me.UltraLabel839.Location = New System.Drawing.Point(779, 498)
        Me.UltraLabel839.Name = "UltraLabel839"
        Me.UltraLabel839.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel839.TabIndex = 341
        Me.UltraLabel839.Text = "721"
        '
        'pp720
        '
        Me.pp720.Location = New System.Drawing.Point(820, 469)
        Me.pp720.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp720.Name = "pp720"
        Me.pp720.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp720.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp720.Size = New System.Drawing.Size(152, 21)
        Me.pp720.TabIndex = 329
        '
        'pp719
        '
        Me.pp719.Location = New System.Drawing.Point(820, 444)
        Me.pp719.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp719.Name = "pp719"
        Me.pp719.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp719.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp719.Size = New System.Drawing.Size(152, 21)
        Me.pp719.TabIndex = 331
        '
        'pp718
        '
        Me.pp718.Location = New System.Drawing.Point(820, 418)
        Me.pp718.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp718.Name = "pp718"
        Me.pp718.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp718.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp718.Size = New System.Drawing.Size(152, 21)
        Me.pp718.TabIndex = 333
        '
        'pp717
        '
        Me.pp717.Location = New System.Drawing.Point(820, 392)
        Me.pp717.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp717.Name = "pp717"
        Me.pp717.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp717.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp717.Size = New System.Drawing.Size(152, 21)
        Me.pp717.TabIndex = 335
        '
        'pp716
        '
        Me.pp716.Location = New System.Drawing.Point(820, 366)
        Me.pp716.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp716.Name = "pp716"
        Me.pp716.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp716.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp716.Size = New System.Drawing.Size(152, 21)
        Me.pp716.TabIndex = 337
        '
        'pp715
        '
        Me.pp715.Location = New System.Drawing.Point(820, 340)
        Me.pp715.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp715.Name = "pp715"
        Me.pp715.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp715.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp715.Size = New System.Drawing.Size(152, 21)
        Me.pp715.TabIndex = 339
        '
        'UltraLabel617
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel617.Appearance = Appearance3
        Me.UltraLabel617.Location = New System.Drawing.Point(777, 341)
        Me.UltraLabel617.Name = "UltraLabel617"
        Me.UltraLabel617.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel617.TabIndex = 328
        Me.UltraLabel617.Text = "715"
        '
        'UltraLabel647
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel647.Appearance = Appearance4
        Me.UltraLabel647.Location = New System.Drawing.Point(779, 471)
        Me.UltraLabel647.Name = "UltraLabel647"
        Me.UltraLabel647.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel647.TabIndex = 318
        Me.UltraLabel647.Text = "720"
        '
        'UltraLabel830
        '
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel830.Appearance = Appearance5
        Me.UltraLabel830.Location = New System.Drawing.Point(779, 445)
        Me.UltraLabel830.Name = "UltraLabel830"
        Me.UltraLabel830.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel830.TabIndex = 320
        Me.UltraLabel830.Text = "719"
        '
        'UltraLabel832
        '
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel832.Appearance = Appearance6
        Me.UltraLabel832.Location = New System.Drawing.Point(779, 419)
        Me.UltraLabel832.Name = "UltraLabel832"
        Me.UltraLabel832.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel832.TabIndex = 327
        Me.UltraLabel832.Text = "718"
        '
        'UltraLabel834
        '
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel834.Appearance = Appearance7
        Me.UltraLabel834.Location = New System.Drawing.Point(779, 393)
        Me.UltraLabel834.Name = "UltraLabel834"
        Me.UltraLabel834.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel834.TabIndex = 322
        Me.UltraLabel834.Text = "717"
        '
        'UltraLabel836
        '
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel836.Appearance = Appearance8
        Me.UltraLabel836.Location = New System.Drawing.Point(779, 367)
        Me.UltraLabel836.Name = "UltraLabel836"
        Me.UltraLabel836.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel836.TabIndex = 323
        Me.UltraLabel836.Text = "716"
        '
        'pp714
        '
        Me.pp714.Location = New System.Drawing.Point(820, 313)
        Me.pp714.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp714.Name = "pp714"
        Me.pp714.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp714.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp714.Size = New System.Drawing.Size(152, 21)
        Me.pp714.TabIndex = 297
        '
        'pp713
        '
        Me.pp713.Location = New System.Drawing.Point(820, 288)
        Me.pp713.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp713.Name = "pp713"
        Me.pp713.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp713.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp713.Size = New System.Drawing.Size(152, 21)
        Me.pp713.TabIndex = 298
        '
        'pp712
        '
        Me.pp712.Location = New System.Drawing.Point(820, 262)
        Me.pp712.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp712.Name = "pp712"
        Me.pp712.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp712.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp712.Size = New System.Drawing.Size(152, 21)
        Me.pp712.TabIndex = 299
        '
        'pp711
        '
        Me.pp711.Location = New System.Drawing.Point(820, 236)
        Me.pp711.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp711.Name = "pp711"
        Me.pp711.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp711.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp711.Size = New System.Drawing.Size(152, 21)
        Me.pp711.TabIndex = 312
        '
        'pp710
        '
        Me.pp710.Location = New System.Drawing.Point(820, 210)
        Me.pp710.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp710.Name = "pp710"
        Me.pp710.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp710.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp710.Size = New System.Drawing.Size(152, 21)
        Me.pp710.TabIndex = 314
        '
        'pp709
        '
        Me.pp709.Location = New System.Drawing.Point(820, 184)
        Me.pp709.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp709.Name = "pp709"
        Me.pp709.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp709.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp709.Size = New System.Drawing.Size(152, 21)
        Me.pp709.TabIndex = 316
        '
        'pp708
        '
        Me.pp708.Location = New System.Drawing.Point(820, 158)
        Me.pp708.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp708.Name = "pp708"
        Me.pp708.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp708.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp708.Size = New System.Drawing.Size(152, 21)
        Me.pp708.TabIndex = 315
        '
        'pp707
        '
        Me.pp707.Location = New System.Drawing.Point(820, 132)
        Me.pp707.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp707.Name = "pp707"
        Me.pp707.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp707.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp707.Size = New System.Drawing.Size(152, 21)
        Me.pp707.TabIndex = 311
        '
        'pp706
        '
        Me.pp706.Location = New System.Drawing.Point(820, 106)
        Me.pp706.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp706.Name = "pp706"
        Me.pp706.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp706.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp706.Size = New System.Drawing.Size(152, 21)
        Me.pp706.TabIndex = 307
        '
        'pp705
        '
        Me.pp705.Location = New System.Drawing.Point(820, 80)
        Me.pp705.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp705.Name = "pp705"
        Me.pp705.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp705.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp705.Size = New System.Drawing.Size(152, 21)
        Me.pp705.TabIndex = 306
        '
        'pp704
        '
        Me.pp704.Location = New System.Drawing.Point(820, 54)
        Me.pp704.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp704.Name = "pp704"
        Me.pp704.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp704.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp704.Size = New System.Drawing.Size(152, 21)
        Me.pp704.TabIndex = 308
        '
        'pp703
        '
        Me.pp703.Location = New System.Drawing.Point(820, 28)
        Me.pp703.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp703.Name = "pp703"
        Me.pp703.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp703.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp703.Size = New System.Drawing.Size(152, 21)
        Me.pp703.TabIndex = 310
        '
        'pp702
        '
        Me.pp702.Location = New System.Drawing.Point(820, 3)
        Me.pp702.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp702.Name = "pp702"
        Me.pp702.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp702.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp702.Size = New System.Drawing.Size(152, 21)
        Me.pp702.TabIndex = 309
        '
        'UltraLabel621
        '
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel621.Appearance = Appearance9
        Me.UltraLabel621.Location = New System.Drawing.Point(777, 185)
        Me.UltraLabel621.Name = "UltraLabel621"
        Me.UltraLabel621.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel621.TabIndex = 292
        Me.UltraLabel621.Text = "709"
        '
        'UltraLabel629
        '
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel629.Appearance = Appearance10
        Me.UltraLabel629.Location = New System.Drawing.Point(777, 159)
        Me.UltraLabel629.Name = "UltraLabel629"
        Me.UltraLabel629.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel629.TabIndex = 267
        Me.UltraLabel629.Text = "708"
        '
        'UltraLabel639
        '
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel639.Appearance = Appearance11
        Me.UltraLabel639.Location = New System.Drawing.Point(779, 315)
        Me.UltraLabel639.Name = "UltraLabel639"
        Me.UltraLabel639.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel639.TabIndex = 255
        Me.UltraLabel639.Text = "714"
        '
        'UltraLabel643
        '
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel643.Appearance = Appearance12
        Me.UltraLabel643.Location = New System.Drawing.Point(777, 133)
        Me.UltraLabel643.Name = "UltraLabel643"
        Me.UltraLabel643.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel643.TabIndex = 257
        Me.UltraLabel643.Text = "707"
        '
        'UltraLabel648
        '
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel648.Appearance = Appearance13
        Me.UltraLabel648.Location = New System.Drawing.Point(779, 289)
        Me.UltraLabel648.Name = "UltraLabel648"
        Me.UltraLabel648.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel648.TabIndex = 269
        Me.UltraLabel648.Text = "713"
        '
        'UltraLabel650
        '
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel650.Appearance = Appearance14
        Me.UltraLabel650.Location = New System.Drawing.Point(777, 106)
        Me.UltraLabel650.Name = "UltraLabel650"
        Me.UltraLabel650.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel650.TabIndex = 279
        Me.UltraLabel650.Text = "706"
        '
        'UltraLabel651
        '
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel651.Appearance = Appearance15
        Me.UltraLabel651.Location = New System.Drawing.Point(777, 81)
        Me.UltraLabel651.Name = "UltraLabel651"
        Me.UltraLabel651.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel651.TabIndex = 278
        Me.UltraLabel651.Text = "705"
        '
        'UltraLabel653
        '
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel653.Appearance = Appearance16
        Me.UltraLabel653.Location = New System.Drawing.Point(779, 263)
        Me.UltraLabel653.Name = "UltraLabel653"
        Me.UltraLabel653.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel653.TabIndex = 284
        Me.UltraLabel653.Text = "712"
        '
        'UltraLabel655
        '
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel655.Appearance = Appearance17
        Me.UltraLabel655.Location = New System.Drawing.Point(777, 55)
        Me.UltraLabel655.Name = "UltraLabel655"
        Me.UltraLabel655.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel655.TabIndex = 282
        Me.UltraLabel655.Text = "704"
        '
        'UltraLabel657
        '
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel657.Appearance = Appearance18
        Me.UltraLabel657.Location = New System.Drawing.Point(779, 237)
        Me.UltraLabel657.Name = "UltraLabel657"
        Me.UltraLabel657.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel657.TabIndex = 272
        Me.UltraLabel657.Text = "711"
        '
        'UltraLabel658
        '
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel658.Appearance = Appearance19
        Me.UltraLabel658.Location = New System.Drawing.Point(777, 29)
        Me.UltraLabel658.Name = "UltraLabel658"
        Me.UltraLabel658.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel658.TabIndex = 271
        Me.UltraLabel658.Text = "703"
        '
        'UltraLabel660
        '
        Appearance20.TextHAlignAsString = "Left"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel660.Appearance = Appearance20
        Me.UltraLabel660.Location = New System.Drawing.Point(779, 211)
        Me.UltraLabel660.Name = "UltraLabel660"
        Me.UltraLabel660.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel660.TabIndex = 273
        Me.UltraLabel660.Text = "710"
        '
        'UltraLabel662
        '
        Appearance21.TextHAlignAsString = "Left"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel662.Appearance = Appearance21
        Me.UltraLabel662.Location = New System.Drawing.Point(777, 3)
        Me.UltraLabel662.Name = "UltraLabel662"
        Me.UltraLabel662.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel662.TabIndex = 275
        Me.UltraLabel662.Text = "702"
        '
        'UltraTabPageControl30
        '
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel217)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel218)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel219)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel220)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel221)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel222)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel224)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel225)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel226)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel227)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel228)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel230)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel231)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel232)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel134)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel135)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel136)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel137)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel138)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel139)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel140)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel141)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel142)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel143)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel144)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel145)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel146)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel147)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel148)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel149)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel150)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel151)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel207)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel208)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel209)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel210)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel211)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel212)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel213)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel214)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel215)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel216)
        Me.UltraTabPageControl30.Controls.Add(Me.pp743)
        Me.UltraTabPageControl30.Controls.Add(Me.pp742)
        Me.UltraTabPageControl30.Controls.Add(Me.pp741)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel790)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel828)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel841)
        Me.UltraTabPageControl30.Controls.Add(Me.pp740)
        Me.UltraTabPageControl30.Controls.Add(Me.pp735)
        Me.UltraTabPageControl30.Controls.Add(Me.pp739)
        Me.UltraTabPageControl30.Controls.Add(Me.pp734)
        Me.UltraTabPageControl30.Controls.Add(Me.pp738)
        Me.UltraTabPageControl30.Controls.Add(Me.pp733)
        Me.UltraTabPageControl30.Controls.Add(Me.pp737)
        Me.UltraTabPageControl30.Controls.Add(Me.pp732)
        Me.UltraTabPageControl30.Controls.Add(Me.pp736)
        Me.UltraTabPageControl30.Controls.Add(Me.pp731)
        Me.UltraTabPageControl30.Controls.Add(Me.pp730)
        Me.UltraTabPageControl30.Controls.Add(Me.pp729)
        Me.UltraTabPageControl30.Controls.Add(Me.pp728)
        Me.UltraTabPageControl30.Controls.Add(Me.pp727)
        Me.UltraTabPageControl30.Controls.Add(Me.pp726)
        Me.UltraTabPageControl30.Controls.Add(Me.pp725)
        Me.UltraTabPageControl30.Controls.Add(Me.pp724)
        Me.UltraTabPageControl30.Controls.Add(Me.pp723)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel792)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel794)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel796)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel798)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel800)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel802)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel804)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel806)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel808)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel810)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel812)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel814)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel815)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel817)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel819)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel821)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel822)
        Me.UltraTabPageControl30.Controls.Add(Me.UltraLabel824)
        Me.UltraTabPageControl30.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl30.Name = "UltraTabPageControl30"
        Me.UltraTabPageControl30.Size = New System.Drawing.Size(984, 582)
        '
        'UltraLabel217
        '
        Appearance22.TextHAlignAsString = "Left"
        Appearance22.TextVAlignAsString = "Middle"
        Me.UltraLabel217.Appearance = Appearance22
        Me.UltraLabel217.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel217.Location = New System.Drawing.Point(620, 167)
        Me.UltraLabel217.Name = "UltraLabel217"
        Me.UltraLabel217.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel217.TabIndex = 407
        Me.UltraLabel217.Text = "4100xx"
        '
        'UltraLabel218
        '
        Appearance23.TextHAlignAsString = "Left"
        Appearance23.TextVAlignAsString = "Middle"
        Me.UltraLabel218.Appearance = Appearance23
        Me.UltraLabel218.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel218.Location = New System.Drawing.Point(620, 140)
        Me.UltraLabel218.Name = "UltraLabel218"
        Me.UltraLabel218.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel218.TabIndex = 406
        Me.UltraLabel218.Text = "407"
        '
        'UltraLabel219
        '
        Appearance24.TextHAlignAsString = "Left"
        Appearance24.TextVAlignAsString = "Middle"
        Me.UltraLabel219.Appearance = Appearance24
        Me.UltraLabel219.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel219.Location = New System.Drawing.Point(620, 113)
        Me.UltraLabel219.Name = "UltraLabel219"
        Me.UltraLabel219.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel219.TabIndex = 408
        Me.UltraLabel219.Text = "404"
        '
        'UltraLabel220
        '
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.TextVAlignAsString = "Middle"
        Me.UltraLabel220.Appearance = Appearance25
        Me.UltraLabel220.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel220.Location = New System.Drawing.Point(620, 87)
        Me.UltraLabel220.Name = "UltraLabel220"
        Me.UltraLabel220.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel220.TabIndex = 409
        Me.UltraLabel220.Text = "4021xx + 4031xx"
        '
        'UltraLabel221
        '
        Appearance26.TextHAlignAsString = "Left"
        Appearance26.TextVAlignAsString = "Middle"
        Me.UltraLabel221.Appearance = Appearance26
        Me.UltraLabel221.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel221.Location = New System.Drawing.Point(620, 61)
        Me.UltraLabel221.Name = "UltraLabel221"
        Me.UltraLabel221.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel221.TabIndex = 405
        Me.UltraLabel221.Text = "4020xx + 4030xx"
        '
        'UltraLabel222
        '
        Appearance27.TextHAlignAsString = "Left"
        Appearance27.TextVAlignAsString = "Middle"
        Me.UltraLabel222.Appearance = Appearance27
        Me.UltraLabel222.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel222.Location = New System.Drawing.Point(620, 35)
        Me.UltraLabel222.Name = "UltraLabel222"
        Me.UltraLabel222.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel222.TabIndex = 403
        Me.UltraLabel222.Text = "4007xx"
        '
        'UltraLabel224
        '
        Appearance28.TextHAlignAsString = "Left"
        Appearance28.TextVAlignAsString = "Middle"
        Me.UltraLabel224.Appearance = Appearance28
        Me.UltraLabel224.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel224.Location = New System.Drawing.Point(620, 9)
        Me.UltraLabel224.Name = "UltraLabel224"
        Me.UltraLabel224.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel224.TabIndex = 404
        Me.UltraLabel224.Text = "4006xx"
        '
        'UltraLabel225
        '
        Appearance29.TextHAlignAsString = "Left"
        Appearance29.TextVAlignAsString = "Middle"
        Me.UltraLabel225.Appearance = Appearance29
        Me.UltraLabel225.Location = New System.Drawing.Point(8, 166)
        Me.UltraLabel225.Name = "UltraLabel225"
        Me.UltraLabel225.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel225.TabIndex = 400
        Me.UltraLabel225.Text = " Транспортни услуги во земјата"
        '
        'UltraLabel226
        '
        Appearance30.TextHAlignAsString = "Left"
        Appearance30.TextVAlignAsString = "Middle"
        Me.UltraLabel226.Appearance = Appearance30
        Me.UltraLabel226.Location = New System.Drawing.Point(8, 139)
        Me.UltraLabel226.Name = "UltraLabel226"
        Me.UltraLabel226.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel226.TabIndex = 399
        Me.UltraLabel226.Text = " Отпис на ситен инвентар, амбалажа и автогуми (во производство)"
        '
        'UltraLabel227
        '
        Appearance31.TextHAlignAsString = "Left"
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel227.Appearance = Appearance31
        Me.UltraLabel227.Location = New System.Drawing.Point(8, 112)
        Me.UltraLabel227.Name = "UltraLabel227"
        Me.UltraLabel227.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel227.TabIndex = 401
        Me.UltraLabel227.Text = " Потрошени резервни делови и материјали за одржување "
        '
        'UltraLabel228
        '
        Appearance32.TextHAlignAsString = "Left"
        Appearance32.TextVAlignAsString = "Middle"
        Me.UltraLabel228.Appearance = Appearance32
        Me.UltraLabel228.Location = New System.Drawing.Point(8, 86)
        Me.UltraLabel228.Name = "UltraLabel228"
        Me.UltraLabel228.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel228.TabIndex = 402
        Me.UltraLabel228.Text = " Потрошени енергетски горива "
        '
        'UltraLabel230
        '
        Appearance33.TextHAlignAsString = "Left"
        Appearance33.TextVAlignAsString = "Middle"
        Me.UltraLabel230.Appearance = Appearance33
        Me.UltraLabel230.Location = New System.Drawing.Point(8, 60)
        Me.UltraLabel230.Name = "UltraLabel230"
        Me.UltraLabel230.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel230.TabIndex = 398
        Me.UltraLabel230.Text = " Потрошена електрична енергија"
        '
        'UltraLabel231
        '
        Appearance34.TextHAlignAsString = "Left"
        Appearance34.TextVAlignAsString = "Middle"
        Me.UltraLabel231.Appearance = Appearance34
        Me.UltraLabel231.Location = New System.Drawing.Point(8, 34)
        Me.UltraLabel231.Name = "UltraLabel231"
        Me.UltraLabel231.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel231.TabIndex = 396
        Me.UltraLabel231.Text = " Вода"
    End Sub

End Class
