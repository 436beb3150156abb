Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim Appearance292 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance291 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance289 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance288 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance287 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance286 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance285 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance284 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance283 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance305 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance308 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance303 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance302 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance306 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance309 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance310 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance311 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        UltraLabel558.Size = New System.Drawing.Size(607, 20)
        UltraLabel558.TabIndex = 447
        UltraLabel558.Text = "Вредносно усогласување (ревалоризација) на издатоци во истражување и развој"

        Appearance292.TextHAlignAsString = "Left"
        Appearance292.TextVAlignAsString = "Middle"
        UltraLabel560.Appearance = Appearance292
        UltraLabel560.Location = New System.Drawing.Point(19, 117)
        UltraLabel560.Name = "UltraLabel560"
        UltraLabel560.Size = New System.Drawing.Size(607, 20)
        UltraLabel560.TabIndex = 450
        UltraLabel560.Text = "Сегашна вредност на основачки издатоци (< или = на АОП 112 од БС)"

        Appearance291.TextHAlignAsString = "Left"
        Appearance291.TextVAlignAsString = "Middle"
        UltraLabel561.Appearance = Appearance291
        UltraLabel561.Location = New System.Drawing.Point(19, 377)
        UltraLabel561.Name = "UltraLabel561"
        UltraLabel561.Size = New System.Drawing.Size(607, 20)
        UltraLabel561.TabIndex = 449
        UltraLabel561.Text = "Набавна вредност на патенти, лиценци, концесии и други права"
        Appearance290.TextHAlignAsString = "Left"
        Appearance290.TextVAlignAsString = "Middle"
        UltraLabel563.Appearance = Appearance290
        UltraLabel563.Location = New System.Drawing.Point(21, 273)
        UltraLabel563.Name = "UltraLabel563"
        UltraLabel563.Size = New System.Drawing.Size(607, 20)
        UltraLabel563.TabIndex = 458
        UltraLabel563.Text = "Амортизација на патенти и лиценци  користени при истражувања и развој"
        Appearance289.TextHAlignAsString = "Left"
        Appearance289.TextVAlignAsString = "Middle"
        UltraLabel564.Appearance = Appearance289
        UltraLabel564.Location = New System.Drawing.Point(19, 91)
        UltraLabel564.Name = "UltraLabel564"
        UltraLabel564.Size = New System.Drawing.Size(607, 20)
        UltraLabel564.TabIndex = 459
        UltraLabel564.Text = "Акумулирана амортизација (исправка на вредноста) на основачки издатоци"
        Appearance288.TextHAlignAsString = "Left"
        Appearance288.TextVAlignAsString = "Middle"
        UltraLabel566.Appearance = Appearance288
        UltraLabel566.Location = New System.Drawing.Point(21, 247)
        UltraLabel566.Name = "UltraLabel566"
        UltraLabel566.Size = New System.Drawing.Size(607, 20)
        UltraLabel566.TabIndex = 460
        UltraLabel566.Text = "Амортизација на недвижности, постројки и опрема користени при истражувања и разво" & _
            "ј"
        Appearance287.TextHAlignAsString = "Left"
        Appearance287.TextVAlignAsString = "Middle"
        UltraLabel567.Appearance = Appearance287
        UltraLabel567.Location = New System.Drawing.Point(19, 65)
        UltraLabel567.Name = "UltraLabel567"
        UltraLabel567.Size = New System.Drawing.Size(607, 20)
        UltraLabel567.TabIndex = 457
        UltraLabel567.Text = "Вредносно усогласување (ревалоризација) на основачки издатоци"

        Appearance286.TextHAlignAsString = "Left"
        Appearance286.TextVAlignAsString = "Middle"
        UltraLabel585.Appearance = Appearance286
        UltraLabel585.Location = New System.Drawing.Point(21, 221)
        UltraLabel585.Name = "UltraLabel585"
        UltraLabel585.Size = New System.Drawing.Size(607, 20)
        UltraLabel585.TabIndex = 454
        UltraLabel585.Text = "Трошоци за материјали и услуги  користени или потрошени при истражувања и развој"
        Appearance285.TextHAlignAsString = "Left"
        Appearance285.TextVAlignAsString = "Middle"
        UltraLabel586.Appearance = Appearance285
        UltraLabel586.Location = New System.Drawing.Point(19, 39)
        UltraLabel586.Name = "UltraLabel586"
        UltraLabel586.Size = New System.Drawing.Size(607, 20)
        UltraLabel586.TabIndex = 456
        UltraLabel586.Text = "Набавна вредност на основачки издатоци"
        Appearance284.TextHAlignAsString = "Left"
        Appearance284.TextVAlignAsString = "Middle"
        UltraLabel587.Appearance = Appearance284
        UltraLabel587.Location = New System.Drawing.Point(21, 195)
        UltraLabel587.Name = "UltraLabel587"
        UltraLabel587.Size = New System.Drawing.Size(607, 20)
        UltraLabel587.TabIndex = 455
        UltraLabel587.Text = " Плата и надоместоци на плата на вработените кои директно работат на истражувањ" & _
            "а и развој"
        Appearance283.TextHAlignAsString = "Left"
        Appearance283.TextVAlignAsString = "Middle"
        UltraLabel588.Appearance = Appearance283
        UltraLabel588.Location = New System.Drawing.Point(19, 13)
        UltraLabel588.Name = "UltraLabel588"
        UltraLabel588.Size = New System.Drawing.Size(607, 20)
        UltraLabel588.TabIndex = 452
        UltraLabel588.Text = "А.НЕМАТЕРИЈАЛНИ СРЕДСТВА "

        'ppp619
        ppp619.Location = New System.Drawing.Point(629, 535)
        ppp619.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp619.Name = "ppp619"
        ppp619.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp619.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp619.Size = New System.Drawing.Size(152, 24)
        ppp619.TabIndex = 408
        'pp619
        pp619.Location = New System.Drawing.Point(830, 535)
        pp619.MaskInput = "-nnn,nnn,nnn,nnn"
        pp619.Name = "pp619"
        pp619.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp619.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp619.Size = New System.Drawing.Size(152, 24)
        pp619.TabIndex = 427

        'ppp618
        ppp618.Location = New System.Drawing.Point(629, 508)
        ppp618.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp618.Name = "ppp618"
        ppp618.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp618.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp618.Size = New System.Drawing.Size(152, 24)
        ppp618.TabIndex = 407
        'pp618
        pp618.Location = New System.Drawing.Point(830, 508)
        pp618.MaskInput = "-nnn,nnn,nnn,nnn"
        pp618.Name = "pp618"
        pp618.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp618.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp618.Size = New System.Drawing.Size(152, 24)
        pp618.TabIndex = 426
        'ppp617
        ppp617.Location = New System.Drawing.Point(629, 481)
        ppp617.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp617.Name = "ppp617"
        ppp617.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp617.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp617.Size = New System.Drawing.Size(152, 24)
        ppp617.TabIndex = 406
        'pp617
        pp617.Location = New System.Drawing.Point(830, 481)
        pp617.MaskInput = "-nnn,nnn,nnn,nnn"
        pp617.Name = "pp617"
        pp617.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp617.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp617.Size = New System.Drawing.Size(152, 24)
        pp617.TabIndex = 425
        'ppp612
        ppp612.Location = New System.Drawing.Point(629, 351)
        ppp612.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp612.Name = "ppp612"
        ppp612.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp612.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp612.Size = New System.Drawing.Size(152, 24)
        ppp612.TabIndex = 401
        'pp612
        pp612.Location = New System.Drawing.Point(830, 351)
        pp612.MaskInput = "-nnn,nnn,nnn,nnn"
        pp612.Name = "pp612"
        pp612.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp612.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp612.Size = New System.Drawing.Size(152, 24)
        pp612.TabIndex = 420
        'ppp616
        ppp616.Location = New System.Drawing.Point(629, 454)
        ppp616.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp616.Name = "ppp616"
        ppp616.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp616.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp616.Size = New System.Drawing.Size(152, 24)
        ppp616.TabIndex = 405
        'pp616
        pp616.Location = New System.Drawing.Point(830, 454)
        pp616.MaskInput = "-nnn,nnn,nnn,nnn"
        pp616.Name = "pp616"
        pp616.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp616.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp616.Size = New System.Drawing.Size(152, 24)
        pp616.TabIndex = 424
        'ppp611
        ppp611.Location = New System.Drawing.Point(629, 324)
        ppp611.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp611.Name = "ppp611"
        ppp611.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp611.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp611.Size = New System.Drawing.Size(152, 24)
        ppp611.TabIndex = 400
        'pp611
        pp611.Location = New System.Drawing.Point(830, 324)
        pp611.MaskInput = "-nnn,nnn,nnn,nnn"
        pp611.Name = "pp611"
        pp611.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp611.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp611.Size = New System.Drawing.Size(152, 24)
        pp611.TabIndex = 419
        'ppp615
        ppp615.Location = New System.Drawing.Point(629, 429)
        ppp615.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp615.Name = "ppp615"
        ppp615.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp615.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp615.Size = New System.Drawing.Size(152, 24)
        ppp615.TabIndex = 404
        'pp615
        pp615.Location = New System.Drawing.Point(830, 429)
        pp615.MaskInput = "-nnn,nnn,nnn,nnn"
        pp615.Name = "pp615"
        pp615.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp615.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp615.Size = New System.Drawing.Size(152, 24)
        pp615.TabIndex = 423
        'ppp610
        ppp610.Location = New System.Drawing.Point(629, 299)
        ppp610.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp610.Name = "ppp610"
        ppp610.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp610.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp610.Size = New System.Drawing.Size(152, 24)
        ppp610.TabIndex = 399
        'pp610
        pp610.Location = New System.Drawing.Point(830, 299)
        pp610.MaskInput = "-nnn,nnn,nnn,nnn"
        pp610.Name = "pp610"
        pp610.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp610.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp610.Size = New System.Drawing.Size(152, 24)
        pp610.TabIndex = 418
        'ppp614
        ppp614.Location = New System.Drawing.Point(629, 403)
        ppp614.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp614.Name = "ppp614"
        ppp614.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp614.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp614.Size = New System.Drawing.Size(152, 24)
        ppp614.TabIndex = 403
        'pp614
        pp614.Location = New System.Drawing.Point(830, 403)
        pp614.MaskInput = "-nnn,nnn,nnn,nnn"
        pp614.Name = "pp614"
        pp614.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp614.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp614.Size = New System.Drawing.Size(152, 24)
        pp614.TabIndex = 422
        'ppp609
        ppp609.Location = New System.Drawing.Point(629, 273)
        ppp609.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp609.Name = "ppp609"
        ppp609.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp609.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp609.Size = New System.Drawing.Size(152, 24)
        ppp609.TabIndex = 398
        'pp609
        pp609.Location = New System.Drawing.Point(830, 273)
        pp609.MaskInput = "-nnn,nnn,nnn,nnn"
        pp609.Name = "pp609"
        pp609.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp609.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp609.Size = New System.Drawing.Size(152, 24)
        pp609.TabIndex = 417
        'ppp613
        ppp613.Location = New System.Drawing.Point(629, 377)
        ppp613.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp613.Name = "ppp613"
        ppp613.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp613.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp613.Size = New System.Drawing.Size(152, 24)
        ppp613.TabIndex = 402
        'pp613
        pp613.Location = New System.Drawing.Point(830, 377)
        pp613.MaskInput = "-nnn,nnn,nnn,nnn"
        pp613.Name = "pp613"
        pp613.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp613.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp613.Size = New System.Drawing.Size(152, 24)
        pp613.TabIndex = 421
        'ppp608
        ppp608.Location = New System.Drawing.Point(629, 247)
        ppp608.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp608.Name = "ppp608"
        ppp608.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp608.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp608.Size = New System.Drawing.Size(152, 24)
        ppp608.TabIndex = 397
        'pp608
        pp608.Location = New System.Drawing.Point(830, 247)
        pp608.MaskInput = "-nnn,nnn,nnn,nnn"
        pp608.Name = "pp608"
        pp608.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp608.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp608.Size = New System.Drawing.Size(152, 24)
        pp608.TabIndex = 416
        'ppp607
        ppp607.Location = New System.Drawing.Point(629, 221)
        ppp607.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp607.Name = "ppp607"
        ppp607.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp607.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp607.Size = New System.Drawing.Size(152, 24)
        ppp607.TabIndex = 396
        'pp607
        pp607.Location = New System.Drawing.Point(830, 221)
        pp607.MaskInput = "-nnn,nnn,nnn,nnn"
        pp607.Name = "pp607"
        pp607.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp607.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp607.Size = New System.Drawing.Size(152, 24)
        pp607.TabIndex = 415
        'ppp606
        ppp606.Location = New System.Drawing.Point(629, 195)
        ppp606.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp606.Name = "ppp606"
        ppp606.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp606.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp606.Size = New System.Drawing.Size(152, 24)
        ppp606.TabIndex = 395
        'pp606
        pp606.Location = New System.Drawing.Point(830, 195)
        pp606.MaskInput = "-nnn,nnn,nnn,nnn"
        pp606.Name = "pp606"
        pp606.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp606.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp606.Size = New System.Drawing.Size(152, 24)
        pp606.TabIndex = 414
        'ppp605
        ppp605.Location = New System.Drawing.Point(629, 169)
        ppp605.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp605.Name = "ppp605"
        ppp605.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp605.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp605.Size = New System.Drawing.Size(152, 24)
        ppp605.TabIndex = 394
        'pp605
        pp605.Location = New System.Drawing.Point(830, 169)
        pp605.MaskInput = "-nnn,nnn,nnn,nnn"
        pp605.Name = "pp605"
        pp605.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp605.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp605.Size = New System.Drawing.Size(152, 24)
        pp605.TabIndex = 413
        'ppp604
        ppp604.Location = New System.Drawing.Point(629, 117)
        ppp604.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp604.Name = "ppp604"
        ppp604.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp604.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp604.Size = New System.Drawing.Size(152, 24)
        ppp604.TabIndex = 393
        'pp604
        pp604.Location = New System.Drawing.Point(830, 117)
        pp604.MaskInput = "-nnn,nnn,nnn,nnn"
        pp604.Name = "pp604"
        pp604.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp604.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp604.Size = New System.Drawing.Size(152, 24)
        pp604.TabIndex = 412
        'ppp603
        ppp603.Location = New System.Drawing.Point(629, 91)
        ppp603.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp603.Name = "ppp603"
        ppp603.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp603.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp603.Size = New System.Drawing.Size(152, 24)
        ppp603.TabIndex = 392
        'pp603
        pp603.Location = New System.Drawing.Point(830, 91)
        pp603.MaskInput = "-nnn,nnn,nnn,nnn"
        pp603.Name = "pp603"
        pp603.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp603.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp603.Size = New System.Drawing.Size(152, 24)
        pp603.TabIndex = 411
        'ppp602
        ppp602.Location = New System.Drawing.Point(629, 65)
        ppp602.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp602.Name = "ppp602"
        ppp602.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp602.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp602.Size = New System.Drawing.Size(152, 24)
        ppp602.TabIndex = 391
        'ppp601
        ppp601.Location = New System.Drawing.Point(629, 39)
        ppp601.MaskInput = "-nnn,nnn,nnn,nnn"
        ppp601.Name = "ppp601"
        ppp601.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        ppp601.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        ppp601.Size = New System.Drawing.Size(152, 24)
        ppp601.TabIndex = 390
        'pp602
        pp602.Location = New System.Drawing.Point(830, 65)
        pp602.MaskInput = "-nnn,nnn,nnn,nnn"
        pp602.Name = "pp602"
        pp602.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp602.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp602.Size = New System.Drawing.Size(152, 24)
        pp602.TabIndex = 410
        'pp601
        pp601.Location = New System.Drawing.Point(830, 39)
        pp601.MaskInput = "-nnn,nnn,nnn,nnn"
        pp601.Name = "pp601"
        pp601.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        pp601.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pp601.Size = New System.Drawing.Size(152, 24)
        pp601.TabIndex = 409

        Appearance299.TextHAlignAsString = "Left"
        Appearance299.TextVAlignAsString = "Middle"
        UltraLabel589.Appearance = Appearance299
        UltraLabel589.Location = New System.Drawing.Point(787, 535)
        UltraLabel589.Name = "UltraLabel589"
        UltraLabel589.Size = New System.Drawing.Size(35, 20)
        UltraLabel589.TabIndex = 443
        UltraLabel589.Text = "619"
        Appearance298.TextHAlignAsString = "Left"
        Appearance298.TextVAlignAsString = "Middle"
        UltraLabel590.Appearance = Appearance298
        UltraLabel590.Location = New System.Drawing.Point(787, 508)
        UltraLabel590.Name = "UltraLabel590"
        UltraLabel590.Size = New System.Drawing.Size(35, 20)
        UltraLabel590.TabIndex = 442
        UltraLabel590.Text = "618"
        Appearance297.TextHAlignAsString = "Left"
        Appearance297.TextVAlignAsString = "Middle"
        UltraLabel591.Appearance = Appearance297
        UltraLabel591.Location = New System.Drawing.Point(787, 482)
        UltraLabel591.Name = "UltraLabel591"
        UltraLabel591.Size = New System.Drawing.Size(35, 20)
        UltraLabel591.TabIndex = 446
        UltraLabel591.Text = "617"
        Appearance296.TextHAlignAsString = "Left"
        Appearance296.TextVAlignAsString = "Middle"
        UltraLabel592.Appearance = Appearance296
        UltraLabel592.Location = New System.Drawing.Point(789, 378)
        UltraLabel592.Name = "UltraLabel592"
        UltraLabel592.Size = New System.Drawing.Size(35, 20)
        UltraLabel592.TabIndex = 445
        UltraLabel592.Text = "613"
        Appearance294.TextHAlignAsString = "Left"
        Appearance294.TextVAlignAsString = "Middle"
        UltraLabel593.Appearance = Appearance294
        UltraLabel593.Location = New System.Drawing.Point(787, 196)
        UltraLabel593.Name = "UltraLabel593"
        UltraLabel593.Size = New System.Drawing.Size(35, 20)
        UltraLabel593.TabIndex = 444
        UltraLabel593.Text = "606"
        Appearance304.TextHAlignAsString = "Left"
        Appearance304.TextVAlignAsString = "Middle"
        UltraLabel594.Appearance = Appearance304
        UltraLabel594.Location = New System.Drawing.Point(787, 456)
        UltraLabel594.Name = "UltraLabel594"
        UltraLabel594.Size = New System.Drawing.Size(35, 20)
        UltraLabel594.TabIndex = 431
        UltraLabel594.Text = "616"
        Appearance305.TextHAlignAsString = "Left"
        Appearance305.TextVAlignAsString = "Middle"
        UltraLabel595.Appearance = Appearance305
        UltraLabel595.Location = New System.Drawing.Point(789, 352)
        UltraLabel595.Name = "UltraLabel595"
        UltraLabel595.Size = New System.Drawing.Size(35, 20)
        UltraLabel595.TabIndex = 432
        UltraLabel595.Text = "612"
        Appearance307.TextHAlignAsString = "Left"
        Appearance307.TextVAlignAsString = "Middle"
        UltraLabel596.Appearance = Appearance307
        UltraLabel596.Location = New System.Drawing.Point(787, 170)
        UltraLabel596.Name = "UltraLabel596"
        UltraLabel596.Size = New System.Drawing.Size(35, 20)
        UltraLabel596.TabIndex = 433
        UltraLabel596.Text = "605"
        Appearance308.TextHAlignAsString = "Left"
        Appearance308.TextVAlignAsString = "Middle"
        UltraLabel597.Appearance = Appearance308
        UltraLabel597.Location = New System.Drawing.Point(787, 430)
        UltraLabel597.Name = "UltraLabel597"
        UltraLabel597.Size = New System.Drawing.Size(35, 20)
        UltraLabel597.TabIndex = 430
        UltraLabel597.Text = "615"
        Appearance301.TextHAlignAsString = "Left"
        Appearance301.TextVAlignAsString = "Middle"
        UltraLabel598.Appearance = Appearance301
        UltraLabel598.Location = New System.Drawing.Point(789, 326)
        UltraLabel598.Name = "UltraLabel598"
        UltraLabel598.Size = New System.Drawing.Size(35, 20)
        UltraLabel598.TabIndex = 428
        UltraLabel598.Text = "611"
        Appearance300.TextHAlignAsString = "Left"
        Appearance300.TextVAlignAsString = "Middle"
        UltraLabel599.Appearance = Appearance300
        UltraLabel599.Location = New System.Drawing.Point(787, 404)
        UltraLabel599.Name = "UltraLabel599"
        UltraLabel599.Size = New System.Drawing.Size(35, 20)
        UltraLabel599.TabIndex = 429
        UltraLabel599.Text = "614"
        Appearance303.TextHAlignAsString = "Left"
        Appearance303.TextVAlignAsString = "Middle"
        UltraLabel600.Appearance = Appearance303
        UltraLabel600.Location = New System.Drawing.Point(789, 300)
        UltraLabel600.Name = "UltraLabel600"
        UltraLabel600.Size = New System.Drawing.Size(35, 20)
        UltraLabel600.TabIndex = 434
        UltraLabel600.Text = "610"
        Appearance302.TextHAlignAsString = "Left"
        Appearance302.TextVAlignAsString = "Middle"
        UltraLabel601.Appearance = Appearance302
        UltraLabel601.Location = New System.Drawing.Point(787, 117)
        UltraLabel601.Name = "UltraLabel601"
        UltraLabel601.Size = New System.Drawing.Size(35, 20)
        UltraLabel601.TabIndex = 439
        UltraLabel601.Text = "604"
        Appearance306.TextHAlignAsString = "Left"
        Appearance306.TextVAlignAsString = "Middle"
        UltraLabel602.Appearance = Appearance306
        UltraLabel602.Location = New System.Drawing.Point(787, 92)
        UltraLabel602.Name = "UltraLabel602"
        UltraLabel602.Size = New System.Drawing.Size(35, 20)
        UltraLabel602.TabIndex = 438
        UltraLabel602.Text = "603"
        Appearance293.TextHAlignAsString = "Left"
        Appearance293.TextVAlignAsString = "Middle"
        UltraLabel603.Appearance = Appearance293
        UltraLabel603.Location = New System.Drawing.Point(789, 274)
        UltraLabel603.Name = "UltraLabel603"
        UltraLabel603.Size = New System.Drawing.Size(35, 20)
        UltraLabel603.TabIndex = 441
        UltraLabel603.Text = "609"
        Appearance309.TextHAlignAsString = "Left"
        Appearance309.TextVAlignAsString = "Middle"
        UltraLabel604.Appearance = Appearance309
        UltraLabel604.Location = New System.Drawing.Point(787, 66)
        UltraLabel604.Name = "UltraLabel604"
        UltraLabel604.Size = New System.Drawing.Size(35, 20)
        UltraLabel604.TabIndex = 440
        UltraLabel604.Text = "602"
        Appearance295.TextHAlignAsString = "Left"
        Appearance295.TextVAlignAsString = "Middle"
        UltraLabel605.Appearance = Appearance295
        UltraLabel605.Location = New System.Drawing.Point(789, 248)
        UltraLabel605.Name = "UltraLabel605"
        UltraLabel605.Size = New System.Drawing.Size(35, 20)
        UltraLabel605.TabIndex = 436
        UltraLabel605.Text = "608"
        Appearance310.TextHAlignAsString = "Left"
        Appearance310.TextVAlignAsString = "Middle"
        UltraLabel606.Appearance = Appearance310
        UltraLabel606.Location = New System.Drawing.Point(787, 40)
        UltraLabel606.Name = "UltraLabel606"
        UltraLabel606.Size = New System.Drawing.Size(35, 20)
        UltraLabel606.TabIndex = 435
        UltraLabel606.Text = "601"
        Appearance311.TextHAlignAsString = "Left"
        Appearance311.TextVAlignAsString = "Middle"
        UltraLabel607.Appearance = Appearance311
        UltraLabel607.Location = New System.Drawing.Point(789, 222)
        UltraLabel607.Name = "UltraLabel607"
        UltraLabel607.Size = New System.Drawing.Size(35, 20)
        UltraLabel607.TabIndex = 437
        UltraLabel607.Text = "607"

        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel950)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel951)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel608)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel609)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel610)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel611)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel612)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel613)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel614)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel615)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel616)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel617)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel618)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel619)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel620)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel621)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel622)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel623)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel624)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel625)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel626)
        Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel627)
        Me.UltraTabPageControl22.Controls.Add(Me.ppp639)
        Me.UltraTabPageControl22.Controls.Add(Me.pp639)
        Me.UltraTabPageControl22.Controls.Add(Me.ppp638)
        Me.UltraTabPageControl22.Controls.Add(Me.pp638)
        Me.UltraTabPageControl22.Controls.Add(Me.ppp637)
        Me.UltraTabPageControl22.Controls.Add(Me.pp637)
        Me.UltraTabPageControl22.Controls.Add(Me.ppp632)
        Me.UltraTabPageControl22.Controls.Add(Me.pp632)
        Me.UltraTabPageControl22.Controls.Add(Me.ppp636)
        Me.UltraTabPageControl22.Controls.Add(Me.pp636)
        Me.UltraTabPageControl22.Controls.Add(Me.ppp631)
        Me.UltraTabPageControl22.Controls.Add(Me.pp631)
        Me.UltraTabPageControl22.Controls.Add(Me.ppp635)

    End Sub

End Class
