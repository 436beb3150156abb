Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim Appearance600 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance601 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance602 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance603 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance604 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance605 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance606 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance607 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance608 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance609 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance610 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance611 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance612 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance613 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance614 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance615 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance616 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance617 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance618 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance619 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance620 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance621 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance622 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance623 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance624 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance625 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance626 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance627 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance628 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance629 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance630 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance631 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance632 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance633 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ppp650.TabIndex = 399
        '
        'pp650
        '
        Me.pp650.Location = New System.Drawing.Point(816, 286)
        Me.pp650.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp650.Name = "pp650"
        Me.pp650.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp650.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp650.Size = New System.Drawing.Size(152, 24)
        Me.pp650.TabIndex = 419
        '
        'ppp654
        '
        Me.ppp654.Location = New System.Drawing.Point(615, 390)
        Me.ppp654.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp654.Name = "ppp654"
        Me.ppp654.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp654.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp654.Size = New System.Drawing.Size(152, 24)
        Me.ppp654.TabIndex = 403
        '
        'pp654
        '
        Me.pp654.Location = New System.Drawing.Point(816, 390)
        Me.pp654.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp654.Name = "pp654"
        Me.pp654.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp654.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp654.Size = New System.Drawing.Size(152, 24)
        Me.pp654.TabIndex = 423
        '
        'ppp649
        '
        Me.ppp649.Location = New System.Drawing.Point(615, 260)
        Me.ppp649.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp649.Name = "ppp649"
        Me.ppp649.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp649.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp649.Size = New System.Drawing.Size(152, 24)
        Me.ppp649.TabIndex = 398
        '
        'pp649
        '
        Me.pp649.Location = New System.Drawing.Point(816, 260)
        Me.pp649.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp649.Name = "pp649"
        Me.pp649.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp649.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp649.Size = New System.Drawing.Size(152, 24)
        Me.pp649.TabIndex = 418
        '
        'ppp648
        '
        Me.ppp648.Location = New System.Drawing.Point(615, 234)
        Me.ppp648.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp648.Name = "ppp648"
        Me.ppp648.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp648.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp648.Size = New System.Drawing.Size(152, 24)
        Me.ppp648.TabIndex = 397
        '
        'pp648
        '
        Me.pp648.Location = New System.Drawing.Point(816, 234)
        Me.pp648.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp648.Name = "pp648"
        Me.pp648.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp648.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp648.Size = New System.Drawing.Size(152, 24)
        Me.pp648.TabIndex = 417
        '
        'ppp647
        '
        Me.ppp647.Location = New System.Drawing.Point(615, 208)
        Me.ppp647.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp647.Name = "ppp647"
        Me.ppp647.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp647.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp647.Size = New System.Drawing.Size(152, 24)
        Me.ppp647.TabIndex = 396
        '
        'pp647
        '
        Me.pp647.Location = New System.Drawing.Point(816, 208)
        Me.pp647.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp647.Name = "pp647"
        Me.pp647.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp647.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp647.Size = New System.Drawing.Size(152, 24)
        Me.pp647.TabIndex = 416
        '
        'ppp646
        '
        Me.ppp646.Location = New System.Drawing.Point(615, 182)
        Me.ppp646.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp646.Name = "ppp646"
        Me.ppp646.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp646.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp646.Size = New System.Drawing.Size(152, 24)
        Me.ppp646.TabIndex = 395
        '
        'pp646
        '
        Me.pp646.Location = New System.Drawing.Point(816, 182)
        Me.pp646.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp646.Name = "pp646"
        Me.pp646.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp646.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp646.Size = New System.Drawing.Size(152, 24)
        Me.pp646.TabIndex = 415
        '
        'ppp645
        '
        Me.ppp645.Location = New System.Drawing.Point(615, 156)
        Me.ppp645.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp645.Name = "ppp645"
        Me.ppp645.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp645.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp645.Size = New System.Drawing.Size(152, 24)
        Me.ppp645.TabIndex = 394
        '
        'pp645
        '
        Me.pp645.Location = New System.Drawing.Point(816, 156)
        Me.pp645.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp645.Name = "pp645"
        Me.pp645.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp645.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp645.Size = New System.Drawing.Size(152, 24)
        Me.pp645.TabIndex = 414
        '
        'ppp644
        '
        Me.ppp644.Location = New System.Drawing.Point(615, 130)
        Me.ppp644.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp644.Name = "ppp644"
        Me.ppp644.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp644.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp644.Size = New System.Drawing.Size(152, 24)
        Me.ppp644.TabIndex = 393
        '
        'pp644
        '
        Me.pp644.Location = New System.Drawing.Point(816, 130)
        Me.pp644.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp644.Name = "pp644"
        Me.pp644.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp644.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp644.Size = New System.Drawing.Size(152, 24)
        Me.pp644.TabIndex = 413
        '
        'ppp643
        '
        Me.ppp643.Location = New System.Drawing.Point(615, 104)
        Me.ppp643.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp643.Name = "ppp643"
        Me.ppp643.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp643.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp643.Size = New System.Drawing.Size(152, 24)
        Me.ppp643.TabIndex = 392
        '
        'pp643
        '
        Me.pp643.Location = New System.Drawing.Point(816, 104)
        Me.pp643.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp643.Name = "pp643"
        Me.pp643.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp643.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp643.Size = New System.Drawing.Size(152, 24)
        Me.pp643.TabIndex = 412
        '
        'ppp642
        '
        Me.ppp642.Location = New System.Drawing.Point(615, 78)
        Me.ppp642.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp642.Name = "ppp642"
        Me.ppp642.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp642.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp642.Size = New System.Drawing.Size(152, 24)
        Me.ppp642.TabIndex = 391
        '
        'pp642
        '
        Me.pp642.Location = New System.Drawing.Point(816, 78)
        Me.pp642.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp642.Name = "pp642"
        Me.pp642.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp642.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp642.Size = New System.Drawing.Size(152, 24)
        Me.pp642.TabIndex = 411
        '
        'ppp641
        '
        Me.ppp641.Location = New System.Drawing.Point(615, 52)
        Me.ppp641.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp641.Name = "ppp641"
        Me.ppp641.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp641.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp641.Size = New System.Drawing.Size(152, 24)
        Me.ppp641.TabIndex = 449
        '
        'pp641
        '
        Me.pp641.Location = New System.Drawing.Point(816, 52)
        Me.pp641.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp641.Name = "pp641"
        Me.pp641.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp641.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp641.Size = New System.Drawing.Size(152, 24)
        Me.pp641.TabIndex = 410
        '
        'ppp640
        '
        Me.ppp640.Location = New System.Drawing.Point(615, 27)
        Me.ppp640.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp640.Name = "ppp640"
        Me.ppp640.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp640.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp640.Size = New System.Drawing.Size(152, 24)
        Me.ppp640.TabIndex = 390
        '
        'pp640
        '
        Me.pp640.Location = New System.Drawing.Point(816, 27)
        Me.pp640.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp640.Name = "pp640"
        Me.pp640.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp640.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp640.Size = New System.Drawing.Size(152, 24)
        Me.pp640.TabIndex = 409
        '
        'UltraLabel668
        '
        Appearance600.TextHAlignAsString = "Left"
        Appearance600.TextVAlignAsString = "Middle"
        Me.UltraLabel668.Appearance = Appearance600
        Me.UltraLabel668.Location = New System.Drawing.Point(773, 548)
        Me.UltraLabel668.Name = "UltraLabel668"
        Me.UltraLabel668.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel668.TabIndex = 445
        Me.UltraLabel668.Text = "659"
        '
        'UltraLabel669
        '
        Appearance601.TextHAlignAsString = "Left"
        Appearance601.TextVAlignAsString = "Middle"
        Me.UltraLabel669.Appearance = Appearance601
        Me.UltraLabel669.Location = New System.Drawing.Point(773, 521)
        Me.UltraLabel669.Name = "UltraLabel669"
        Me.UltraLabel669.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel669.TabIndex = 444
        Me.UltraLabel669.Text = "658"
        '
        'UltraLabel670
        '
        Appearance602.TextHAlignAsString = "Left"
        Appearance602.TextVAlignAsString = "Middle"
        Me.UltraLabel670.Appearance = Appearance602
        Me.UltraLabel670.Location = New System.Drawing.Point(773, 495)
        Me.UltraLabel670.Name = "UltraLabel670"
        Me.UltraLabel670.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel670.TabIndex = 448
        Me.UltraLabel670.Text = "657"
        '
        'UltraLabel671
        '
        Appearance603.TextHAlignAsString = "Left"
        Appearance603.TextVAlignAsString = "Middle"
        Me.UltraLabel671.Appearance = Appearance603
        Me.UltraLabel671.Location = New System.Drawing.Point(775, 391)
        Me.UltraLabel671.Name = "UltraLabel671"
        Me.UltraLabel671.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel671.TabIndex = 447
        Me.UltraLabel671.Text = "654"
        '
        'UltraLabel672
        '
        Appearance604.TextHAlignAsString = "Left"
        Appearance604.TextVAlignAsString = "Middle"
        Me.UltraLabel672.Appearance = Appearance604
        Me.UltraLabel672.Location = New System.Drawing.Point(773, 209)
        Me.UltraLabel672.Name = "UltraLabel672"
        Me.UltraLabel672.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel672.TabIndex = 446
        Me.UltraLabel672.Text = "647"
        '
        'UltraLabel673
        '
        Appearance605.TextHAlignAsString = "Left"
        Appearance605.TextVAlignAsString = "Middle"
        Me.UltraLabel673.Appearance = Appearance605
        Me.UltraLabel673.Location = New System.Drawing.Point(773, 469)
        Me.UltraLabel673.Name = "UltraLabel673"
        Me.UltraLabel673.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel673.TabIndex = 432
        Me.UltraLabel673.Text = "656"
        '
        'UltraLabel674
        '
        Appearance606.TextHAlignAsString = "Left"
        Appearance606.TextVAlignAsString = "Middle"
        Me.UltraLabel674.Appearance = Appearance606
        Me.UltraLabel674.Location = New System.Drawing.Point(775, 365)
        Me.UltraLabel674.Name = "UltraLabel674"
        Me.UltraLabel674.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel674.TabIndex = 433
        Me.UltraLabel674.Text = "653"
        '
        'UltraLabel675
        '
        Appearance607.TextHAlignAsString = "Left"
        Appearance607.TextVAlignAsString = "Middle"
        Me.UltraLabel675.Appearance = Appearance607
        Me.UltraLabel675.Location = New System.Drawing.Point(773, 183)
        Me.UltraLabel675.Name = "UltraLabel675"
        Me.UltraLabel675.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel675.TabIndex = 434
        Me.UltraLabel675.Text = "646"
        '
        'UltraLabel676
        '
        Appearance608.TextHAlignAsString = "Left"
        Appearance608.TextVAlignAsString = "Middle"
        Me.UltraLabel676.Appearance = Appearance608
        Me.UltraLabel676.Location = New System.Drawing.Point(775, 339)
        Me.UltraLabel676.Name = "UltraLabel676"
        Me.UltraLabel676.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel676.TabIndex = 429
        Me.UltraLabel676.Text = "652"
        '
        'UltraLabel677
        '
        Appearance609.TextHAlignAsString = "Left"
        Appearance609.TextVAlignAsString = "Middle"
        Me.UltraLabel677.Appearance = Appearance609
        Me.UltraLabel677.Location = New System.Drawing.Point(773, 157)
        Me.UltraLabel677.Name = "UltraLabel677"
        Me.UltraLabel677.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel677.TabIndex = 430
        Me.UltraLabel677.Text = "645"
        '
        'UltraLabel678
        '
        Appearance610.TextHAlignAsString = "Left"
        Appearance610.TextVAlignAsString = "Middle"
        Me.UltraLabel678.Appearance = Appearance610
        Me.UltraLabel678.Location = New System.Drawing.Point(773, 417)
        Me.UltraLabel678.Name = "UltraLabel678"
        Me.UltraLabel678.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel678.TabIndex = 431
        Me.UltraLabel678.Text = "655"
        '
        'UltraLabel679
        '
        Appearance611.TextHAlignAsString = "Left"
        Appearance611.TextVAlignAsString = "Middle"
        Me.UltraLabel679.Appearance = Appearance611
        Me.UltraLabel679.Location = New System.Drawing.Point(775, 313)
        Me.UltraLabel679.Name = "UltraLabel679"
        Me.UltraLabel679.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel679.TabIndex = 435
        Me.UltraLabel679.Text = "651"
        '
        'UltraLabel680
        '
        Appearance612.TextHAlignAsString = "Left"
        Appearance612.TextVAlignAsString = "Middle"
        Me.UltraLabel680.Appearance = Appearance612
        Me.UltraLabel680.Location = New System.Drawing.Point(773, 130)
        Me.UltraLabel680.Name = "UltraLabel680"
        Me.UltraLabel680.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel680.TabIndex = 441
        Me.UltraLabel680.Text = "644"
        '
        'UltraLabel681
        '
        Appearance613.TextHAlignAsString = "Left"
        Appearance613.TextVAlignAsString = "Middle"
        Me.UltraLabel681.Appearance = Appearance613
        Me.UltraLabel681.Location = New System.Drawing.Point(773, 105)
        Me.UltraLabel681.Name = "UltraLabel681"
        Me.UltraLabel681.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel681.TabIndex = 440
        Me.UltraLabel681.Text = "643"
        '
        'UltraLabel682
        '
        Appearance614.TextHAlignAsString = "Left"
        Appearance614.TextVAlignAsString = "Middle"
        Me.UltraLabel682.Appearance = Appearance614
        Me.UltraLabel682.Location = New System.Drawing.Point(775, 287)
        Me.UltraLabel682.Name = "UltraLabel682"
        Me.UltraLabel682.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel682.TabIndex = 443
        Me.UltraLabel682.Text = "650"
        '
        'UltraLabel683
        '
        Appearance615.TextHAlignAsString = "Left"
        Appearance615.TextVAlignAsString = "Middle"
        Me.UltraLabel683.Appearance = Appearance615
        Me.UltraLabel683.Location = New System.Drawing.Point(773, 79)
        Me.UltraLabel683.Name = "UltraLabel683"
        Me.UltraLabel683.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel683.TabIndex = 442
        Me.UltraLabel683.Text = "642"
        '
        'UltraLabel684
        '
        Appearance616.TextHAlignAsString = "Left"
        Appearance616.TextVAlignAsString = "Middle"
        Me.UltraLabel684.Appearance = Appearance616
        Me.UltraLabel684.Location = New System.Drawing.Point(775, 261)
        Me.UltraLabel684.Name = "UltraLabel684"
        Me.UltraLabel684.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel684.TabIndex = 437
        Me.UltraLabel684.Text = "649"
        '
        'UltraLabel685
        '
        Appearance617.TextHAlignAsString = "Left"
        Appearance617.TextVAlignAsString = "Middle"
        Me.UltraLabel685.Appearance = Appearance617
        Me.UltraLabel685.Location = New System.Drawing.Point(773, 53)
        Me.UltraLabel685.Name = "UltraLabel685"
        Me.UltraLabel685.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel685.TabIndex = 436
        Me.UltraLabel685.Text = "641"
        '
        'UltraLabel686
        '
        Appearance618.TextHAlignAsString = "Left"
        Appearance618.TextVAlignAsString = "Middle"
        Me.UltraLabel686.Appearance = Appearance618
        Me.UltraLabel686.Location = New System.Drawing.Point(775, 235)
        Me.UltraLabel686.Name = "UltraLabel686"
        Me.UltraLabel686.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel686.TabIndex = 438
        Me.UltraLabel686.Text = "648"
        '
        'UltraLabel687
        '
        Appearance619.TextHAlignAsString = "Left"
        Appearance619.TextVAlignAsString = "Middle"
        Me.UltraLabel687.Appearance = Appearance619
        Me.UltraLabel687.Location = New System.Drawing.Point(773, 27)
        Me.UltraLabel687.Name = "UltraLabel687"
        Me.UltraLabel687.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel687.TabIndex = 439
        Me.UltraLabel687.Text = "640"
        '
        'UltraTabPageControl24
        '
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel946)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel947)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel854)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel855)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel856)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel857)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel858)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel860)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel861)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel863)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel864)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel866)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel867)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel870)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel872)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel874)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel875)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel876)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel877)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel878)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel879)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel688)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel689)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp680)
        Me.UltraTabPageControl24.Controls.Add(Me.pp680)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp679)
        Me.UltraTabPageControl24.Controls.Add(Me.pp679)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp678)
        Me.UltraTabPageControl24.Controls.Add(Me.pp678)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp673)
        Me.UltraTabPageControl24.Controls.Add(Me.pp673)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp677)
        Me.UltraTabPageControl24.Controls.Add(Me.pp677)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp672)
        Me.UltraTabPageControl24.Controls.Add(Me.pp672)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp676)
        Me.UltraTabPageControl24.Controls.Add(Me.pp676)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp671)
        Me.UltraTabPageControl24.Controls.Add(Me.pp671)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp675)
        Me.UltraTabPageControl24.Controls.Add(Me.pp675)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp670)
        Me.UltraTabPageControl24.Controls.Add(Me.pp670)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp674)
        Me.UltraTabPageControl24.Controls.Add(Me.pp674)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp669)
        Me.UltraTabPageControl24.Controls.Add(Me.pp669)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp668)
        Me.UltraTabPageControl24.Controls.Add(Me.pp668)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp667)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp666)
        Me.UltraTabPageControl24.Controls.Add(Me.pp667)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp665)
        Me.UltraTabPageControl24.Controls.Add(Me.pp666)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp664)
        Me.UltraTabPageControl24.Controls.Add(Me.pp665)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp663)
        Me.UltraTabPageControl24.Controls.Add(Me.pp664)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp662)
        Me.UltraTabPageControl24.Controls.Add(Me.pp663)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp661)
        Me.UltraTabPageControl24.Controls.Add(Me.pp662)
        Me.UltraTabPageControl24.Controls.Add(Me.pp661)
        Me.UltraTabPageControl24.Controls.Add(Me.ppp660)
        Me.UltraTabPageControl24.Controls.Add(Me.pp660)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel690)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel691)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel692)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel693)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel694)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel695)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel696)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel697)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel698)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel699)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel700)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel701)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel702)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel703)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel704)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel705)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel706)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel707)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel708)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel709)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel710)
        Me.UltraTabPageControl24.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl24.Name = "UltraTabPageControl24"
        Me.UltraTabPageControl24.Size = New System.Drawing.Size(1000, 573)
        '
        'UltraLabel946
        '
        Appearance620.TextHAlignAsString = "Center"
        Appearance620.TextVAlignAsString = "Middle"
        Me.UltraLabel946.Appearance = Appearance620
        Me.UltraLabel946.Location = New System.Drawing.Point(814, 1)
        Me.UltraLabel946.Name = "UltraLabel946"
        Me.UltraLabel946.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel946.TabIndex = 473
        Me.UltraLabel946.Text = "ТЕКОВНА"
        '
        'UltraLabel947
        '
        Appearance621.TextHAlignAsString = "Center"
        Appearance621.TextVAlignAsString = "Middle"
        Me.UltraLabel947.Appearance = Appearance621
        Me.UltraLabel947.Location = New System.Drawing.Point(613, 1)
        Me.UltraLabel947.Name = "UltraLabel947"
        Me.UltraLabel947.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel947.TabIndex = 472
        Me.UltraLabel947.Text = "ПРЕТХОДНА"
        '
        'UltraLabel854
        '
        Appearance622.TextHAlignAsString = "Left"
        Appearance622.TextVAlignAsString = "Middle"
        Me.UltraLabel854.Appearance = Appearance622
        Me.UltraLabel854.Location = New System.Drawing.Point(32, 181)
        Me.UltraLabel854.Name = "UltraLabel854"
        Me.UltraLabel854.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel854.TabIndex = 469
        Me.UltraLabel854.Text = "Пошта, телефон, телефакс и други трошоци за комуникација"
        '
        'UltraLabel855
        '
        Appearance623.TextHAlignAsString = "Left"
        Appearance623.TextVAlignAsString = "Middle"
        Me.UltraLabel855.Appearance = Appearance623
        Me.UltraLabel855.Location = New System.Drawing.Point(32, 158)
        Me.UltraLabel855.Name = "UltraLabel855"
        Me.UltraLabel855.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel855.TabIndex = 468
        Me.UltraLabel855.Text = "Водовод и канализација"
        '
        'UltraLabel856
        '
        Appearance624.TextHAlignAsString = "Left"
        Appearance624.TextVAlignAsString = "Middle"
        Me.UltraLabel856.Appearance = Appearance624
        Me.UltraLabel856.Location = New System.Drawing.Point(32, 131)
        Me.UltraLabel856.Name = "UltraLabel856"
        Me.UltraLabel856.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel856.TabIndex = 470
        Me.UltraLabel856.Text = "Електрична енергија"
        '
        'UltraLabel857
        '
        Appearance625.TextHAlignAsString = "Left"
        Appearance625.TextVAlignAsString = "Middle"
        Me.UltraLabel857.Appearance = Appearance625
        Me.UltraLabel857.Location = New System.Drawing.Point(32, 105)
        Me.UltraLabel857.Name = "UltraLabel857"
        Me.UltraLabel857.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel857.TabIndex = 471
        Me.UltraLabel857.Text = "Придонеси од плати и надомести од плати"
        '
        'UltraLabel858
        '
        Appearance626.TextHAlignAsString = "Left"
        Appearance626.TextVAlignAsString = "Middle"
        Me.UltraLabel858.Appearance = Appearance626
        Me.UltraLabel858.Location = New System.Drawing.Point(32, 79)
        Me.UltraLabel858.Name = "UltraLabel858"
        Me.UltraLabel858.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel858.TabIndex = 467
        Me.UltraLabel858.Text = "Даноци од плати и надомести"
        '
        'UltraLabel860
        '
        Appearance627.TextHAlignAsString = "Left"
        Appearance627.TextVAlignAsString = "Middle"
        Me.UltraLabel860.Appearance = Appearance627
        Me.UltraLabel860.Location = New System.Drawing.Point(38, 545)
        Me.UltraLabel860.Name = "UltraLabel860"
        Me.UltraLabel860.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel860.TabIndex = 466
        Me.UltraLabel860.Text = "Еднократна парична помош и помош во натура"
        '
        'UltraLabel861
        '
        Appearance628.TextHAlignAsString = "Left"
        Appearance628.TextVAlignAsString = "Middle"
        Me.UltraLabel861.Appearance = Appearance628
        Me.UltraLabel861.Location = New System.Drawing.Point(36, 363)
        Me.UltraLabel861.Name = "UltraLabel861"
        Me.UltraLabel861.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel861.TabIndex = 465
        Me.UltraLabel861.Text = "Консултантски услуги (Издатоци за авторски хонорари)"
        '
        'UltraLabel863
        '
        Appearance629.TextHAlignAsString = "Left"
        Appearance629.TextVAlignAsString = "Middle"
        Me.UltraLabel863.Appearance = Appearance629
        Me.UltraLabel863.Location = New System.Drawing.Point(38, 519)
        Me.UltraLabel863.Name = "UltraLabel863"
        Me.UltraLabel863.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel863.TabIndex = 457
        Me.UltraLabel863.Text = "Трансфери при пензионирање (< или = на АОП 037 од БПР)"
        '
        'UltraLabel864
        '
        Appearance630.TextHAlignAsString = "Left"
        Appearance630.TextVAlignAsString = "Middle"
        Me.UltraLabel864.Appearance = Appearance630
        Me.UltraLabel864.Location = New System.Drawing.Point(36, 337)
        Me.UltraLabel864.Name = "UltraLabel864"
        Me.UltraLabel864.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel864.TabIndex = 456
        Me.UltraLabel864.Text = "Провизија за платен промет и банкарска провизија"
        '
        'UltraLabel866
        '
        Appearance631.TextHAlignAsString = "Left"
        Appearance631.TextVAlignAsString = "Middle"
        Me.UltraLabel866.Appearance = Appearance631
        Me.UltraLabel866.Location = New System.Drawing.Point(38, 493)
        Me.UltraLabel866.Name = "UltraLabel866"
        Me.UltraLabel866.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel866.TabIndex = 453
        Me.UltraLabel866.Text = "Државни награди и одликувања"
        '
        'UltraLabel867
        '
        Appearance632.TextHAlignAsString = "Left"
        Appearance632.TextVAlignAsString = "Middle"
        Me.UltraLabel867.Appearance = Appearance632
        Me.UltraLabel867.Location = New System.Drawing.Point(36, 311)
        Me.UltraLabel867.Name = "UltraLabel867"
        Me.UltraLabel867.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel867.TabIndex = 454
        Me.UltraLabel867.Text = "Лекови"
        '
        'UltraLabel870
        '
        Appearance633.TextHAlignAsString = "Left"
        Appearance633.TextVAlignAsString = "Middle"
        Me.UltraLabel870.Appearance = Appearance633
        Me.UltraLabel870.Location = New System.Drawing.Point(38, 467)
        Me.UltraLabel870.Name = "UltraLabel870"
        Me.UltraLabel870.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel870.TabIndex = 462
        Me.UltraLabel870.Text = "Други оперативни расходи"
    End Sub

End Class
