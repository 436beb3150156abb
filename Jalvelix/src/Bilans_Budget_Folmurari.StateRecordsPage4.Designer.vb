Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()

        Dim Appearance391 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance392 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance393 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance394 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance395 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance396 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance397 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance398 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance399 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance400 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance403 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance404 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance405 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance406 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance407 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance408 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance409 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance410 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance411 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance412 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance413 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance415 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance416 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance417 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance418 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance419 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance420 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance421 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance422 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance423 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'UltraLabel872
        '
        Appearance391.TextHAlignAsString = "Left"
        Appearance391.TextVAlignAsString = "Middle"
        Me.UltraLabel872.Appearance = Appearance391
        Me.UltraLabel872.Location = New System.Drawing.Point(36, 285)
        Me.UltraLabel872.Name = "UltraLabel872"
        Me.UltraLabel872.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel872.TabIndex = 463
        Me.UltraLabel872.Text = "Прехранбени продукти и пијалаци"
        '
        'UltraLabel874
        '
        Appearance392.TextHAlignAsString = "Left"
        Appearance392.TextVAlignAsString = "Middle"
        Me.UltraLabel874.Appearance = Appearance392
        Me.UltraLabel874.Location = New System.Drawing.Point(38, 441)
        Me.UltraLabel874.Name = "UltraLabel874"
        Me.UltraLabel874.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel874.TabIndex = 464
        Me.UltraLabel874.Text = "Здравствени услуги во странство"
        '
        'UltraLabel875
        '
        Appearance393.TextHAlignAsString = "Left"
        Appearance393.TextVAlignAsString = "Middle"
        Me.UltraLabel875.Appearance = Appearance393
        Me.UltraLabel875.Location = New System.Drawing.Point(36, 259)
        Me.UltraLabel875.Name = "UltraLabel875"
        Me.UltraLabel875.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel875.TabIndex = 461
        Me.UltraLabel875.Text = "Обувки"
        '
        'UltraLabel876
        '
        Appearance394.TextHAlignAsString = "Left"
        Appearance394.TextVAlignAsString = "Middle"
        Me.UltraLabel876.Appearance = Appearance394
        Me.UltraLabel876.Location = New System.Drawing.Point(38, 415)
        Me.UltraLabel876.Name = "UltraLabel876"
        Me.UltraLabel876.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel876.TabIndex = 458
        Me.UltraLabel876.Text = "Плаќања за здравствени организации од Министерството за здравство"
        '
        'UltraLabel877
        '
        Appearance395.TextHAlignAsString = "Left"
        Appearance395.TextVAlignAsString = "Middle"
        Me.UltraLabel877.Appearance = Appearance395
        Me.UltraLabel877.Location = New System.Drawing.Point(36, 233)
        Me.UltraLabel877.Name = "UltraLabel877"
        Me.UltraLabel877.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel877.TabIndex = 460
        Me.UltraLabel877.Text = "Униформи "
        '
        'UltraLabel878
        '
        Appearance396.TextHAlignAsString = "Left"
        Appearance396.TextVAlignAsString = "Middle"
        Me.UltraLabel878.Appearance = Appearance396
        Me.UltraLabel878.Location = New System.Drawing.Point(38, 389)
        Me.UltraLabel878.Name = "UltraLabel878"
        Me.UltraLabel878.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel878.TabIndex = 459
        Me.UltraLabel878.Text = "Осигурување на недвижности и права(< или = на АОП 017 од БПР)"
        '
        'UltraLabel879
        '
        Appearance397.TextHAlignAsString = "Left"
        Appearance397.TextVAlignAsString = "Middle"
        Me.UltraLabel879.Appearance = Appearance397
        Me.UltraLabel879.Location = New System.Drawing.Point(36, 207)
        Me.UltraLabel879.Name = "UltraLabel879"
        Me.UltraLabel879.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel879.TabIndex = 455
        Me.UltraLabel879.Text = "Горива и масла"
        '
        'UltraLabel688
        '
        Appearance398.TextHAlignAsString = "Left"
        Appearance398.TextVAlignAsString = "Middle"
        Me.UltraLabel688.Appearance = Appearance398
        Me.UltraLabel688.Location = New System.Drawing.Point(32, 52)
        Me.UltraLabel688.Name = "UltraLabel688"
        Me.UltraLabel688.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel688.TabIndex = 452
        Me.UltraLabel688.Text = "Надоместоци на нето плати"
        '
        'UltraLabel689
        '
        Appearance399.TextHAlignAsString = "Left"
        Appearance399.TextVAlignAsString = "Middle"
        Me.UltraLabel689.Appearance = Appearance399
        Me.UltraLabel689.Location = New System.Drawing.Point(32, 26)
        Me.UltraLabel689.Name = "UltraLabel689"
        Me.UltraLabel689.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel689.TabIndex = 451
        Me.UltraLabel689.Text = "Обврски за нето плати"
        '
        'ppp680
        '
        Me.ppp680.Location = New System.Drawing.Point(615, 548)
        Me.ppp680.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp680.Name = "ppp680"
        Me.ppp680.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp680.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp680.Size = New System.Drawing.Size(152, 24)
        Me.ppp680.TabIndex = 408
        '
        'pp680
        '
        Me.pp680.Location = New System.Drawing.Point(816, 548)
        Me.pp680.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp680.Name = "pp680"
        Me.pp680.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp680.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp680.Size = New System.Drawing.Size(152, 24)
        Me.pp680.TabIndex = 429
        '
        'ppp679
        '
        Me.ppp679.Location = New System.Drawing.Point(615, 521)
        Me.ppp679.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp679.Name = "ppp679"
        Me.ppp679.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp679.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp679.Size = New System.Drawing.Size(152, 24)
        Me.ppp679.TabIndex = 407
        '
        'pp679
        '
        Me.pp679.Location = New System.Drawing.Point(816, 521)
        Me.pp679.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp679.Name = "pp679"
        Me.pp679.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp679.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp679.Size = New System.Drawing.Size(152, 24)
        Me.pp679.TabIndex = 428
        '
        'ppp678
        '
        Me.ppp678.Location = New System.Drawing.Point(615, 494)
        Me.ppp678.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp678.Name = "ppp678"
        Me.ppp678.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp678.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp678.Size = New System.Drawing.Size(152, 24)
        Me.ppp678.TabIndex = 406
        '
        'pp678
        '
        Me.pp678.Location = New System.Drawing.Point(816, 494)
        Me.pp678.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp678.Name = "pp678"
        Me.pp678.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp678.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp678.Size = New System.Drawing.Size(152, 24)
        Me.pp678.TabIndex = 427
        '
        'ppp673
        '
        Me.ppp673.Location = New System.Drawing.Point(615, 364)
        Me.ppp673.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp673.Name = "ppp673"
        Me.ppp673.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp673.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp673.Size = New System.Drawing.Size(152, 24)
        Me.ppp673.TabIndex = 401
        '
        'pp673
        '
        Me.pp673.Location = New System.Drawing.Point(816, 364)
        Me.pp673.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp673.Name = "pp673"
        Me.pp673.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp673.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp673.Size = New System.Drawing.Size(152, 24)
        Me.pp673.TabIndex = 422
        '
        'ppp677
        '
        Me.ppp677.Location = New System.Drawing.Point(615, 467)
        Me.ppp677.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp677.Name = "ppp677"
        Me.ppp677.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp677.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp677.Size = New System.Drawing.Size(152, 24)
        Me.ppp677.TabIndex = 405
        '
        'pp677
        '
        Me.pp677.Location = New System.Drawing.Point(816, 467)
        Me.pp677.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp677.Name = "pp677"
        Me.pp677.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp677.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp677.Size = New System.Drawing.Size(152, 24)
        Me.pp677.TabIndex = 426
        '
        'ppp672
        '
        Me.ppp672.Location = New System.Drawing.Point(615, 337)
        Me.ppp672.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp672.Name = "ppp672"
        Me.ppp672.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp672.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp672.Size = New System.Drawing.Size(152, 24)
        Me.ppp672.TabIndex = 400
        '
        'pp672
        '
        Me.pp672.Location = New System.Drawing.Point(816, 337)
        Me.pp672.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp672.Name = "pp672"
        Me.pp672.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp672.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp672.Size = New System.Drawing.Size(152, 24)
        Me.pp672.TabIndex = 421
        '
        'ppp676
        '
        Me.ppp676.Location = New System.Drawing.Point(615, 442)
        Me.ppp676.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp676.Name = "ppp676"
        Me.ppp676.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp676.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp676.Size = New System.Drawing.Size(152, 24)
        Me.ppp676.TabIndex = 404
        '
        'pp676
        '
        Me.pp676.Location = New System.Drawing.Point(816, 442)
        Me.pp676.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp676.Name = "pp676"
        Me.pp676.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp676.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp676.Size = New System.Drawing.Size(152, 24)
        Me.pp676.TabIndex = 425
        '
        'ppp671
        '
        Me.ppp671.Location = New System.Drawing.Point(615, 312)
        Me.ppp671.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp671.Name = "ppp671"
        Me.ppp671.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp671.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp671.Size = New System.Drawing.Size(152, 24)
        Me.ppp671.TabIndex = 399
        '
        'pp671
        '
        Me.pp671.Location = New System.Drawing.Point(816, 312)
        Me.pp671.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp671.Name = "pp671"
        Me.pp671.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp671.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp671.Size = New System.Drawing.Size(152, 24)
        Me.pp671.TabIndex = 420
        '
        'ppp675
        '
        Me.ppp675.Location = New System.Drawing.Point(615, 416)
        Me.ppp675.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp675.Name = "ppp675"
        Me.ppp675.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp675.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp675.Size = New System.Drawing.Size(152, 24)
        Me.ppp675.TabIndex = 403
        '
        'pp675
        '
        Me.pp675.Location = New System.Drawing.Point(816, 416)
        Me.pp675.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp675.Name = "pp675"
        Me.pp675.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp675.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp675.Size = New System.Drawing.Size(152, 24)
        Me.pp675.TabIndex = 424
        '
        'ppp670
        '
        Me.ppp670.Location = New System.Drawing.Point(615, 286)
        Me.ppp670.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp670.Name = "ppp670"
        Me.ppp670.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp670.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp670.Size = New System.Drawing.Size(152, 24)
        Me.ppp670.TabIndex = 398
        '
        'pp670
        '
        Me.pp670.Location = New System.Drawing.Point(816, 286)
        Me.pp670.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp670.Name = "pp670"
        Me.pp670.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp670.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp670.Size = New System.Drawing.Size(152, 24)
        Me.pp670.TabIndex = 419
        '
        'ppp674
        '
        Me.ppp674.Location = New System.Drawing.Point(615, 390)
        Me.ppp674.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp674.Name = "ppp674"
        Me.ppp674.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp674.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp674.Size = New System.Drawing.Size(152, 24)
        Me.ppp674.TabIndex = 402
        '
        'pp674
        '
        Me.pp674.Location = New System.Drawing.Point(816, 390)
        Me.pp674.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp674.Name = "pp674"
        Me.pp674.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp674.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp674.Size = New System.Drawing.Size(152, 24)
        Me.pp674.TabIndex = 423
        '
        'ppp669
        '
        Me.ppp669.Location = New System.Drawing.Point(615, 260)
        Me.ppp669.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp669.Name = "ppp669"
        Me.ppp669.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp669.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp669.Size = New System.Drawing.Size(152, 24)
        Me.ppp669.TabIndex = 397
        '
        'pp669
        '
        Me.pp669.Location = New System.Drawing.Point(816, 260)
        Me.pp669.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp669.Name = "pp669"
        Me.pp669.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp669.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp669.Size = New System.Drawing.Size(152, 24)
        Me.pp669.TabIndex = 418
        '
        'ppp668
        '
        Me.ppp668.Location = New System.Drawing.Point(615, 234)
        Me.ppp668.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp668.Name = "ppp668"
        Me.ppp668.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp668.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp668.Size = New System.Drawing.Size(152, 24)
        Me.ppp668.TabIndex = 396
        '
        'pp668
        '
        Me.pp668.Location = New System.Drawing.Point(816, 234)
        Me.pp668.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp668.Name = "pp668"
        Me.pp668.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp668.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp668.Size = New System.Drawing.Size(152, 24)
        Me.pp668.TabIndex = 417
        '
        'ppp667
        '
        Me.ppp667.Location = New System.Drawing.Point(615, 208)
        Me.ppp667.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp667.Name = "ppp667"
        Me.ppp667.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp667.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp667.Size = New System.Drawing.Size(152, 24)
        Me.ppp667.TabIndex = 395
        '
        'ppp666
        '
        Me.ppp666.Location = New System.Drawing.Point(615, 182)
        Me.ppp666.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp666.Name = "ppp666"
        Me.ppp666.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp666.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp666.Size = New System.Drawing.Size(152, 24)
        Me.ppp666.TabIndex = 394
        '
        'pp667
        '
        Me.pp667.Location = New System.Drawing.Point(816, 208)
        Me.pp667.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp667.Name = "pp667"
        Me.pp667.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp667.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp667.Size = New System.Drawing.Size(152, 24)
        Me.pp667.TabIndex = 416
        '
        'ppp665
        '
        Me.ppp665.Location = New System.Drawing.Point(615, 156)
        Me.ppp665.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp665.Name = "ppp665"
        Me.ppp665.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp665.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp665.Size = New System.Drawing.Size(152, 24)
        Me.ppp665.TabIndex = 393
        '
        'pp666
        '
        Me.pp666.Location = New System.Drawing.Point(816, 182)
        Me.pp666.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp666.Name = "pp666"
        Me.pp666.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp666.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp666.Size = New System.Drawing.Size(152, 24)
        Me.pp666.TabIndex = 415
        '
        'ppp664
        '
        Me.ppp664.Location = New System.Drawing.Point(615, 130)
        Me.ppp664.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp664.Name = "ppp664"
        Me.ppp664.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp664.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp664.Size = New System.Drawing.Size(152, 24)
        Me.ppp664.TabIndex = 392
        '
        'pp665
        '
        Me.pp665.Location = New System.Drawing.Point(816, 156)
        Me.pp665.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp665.Name = "pp665"
        Me.pp665.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp665.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp665.Size = New System.Drawing.Size(152, 24)
        Me.pp665.TabIndex = 414
        '
        'ppp663
        '
        Me.ppp663.Location = New System.Drawing.Point(615, 104)
        Me.ppp663.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp663.Name = "ppp663"
        Me.ppp663.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp663.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp663.Size = New System.Drawing.Size(152, 24)
        Me.ppp663.TabIndex = 391
        '
        'pp664
        '
        Me.pp664.Location = New System.Drawing.Point(816, 130)
        Me.pp664.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp664.Name = "pp664"
        Me.pp664.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp664.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp664.Size = New System.Drawing.Size(152, 24)
        Me.pp664.TabIndex = 413
        '
        'ppp662
        '
        Me.ppp662.Location = New System.Drawing.Point(615, 78)
        Me.ppp662.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp662.Name = "ppp662"
        Me.ppp662.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp662.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp662.Size = New System.Drawing.Size(152, 24)
        Me.ppp662.TabIndex = 390
        '
        'pp663
        '
        Me.pp663.Location = New System.Drawing.Point(816, 104)
        Me.pp663.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp663.Name = "pp663"
        Me.pp663.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp663.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp663.Size = New System.Drawing.Size(152, 24)
        Me.pp663.TabIndex = 412
        '
        'ppp661
        '
        Me.ppp661.Location = New System.Drawing.Point(615, 52)
        Me.ppp661.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp661.Name = "ppp661"
        Me.ppp661.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp661.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp661.Size = New System.Drawing.Size(152, 24)
        Me.ppp661.TabIndex = 389
        '
        'pp662
        '
        Me.pp662.Location = New System.Drawing.Point(816, 78)
        Me.pp662.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp662.Name = "pp662"
        Me.pp662.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp662.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp662.Size = New System.Drawing.Size(152, 24)
        Me.pp662.TabIndex = 411
        '
        'pp661
        '
        Me.pp661.Location = New System.Drawing.Point(816, 52)
        Me.pp661.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp661.Name = "pp661"
        Me.pp661.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp661.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp661.Size = New System.Drawing.Size(152, 24)
        Me.pp661.TabIndex = 410
        '
        'ppp660
        '
        Me.ppp660.Location = New System.Drawing.Point(615, 27)
        Me.ppp660.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp660.Name = "ppp660"
        Me.ppp660.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp660.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp660.Size = New System.Drawing.Size(152, 24)
        Me.ppp660.TabIndex = 388
        '
        'pp660
        '
        Me.pp660.Location = New System.Drawing.Point(816, 27)
        Me.pp660.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp660.Name = "pp660"
        Me.pp660.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp660.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp660.Size = New System.Drawing.Size(152, 24)
        Me.pp660.TabIndex = 409
        '
        'UltraLabel690
        '
        Appearance400.TextHAlignAsString = "Left"
        Appearance400.TextVAlignAsString = "Middle"
        Me.UltraLabel690.Appearance = Appearance400
        Me.UltraLabel690.Location = New System.Drawing.Point(773, 548)
        Me.UltraLabel690.Name = "UltraLabel690"
        Me.UltraLabel690.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel690.TabIndex = 447
        Me.UltraLabel690.Text = "680"
        '
        'UltraLabel691
        '
        Appearance403.TextHAlignAsString = "Left"
        Appearance403.TextVAlignAsString = "Middle"
        Me.UltraLabel691.Appearance = Appearance403
        Me.UltraLabel691.Location = New System.Drawing.Point(773, 521)
        Me.UltraLabel691.Name = "UltraLabel691"
        Me.UltraLabel691.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel691.TabIndex = 446
        Me.UltraLabel691.Text = "679"
        '
        'UltraLabel692
        '
        Appearance404.TextHAlignAsString = "Left"
        Appearance404.TextVAlignAsString = "Middle"
        Me.UltraLabel692.Appearance = Appearance404
        Me.UltraLabel692.Location = New System.Drawing.Point(773, 495)
        Me.UltraLabel692.Name = "UltraLabel692"
        Me.UltraLabel692.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel692.TabIndex = 450
        Me.UltraLabel692.Text = "678"
        '
        'UltraLabel693
        '
        Appearance405.TextHAlignAsString = "Left"
        Appearance405.TextVAlignAsString = "Middle"
        Me.UltraLabel693.Appearance = Appearance405
        Me.UltraLabel693.Location = New System.Drawing.Point(775, 391)
        Me.UltraLabel693.Name = "UltraLabel693"
        Me.UltraLabel693.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel693.TabIndex = 449
        Me.UltraLabel693.Text = "674"
        '
        'UltraLabel694
        '
        Appearance406.TextHAlignAsString = "Left"
        Appearance406.TextVAlignAsString = "Middle"
        Me.UltraLabel694.Appearance = Appearance406
        Me.UltraLabel694.Location = New System.Drawing.Point(773, 209)
        Me.UltraLabel694.Name = "UltraLabel694"
        Me.UltraLabel694.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel694.TabIndex = 448
        Me.UltraLabel694.Text = "667"
        '
        'UltraLabel695
        '
        Appearance407.TextHAlignAsString = "Left"
        Appearance407.TextVAlignAsString = "Middle"
        Me.UltraLabel695.Appearance = Appearance407
        Me.UltraLabel695.Location = New System.Drawing.Point(773, 469)
        Me.UltraLabel695.Name = "UltraLabel695"
        Me.UltraLabel695.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel695.TabIndex = 434
        Me.UltraLabel695.Text = "677"
        '
        'UltraLabel696
        '
        Appearance408.TextHAlignAsString = "Left"
        Appearance408.TextVAlignAsString = "Middle"
        Me.UltraLabel696.Appearance = Appearance408
        Me.UltraLabel696.Location = New System.Drawing.Point(775, 365)
        Me.UltraLabel696.Name = "UltraLabel696"
        Me.UltraLabel696.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel696.TabIndex = 435
        Me.UltraLabel696.Text = "673"
        '
        'UltraLabel697
        '
        Appearance409.TextHAlignAsString = "Left"
        Appearance409.TextVAlignAsString = "Middle"
        Me.UltraLabel697.Appearance = Appearance409
        Me.UltraLabel697.Location = New System.Drawing.Point(773, 183)
        Me.UltraLabel697.Name = "UltraLabel697"
        Me.UltraLabel697.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel697.TabIndex = 436
        Me.UltraLabel697.Text = "666"
        '
        'UltraLabel698
        '
        Appearance410.TextHAlignAsString = "Left"
        Appearance410.TextVAlignAsString = "Middle"
        Me.UltraLabel698.Appearance = Appearance410
        Me.UltraLabel698.Location = New System.Drawing.Point(773, 443)
        Me.UltraLabel698.Name = "UltraLabel698"
        Me.UltraLabel698.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel698.TabIndex = 433
        Me.UltraLabel698.Text = "676"
        '
        'UltraLabel699
        '
        Appearance411.TextHAlignAsString = "Left"
        Appearance411.TextVAlignAsString = "Middle"
        Me.UltraLabel699.Appearance = Appearance411
        Me.UltraLabel699.Location = New System.Drawing.Point(775, 339)
        Me.UltraLabel699.Name = "UltraLabel699"
        Me.UltraLabel699.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel699.TabIndex = 430
        Me.UltraLabel699.Text = "672"
        '
        'UltraLabel700
        '
        Appearance412.TextHAlignAsString = "Left"
        Appearance412.TextVAlignAsString = "Middle"
        Me.UltraLabel700.Appearance = Appearance412
        Me.UltraLabel700.Location = New System.Drawing.Point(773, 157)
        Me.UltraLabel700.Name = "UltraLabel700"
        Me.UltraLabel700.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel700.TabIndex = 431
        Me.UltraLabel700.Text = "665"
        '
        'UltraLabel701
        '
        Appearance413.TextHAlignAsString = "Left"
        Appearance413.TextVAlignAsString = "Middle"
        Me.UltraLabel701.Appearance = Appearance413
        Me.UltraLabel701.Location = New System.Drawing.Point(773, 417)
        Me.UltraLabel701.Name = "UltraLabel701"
        Me.UltraLabel701.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel701.TabIndex = 432
        Me.UltraLabel701.Text = "675"
        '
        'UltraLabel702
        '
        Appearance415.TextHAlignAsString = "Left"
        Appearance415.TextVAlignAsString = "Middle"
        Me.UltraLabel702.Appearance = Appearance415
        Me.UltraLabel702.Location = New System.Drawing.Point(775, 313)
        Me.UltraLabel702.Name = "UltraLabel702"
        Me.UltraLabel702.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel702.TabIndex = 437
        Me.UltraLabel702.Text = "671"
        '
        'UltraLabel703
        '
        Appearance416.TextHAlignAsString = "Left"
        Appearance416.TextVAlignAsString = "Middle"
        Me.UltraLabel703.Appearance = Appearance416
        Me.UltraLabel703.Location = New System.Drawing.Point(773, 130)
        Me.UltraLabel703.Name = "UltraLabel703"
        Me.UltraLabel703.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel703.TabIndex = 443
        Me.UltraLabel703.Text = "664"
        '
        'UltraLabel704
        '
        Appearance417.TextHAlignAsString = "Left"
        Appearance417.TextVAlignAsString = "Middle"
        Me.UltraLabel704.Appearance = Appearance417
        Me.UltraLabel704.Location = New System.Drawing.Point(773, 105)
        Me.UltraLabel704.Name = "UltraLabel704"
        Me.UltraLabel704.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel704.TabIndex = 442
        Me.UltraLabel704.Text = "663"
        '
        'UltraLabel705
        '
        Appearance418.TextHAlignAsString = "Left"
        Appearance418.TextVAlignAsString = "Middle"
        Me.UltraLabel705.Appearance = Appearance418
        Me.UltraLabel705.Location = New System.Drawing.Point(775, 287)
        Me.UltraLabel705.Name = "UltraLabel705"
        Me.UltraLabel705.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel705.TabIndex = 445
        Me.UltraLabel705.Text = "670"
        '
        'UltraLabel706
        '
        Appearance419.TextHAlignAsString = "Left"
        Appearance419.TextVAlignAsString = "Middle"
        Me.UltraLabel706.Appearance = Appearance419
        Me.UltraLabel706.Location = New System.Drawing.Point(773, 79)
        Me.UltraLabel706.Name = "UltraLabel706"
        Me.UltraLabel706.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel706.TabIndex = 444
        Me.UltraLabel706.Text = "662"
        '
        'UltraLabel707
        '
        Appearance420.TextHAlignAsString = "Left"
        Appearance420.TextVAlignAsString = "Middle"
        Me.UltraLabel707.Appearance = Appearance420
        Me.UltraLabel707.Location = New System.Drawing.Point(775, 261)
        Me.UltraLabel707.Name = "UltraLabel707"
        Me.UltraLabel707.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel707.TabIndex = 439
        Me.UltraLabel707.Text = "669"
        '
        'UltraLabel708
        '
        Appearance421.TextHAlignAsString = "Left"
        Appearance421.TextVAlignAsString = "Middle"
        Me.UltraLabel708.Appearance = Appearance421
        Me.UltraLabel708.Location = New System.Drawing.Point(773, 53)
        Me.UltraLabel708.Name = "UltraLabel708"
        Me.UltraLabel708.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel708.TabIndex = 438
        Me.UltraLabel708.Text = "661"
        '
        'UltraLabel709
        '
        Appearance422.TextHAlignAsString = "Left"
        Appearance422.TextVAlignAsString = "Middle"
        Me.UltraLabel709.Appearance = Appearance422
        Me.UltraLabel709.Location = New System.Drawing.Point(775, 235)
        Me.UltraLabel709.Name = "UltraLabel709"
        Me.UltraLabel709.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel709.TabIndex = 440
        Me.UltraLabel709.Text = "668"
        '
        'UltraLabel710
        '
        Appearance423.TextHAlignAsString = "Left"
        Appearance423.TextVAlignAsString = "Middle"
        Me.UltraLabel710.Appearance = Appearance423
        Me.UltraLabel710.Location = New System.Drawing.Point(773, 27)
        Me.UltraLabel710.Name = "UltraLabel710"
        Me.UltraLabel710.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel710.TabIndex = 441
        Me.UltraLabel710.Text = "660"
        '
        'UltraTabPageControl25
        '
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel944)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel945)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel880)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel881)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel882)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel884)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel885)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel886)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel887)

    End Sub

End Class
