Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim Appearance1040 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1041 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1042 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1043 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1044 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1045 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1046 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1047 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1048 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1050 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1051 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1052 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1053 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1054 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1055 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1057 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1058 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1059 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1060 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1061 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1062 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1063 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1064 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1065 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1004 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        With UltraTabPageControl22
            .Controls.Add(pp635)
            .Controls.Add(ppp630)
            .Controls.Add(pp630)
            .Controls.Add(ppp634)
            .Controls.Add(pp634)
            .Controls.Add(ppp629)
            .Controls.Add(pp629)
            .Controls.Add(ppp633)
            .Controls.Add(pp633)
            .Controls.Add(ppp628)
            .Controls.Add(pp628)
            .Controls.Add(ppp627)
            .Controls.Add(pp627)
            .Controls.Add(ppp626)
            .Controls.Add(pp626)
            .Controls.Add(ppp625)
            .Controls.Add(pp625)
            .Controls.Add(ppp624)
            .Controls.Add(pp624)
            .Controls.Add(ppp623)
            .Controls.Add(pp623)
            .Controls.Add(ppp622)
            .Controls.Add(pp622)
            .Controls.Add(ppp621)
            .Controls.Add(pp621)
            .Controls.Add(ppp620)
            .Controls.Add(pp620)
            .Controls.Add(UltraLabel628)
            .Controls.Add(UltraLabel629)
            .Controls.Add(UltraLabel630)
            .Controls.Add(UltraLabel631)
            .Controls.Add(UltraLabel632)
            .Controls.Add(UltraLabel633)
            .Controls.Add(UltraLabel634)
            .Controls.Add(UltraLabel635)
            .Controls.Add(UltraLabel636)
            .Controls.Add(UltraLabel637)
            .Controls.Add(UltraLabel638)
            .Controls.Add(UltraLabel639)
            .Controls.Add(UltraLabel640)
            .Controls.Add(UltraLabel641)
            .Controls.Add(UltraLabel642)
            .Controls.Add(UltraLabel643)
            .Controls.Add(UltraLabel644)
            .Controls.Add(UltraLabel645)
            .Controls.Add(UltraLabel646)
            .Controls.Add(UltraLabel647)
            .Location = New System.Drawing.Point(-10000, -10000)
            .Name = "UltraTabPageControl22"
            .Size = New System.Drawing.Size(1000, 573)
        End With
        'UltraLabel

        Appearance1040.TextHAlignAsString = "Center"
        Appearance1040.TextVAlignAsString = "Middle"
        Me.UltraLabel950.Appearance = Appearance1040
        Me.UltraLabel950.Location = New System.Drawing.Point(820, 1)
        Me.UltraLabel950.Name = "UltraLabel950"
        Me.UltraLabel950.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel950.TabIndex = 471
        Me.UltraLabel950.Text = "ТЕКОВНА"
        'UltraLabel

        Appearance1041.TextHAlignAsString = "Center"
        Appearance1041.TextVAlignAsString = "Middle"
        Me.UltraLabel951.Appearance = Appearance1041
        Me.UltraLabel951.Location = New System.Drawing.Point(619, 1)
        Me.UltraLabel951.Name = "UltraLabel951"
        Me.UltraLabel951.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel951.TabIndex = 470
        Me.UltraLabel951.Text = "ПРЕТХОДНА"
        'UltraLabel

        Appearance1042.TextHAlignAsString = "Left"
        Appearance1042.TextVAlignAsString = "Middle"
        Me.UltraLabel608.Appearance = Appearance1042
        Me.UltraLabel608.Location = New System.Drawing.Point(29, 548)
        Me.UltraLabel608.Name = "UltraLabel608"
        Me.UltraLabel608.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel608.TabIndex = 466
        Me.UltraLabel608.Text = "Сегашна вредност на земјиште (< или = АОП 113 од БС)"
        'UltraLabel

        Appearance1043.TextHAlignAsString = "Left"
        Appearance1043.TextVAlignAsString = "Middle"
        Me.UltraLabel609.Appearance = Appearance1043
        Me.UltraLabel609.Location = New System.Drawing.Point(29, 521)
        Me.UltraLabel609.Name = "UltraLabel609"
        Me.UltraLabel609.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel609.TabIndex = 464
        Me.UltraLabel609.Text = "Вредносно усогласување (ревалоризација) земјиште"
        'UltraLabel

        Appearance1044.TextHAlignAsString = "Left"
        Appearance1044.TextVAlignAsString = "Middle"
        Me.UltraLabel610.Appearance = Appearance1044
        Me.UltraLabel610.Location = New System.Drawing.Point(29, 494)
        Me.UltraLabel610.Name = "UltraLabel610"
        Me.UltraLabel610.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel610.TabIndex = 467
        Me.UltraLabel610.Text = "Земјиште"
        'UltraLabel

        Appearance1045.TextHAlignAsString = "Left"
        Appearance1045.TextVAlignAsString = "Middle"
        Me.UltraLabel611.Appearance = Appearance1045
        Me.UltraLabel611.Location = New System.Drawing.Point(29, 468)
        Me.UltraLabel611.Name = "UltraLabel611"
        Me.UltraLabel611.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel611.TabIndex = 469
        Me.UltraLabel611.Text = "Сегашна вредност на други нематеријални права"
        'UltraLabel

        Appearance1046.TextHAlignAsString = "Left"
        Appearance1046.TextVAlignAsString = "Middle"
        Me.UltraLabel612.Appearance = Appearance1046
        Me.UltraLabel612.Location = New System.Drawing.Point(31, 364)
        Me.UltraLabel612.Name = "UltraLabel612"
        Me.UltraLabel612.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel612.TabIndex = 468
        Me.UltraLabel612.Text = "Сегашна вредност на  бази на податоци  развиени  за сопствена употреба"
        'UltraLabel

        Appearance1047.TextHAlignAsString = "Left"
        Appearance1047.TextVAlignAsString = "Middle"
        Me.UltraLabel613.Appearance = Appearance1047
        Me.UltraLabel613.Location = New System.Drawing.Point(29, 182)
        Me.UltraLabel613.Name = "UltraLabel613"
        Me.UltraLabel613.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel613.TabIndex = 465
        Me.UltraLabel613.Text = "Вредносно усогласување (ревалоризација) на набавени бази на податоци"
        'UltraLabel

        Appearance1048.TextHAlignAsString = "Left"
        Appearance1048.TextVAlignAsString = "Middle"
        Me.UltraLabel614.Appearance = Appearance1048
        Me.UltraLabel614.Location = New System.Drawing.Point(29, 442)
        Me.UltraLabel614.Name = "UltraLabel614"
        Me.UltraLabel614.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel614.TabIndex = 454
        Me.UltraLabel614.Text = "Акумулирана амортизација (исправка на вредноста) на други нематеријални права"
        'UltraLabel

        Appearance1050.TextHAlignAsString = "Left"
        Appearance1050.TextVAlignAsString = "Middle"
        Me.UltraLabel615.Appearance = Appearance1050
        Me.UltraLabel615.Location = New System.Drawing.Point(31, 338)
        Me.UltraLabel615.Name = "UltraLabel615"
        Me.UltraLabel615.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel615.TabIndex = 457
        Me.UltraLabel615.Text = "Акумулирана амортизација (исправка на вредноста) на бази на податоци  развиени  за" & _
            " сопствена употреба"
        'UltraLabel

        Appearance1051.TextHAlignAsString = "Left"
        Appearance1051.TextVAlignAsString = "Middle"
        Me.UltraLabel616.Appearance = Appearance1051
        Me.UltraLabel616.Location = New System.Drawing.Point(29, 156)
        Me.UltraLabel616.Name = "UltraLabel616"
        Me.UltraLabel616.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel616.TabIndex = 456
        Me.UltraLabel616.Text = "Набавна вредност на  набавени бази на податоци"
        'UltraLabel

        Appearance1052.TextHAlignAsString = "Left"
        Appearance1052.TextVAlignAsString = "Middle"
        Me.UltraLabel617.Appearance = Appearance1052
        Me.UltraLabel617.Location = New System.Drawing.Point(29, 416)
        Me.UltraLabel617.Name = "UltraLabel617"
        Me.UltraLabel617.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel617.TabIndex = 451
        Me.UltraLabel617.Text = "Вредносно усогласување на други нематеријални права (ревалоризација)"
        'UltraLabel

        Appearance1053.TextHAlignAsString = "Left"
        Appearance1053.TextVAlignAsString = "Middle"
        Me.UltraLabel618.Appearance = Appearance1053
        Me.UltraLabel618.Location = New System.Drawing.Point(31, 312)
        Me.UltraLabel618.Name = "UltraLabel618"
        Me.UltraLabel618.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel618.TabIndex = 450
        Me.UltraLabel618.Text = "Вредносно усогласување (ревалоризација) на бази на податоци  развиени  за сопствена" & _
            " употреба"
        'UltraLabel

        Appearance1054.TextHAlignAsString = "Left"
        Appearance1054.TextVAlignAsString = "Middle"
        Me.UltraLabel619.Appearance = Appearance1054
        Me.UltraLabel619.Location = New System.Drawing.Point(29, 130)
        Me.UltraLabel619.Name = "UltraLabel619"
        Me.UltraLabel619.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel619.TabIndex = 453
        Me.UltraLabel619.Text = "Сегашна вредност на софтвер развиен за сопствена употреба"
        'UltraLabel

        Appearance1055.TextHAlignAsString = "Left"
        Appearance1055.TextVAlignAsString = "Middle"
        Me.UltraLabel620.Appearance = Appearance1055
        Me.UltraLabel620.Location = New System.Drawing.Point(29, 390)
        Me.UltraLabel620.Name = "UltraLabel620"
        Me.UltraLabel620.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel620.TabIndex = 452
        Me.UltraLabel620.Text = "Набавна вредност на други нематеријални права"
        'UltraLabel

        Appearance1057.TextHAlignAsString = "Left"
        Appearance1057.TextVAlignAsString = "Middle"
        Me.UltraLabel621.Appearance = Appearance1057
        Me.UltraLabel621.Location = New System.Drawing.Point(31, 286)
        Me.UltraLabel621.Name = "UltraLabel621"
        Me.UltraLabel621.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel621.TabIndex = 461
        Me.UltraLabel621.Text = "Набавна вредност на  бази на податоци  развиени за сопствена употреба"
        'UltraLabel

        Appearance1058.TextHAlignAsString = "Left"
        Appearance1058.TextVAlignAsString = "Middle"
        Me.UltraLabel622.Appearance = Appearance1058
        Me.UltraLabel622.Location = New System.Drawing.Point(29, 104)
        Me.UltraLabel622.Name = "UltraLabel622"
        Me.UltraLabel622.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel622.TabIndex = 462
        Me.UltraLabel622.Text = "Акумулирана амортизација (исправка на вредноста) на софтвер  развиен за сопствена " & _
            "употреба"
        'UltraLabel

        Appearance1059.TextHAlignAsString = "Left"
        Appearance1059.TextVAlignAsString = "Middle"
        Me.UltraLabel623.Appearance = Appearance1059
        Me.UltraLabel623.Location = New System.Drawing.Point(31, 260)
        Me.UltraLabel623.Name = "UltraLabel623"
        Me.UltraLabel623.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel623.TabIndex = 463
        Me.UltraLabel623.Text = "Сегашна вредност на набавени бази на податоци "
        'UltraLabel

        Appearance1060.TextHAlignAsString = "Left"
        Appearance1060.TextVAlignAsString = "Middle"
        Me.UltraLabel624.Appearance = Appearance1060
        Me.UltraLabel624.Location = New System.Drawing.Point(29, 78)
        Me.UltraLabel624.Name = "UltraLabel624"
        Me.UltraLabel624.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel624.TabIndex = 460
        Me.UltraLabel624.Text = "Вредносно усогласување (ревалоризација) на софтвер  развиен за сопствена употреба" & _
            ""
        'UltraLabel

        Appearance1061.TextHAlignAsString = "Left"
        Appearance1061.TextVAlignAsString = "Middle"
        Me.UltraLabel625.Appearance = Appearance1061
        Me.UltraLabel625.Location = New System.Drawing.Point(31, 234)
        Me.UltraLabel625.Name = "UltraLabel625"
        Me.UltraLabel625.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel625.TabIndex = 458
        Me.UltraLabel625.Text = "Акумулирана амортизација (исправка на вредноста) на набавени бази на податоци"
        'UltraLabel

        Appearance1062.TextHAlignAsString = "Left"
        Appearance1062.TextVAlignAsString = "Middle"
        Me.UltraLabel626.Appearance = Appearance1062
        Me.UltraLabel626.Location = New System.Drawing.Point(29, 52)
        Me.UltraLabel626.Name = "UltraLabel626"
        Me.UltraLabel626.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel626.TabIndex = 459
        Me.UltraLabel626.Text = "Набавна вредност  на софтвер развиен за сопствена употреба "
        'UltraLabel

        Appearance1063.TextHAlignAsString = "Left"
        Appearance1063.TextVAlignAsString = "Middle"
        Me.UltraLabel627.Appearance = Appearance1063
        Me.UltraLabel627.Location = New System.Drawing.Point(29, 26)
        Me.UltraLabel627.Name = "UltraLabel627"
        Me.UltraLabel627.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel627.TabIndex = 455
        Me.UltraLabel627.Text = "Сегашна вредност на софтвер со лиценца"
        'ppp639
        '
        Me.ppp639.Location = New System.Drawing.Point(619, 548)
        Me.ppp639.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp639.Name = "ppp639"
        Me.ppp639.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp639.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp639.Size = New System.Drawing.Size(152, 24)
        Me.ppp639.TabIndex = 409
        'pp639
        '
        Me.pp639.Location = New System.Drawing.Point(820, 548)
        Me.pp639.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp639.Name = "pp639"
        Me.pp639.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp639.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp639.Size = New System.Drawing.Size(152, 24)
        Me.pp639.TabIndex = 429
        'ppp638
        '
        Me.ppp638.Location = New System.Drawing.Point(619, 521)
        Me.ppp638.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp638.Name = "ppp638"
        Me.ppp638.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp638.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp638.Size = New System.Drawing.Size(152, 24)
        Me.ppp638.TabIndex = 408
        'pp638
        '
        Me.pp638.Location = New System.Drawing.Point(820, 521)
        Me.pp638.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp638.Name = "pp638"
        Me.pp638.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp638.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp638.Size = New System.Drawing.Size(152, 24)
        Me.pp638.TabIndex = 428
        'ppp637
        '
        Me.ppp637.Location = New System.Drawing.Point(619, 494)
        Me.ppp637.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp637.Name = "ppp637"
        Me.ppp637.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp637.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp637.Size = New System.Drawing.Size(152, 24)
        Me.ppp637.TabIndex = 407
        'pp637
        '
        Me.pp637.Location = New System.Drawing.Point(820, 494)
        Me.pp637.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp637.Name = "pp637"
        Me.pp637.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp637.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp637.Size = New System.Drawing.Size(152, 24)
        Me.pp637.TabIndex = 427
        'ppp632
        '
        Me.ppp632.Location = New System.Drawing.Point(619, 364)
        Me.ppp632.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp632.Name = "ppp632"
        Me.ppp632.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp632.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp632.Size = New System.Drawing.Size(152, 24)
        Me.ppp632.TabIndex = 402
        'pp632
        '
        Me.pp632.Location = New System.Drawing.Point(820, 364)
        Me.pp632.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp632.Name = "pp632"
        Me.pp632.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp632.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp632.Size = New System.Drawing.Size(152, 24)
        Me.pp632.TabIndex = 422
        'ppp636
        '
        Me.ppp636.Location = New System.Drawing.Point(619, 467)
        Me.ppp636.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp636.Name = "ppp636"
        Me.ppp636.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp636.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp636.Size = New System.Drawing.Size(152, 24)
        Me.ppp636.TabIndex = 406
        'pp636
        '
        Me.pp636.Location = New System.Drawing.Point(820, 467)
        Me.pp636.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp636.Name = "pp636"
        Me.pp636.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp636.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp636.Size = New System.Drawing.Size(152, 24)
        Me.pp636.TabIndex = 426
        'ppp631
        '
        Me.ppp631.Location = New System.Drawing.Point(619, 337)
        Me.ppp631.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp631.Name = "ppp631"
        Me.ppp631.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp631.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp631.Size = New System.Drawing.Size(152, 24)
        Me.ppp631.TabIndex = 401
        'pp631
        '
        Me.pp631.Location = New System.Drawing.Point(820, 337)
        Me.pp631.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp631.Name = "pp631"
        Me.pp631.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp631.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp631.Size = New System.Drawing.Size(152, 24)
        Me.pp631.TabIndex = 421
        'ppp635
        '
        Me.ppp635.Location = New System.Drawing.Point(619, 442)
        Me.ppp635.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp635.Name = "ppp635"
        Me.ppp635.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp635.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp635.Size = New System.Drawing.Size(152, 24)
        Me.ppp635.TabIndex = 405
        'pp635
        '
        Me.pp635.Location = New System.Drawing.Point(820, 442)
        Me.pp635.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp635.Name = "pp635"
        Me.pp635.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp635.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp635.Size = New System.Drawing.Size(152, 24)
        Me.pp635.TabIndex = 425
        'ppp630
        '
        Me.ppp630.Location = New System.Drawing.Point(619, 312)
        Me.ppp630.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp630.Name = "ppp630"
        Me.ppp630.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp630.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp630.Size = New System.Drawing.Size(152, 24)
        Me.ppp630.TabIndex = 400
        'pp630
        '
        Me.pp630.Location = New System.Drawing.Point(820, 312)
        Me.pp630.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp630.Name = "pp630"
        Me.pp630.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp630.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp630.Size = New System.Drawing.Size(152, 24)
        Me.pp630.TabIndex = 420
        'ppp634
        '
        Me.ppp634.Location = New System.Drawing.Point(619, 416)
        Me.ppp634.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp634.Name = "ppp634"
        Me.ppp634.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp634.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp634.Size = New System.Drawing.Size(152, 24)
        Me.ppp634.TabIndex = 404
        'pp634
        '
        Me.pp634.Location = New System.Drawing.Point(820, 416)
        Me.pp634.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp634.Name = "pp634"
        Me.pp634.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp634.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp634.Size = New System.Drawing.Size(152, 24)
        Me.pp634.TabIndex = 424
        'ppp629
        '
        Me.ppp629.Location = New System.Drawing.Point(619, 286)
        Me.ppp629.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp629.Name = "ppp629"
        Me.ppp629.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp629.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp629.Size = New System.Drawing.Size(152, 24)
        Me.ppp629.TabIndex = 399
        'pp629
        '
        Me.pp629.Location = New System.Drawing.Point(820, 286)
        Me.pp629.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp629.Name = "pp629"
        Me.pp629.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp629.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp629.Size = New System.Drawing.Size(152, 24)
        Me.pp629.TabIndex = 419
        'ppp633
        '
        Me.ppp633.Location = New System.Drawing.Point(619, 390)
        Me.ppp633.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp633.Name = "ppp633"
        Me.ppp633.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp633.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp633.Size = New System.Drawing.Size(152, 24)
        Me.ppp633.TabIndex = 403
        'pp633
        '
        Me.pp633.Location = New System.Drawing.Point(820, 390)
        Me.pp633.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp633.Name = "pp633"
        Me.pp633.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp633.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp633.Size = New System.Drawing.Size(152, 24)
        Me.pp633.TabIndex = 423
        'ppp628
        '
        Me.ppp628.Location = New System.Drawing.Point(619, 260)
        Me.ppp628.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp628.Name = "ppp628"
        Me.ppp628.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp628.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp628.Size = New System.Drawing.Size(152, 24)
        Me.ppp628.TabIndex = 398
        'pp628
        '
        Me.pp628.Location = New System.Drawing.Point(820, 260)
        Me.pp628.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp628.Name = "pp628"
        Me.pp628.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp628.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp628.Size = New System.Drawing.Size(152, 24)
        Me.pp628.TabIndex = 418
        'ppp627
        '
        Me.ppp627.Location = New System.Drawing.Point(619, 234)
        Me.ppp627.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp627.Name = "ppp627"
        Me.ppp627.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp627.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp627.Size = New System.Drawing.Size(152, 24)
        Me.ppp627.TabIndex = 397
        'pp627
        '
        Me.pp627.Location = New System.Drawing.Point(820, 234)
        Me.pp627.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp627.Name = "pp627"
        Me.pp627.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp627.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp627.Size = New System.Drawing.Size(152, 24)
        Me.pp627.TabIndex = 417
        'ppp626
        '
        Me.ppp626.Location = New System.Drawing.Point(619, 182)
        Me.ppp626.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp626.Name = "ppp626"
        Me.ppp626.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp626.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp626.Size = New System.Drawing.Size(152, 24)
        Me.ppp626.TabIndex = 396
        'pp626
        '
        Me.pp626.Location = New System.Drawing.Point(820, 182)
        Me.pp626.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp626.Name = "pp626"
        Me.pp626.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp626.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp626.Size = New System.Drawing.Size(152, 24)
        Me.pp626.TabIndex = 416
        'ppp625
        '
        Me.ppp625.Location = New System.Drawing.Point(619, 156)
        Me.ppp625.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp625.Name = "ppp625"
        Me.ppp625.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp625.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp625.Size = New System.Drawing.Size(152, 24)
        Me.ppp625.TabIndex = 395
        'pp625
        '
        Me.pp625.Location = New System.Drawing.Point(820, 156)
        Me.pp625.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp625.Name = "pp625"
        Me.pp625.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp625.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp625.Size = New System.Drawing.Size(152, 24)
        Me.pp625.TabIndex = 415
        'ppp624
        '
        Me.ppp624.Location = New System.Drawing.Point(619, 130)
        Me.ppp624.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp624.Name = "ppp624"
        Me.ppp624.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp624.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp624.Size = New System.Drawing.Size(152, 24)
        Me.ppp624.TabIndex = 394
        'pp624
        '
        Me.pp624.Location = New System.Drawing.Point(820, 130)
        Me.pp624.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp624.Name = "pp624"
        Me.pp624.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp624.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp624.Size = New System.Drawing.Size(152, 24)
        Me.pp624.TabIndex = 414
        'ppp623
        '
        Me.ppp623.Location = New System.Drawing.Point(619, 104)
        Me.ppp623.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp623.Name = "ppp623"
        Me.ppp623.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp623.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp623.Size = New System.Drawing.Size(152, 24)
        Me.ppp623.TabIndex = 393
        'pp623
        '
        Me.pp623.Location = New System.Drawing.Point(820, 104)
        Me.pp623.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp623.Name = "pp623"
        Me.pp623.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp623.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp623.Size = New System.Drawing.Size(152, 24)
        Me.pp623.TabIndex = 413
        'ppp622
        '
        Me.ppp622.Location = New System.Drawing.Point(619, 78)
        Me.ppp622.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp622.Name = "ppp622"
        Me.ppp622.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp622.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp622.Size = New System.Drawing.Size(152, 24)
        Me.ppp622.TabIndex = 392
        'pp622
        '
        Me.pp622.Location = New System.Drawing.Point(820, 78)
        Me.pp622.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp622.Name = "pp622"
        Me.pp622.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp622.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp622.Size = New System.Drawing.Size(152, 24)
        Me.pp622.TabIndex = 412
        'ppp621
        '
        Me.ppp621.Location = New System.Drawing.Point(619, 52)
        Me.ppp621.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp621.Name = "ppp621"
        Me.ppp621.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp621.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp621.Size = New System.Drawing.Size(152, 24)
        Me.ppp621.TabIndex = 391
        'pp621
        '
        Me.pp621.Location = New System.Drawing.Point(820, 52)
        Me.pp621.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp621.Name = "pp621"
        Me.pp621.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp621.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp621.Size = New System.Drawing.Size(152, 24)
        Me.pp621.TabIndex = 411
        'ppp620
        '
        Me.ppp620.Location = New System.Drawing.Point(619, 27)
        Me.ppp620.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp620.Name = "ppp620"
        Me.ppp620.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp620.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp620.Size = New System.Drawing.Size(152, 24)
        Me.ppp620.TabIndex = 390
        'pp620
        '
        Me.pp620.Location = New System.Drawing.Point(820, 27)
        Me.pp620.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp620.Name = "pp620"
        Me.pp620.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp620.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp620.Size = New System.Drawing.Size(152, 24)
        Me.pp620.TabIndex = 410
        'UltraLabel

        Appearance1064.TextHAlignAsString = "Left"
        Appearance1064.TextVAlignAsString = "Middle"
        Me.UltraLabel628.Appearance = Appearance1064
        Me.UltraLabel628.Location = New System.Drawing.Point(777, 548)
        Me.UltraLabel628.Name = "UltraLabel628"
        Me.UltraLabel628.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel628.TabIndex = 447
        Me.UltraLabel628.Text = "639"
        'UltraLabel

        Appearance1065.TextHAlignAsString = "Left"
        Appearance1065.TextVAlignAsString = "Middle"
        Me.UltraLabel629.Appearance = Appearance1065
        Me.UltraLabel629.Location = New System.Drawing.Point(777, 521)
        Me.UltraLabel629.Name = "UltraLabel629"
        Me.UltraLabel629.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel629.TabIndex = 446
        Me.UltraLabel629.Text = "638"
        'UltraLabel

        Appearance1004.TextHAlignAsString = "Left"
        Appearance1004.TextVAlignAsString = "Middle"
        Me.UltraLabel630.Appearance = Appearance1004
        Me.UltraLabel630.Location = New System.Drawing.Point(777, 495)
        Me.UltraLabel630.Name = "UltraLabel630"
        Me.UltraLabel630.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel630.TabIndex = 449
        Me.UltraLabel630.Text = "637"
    End Sub

End Class
