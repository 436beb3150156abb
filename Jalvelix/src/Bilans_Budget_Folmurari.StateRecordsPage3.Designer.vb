Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()

        Dim Appearance632 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance635 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance636 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance637 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance638 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance639 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance640 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance641 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance642 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance643 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance644 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance645 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance646 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance647 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance648 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance649 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance650 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance651 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance652 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance653 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance654 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance655 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance656 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance657 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance658 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance659 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance660 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance661 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance662 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance663 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance664 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance665 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance666 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance667 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance668 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance669 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance670 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance671 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance672 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance632.TextHAlignAsString = "Left"
        Appearance632.TextVAlignAsString = "Middle"
        Me.UltraLabel631.Appearance = Appearance632
        Me.UltraLabel631.Location = New System.Drawing.Point(779, 391)
        Me.UltraLabel631.Name = "UltraLabel631"
        Me.UltraLabel631.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel631.TabIndex = 448
        Me.UltraLabel631.Text = "633"
        Appearance635.TextHAlignAsString = "Left"
        Appearance635.TextVAlignAsString = "Middle"
        Me.UltraLabel632.Appearance = Appearance635
        Me.UltraLabel632.Location = New System.Drawing.Point(777, 469)
        Me.UltraLabel632.Name = "UltraLabel632"
        Me.UltraLabel632.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel632.TabIndex = 434
        Me.UltraLabel632.Text = "636"
        Appearance636.TextHAlignAsString = "Left"
        Appearance636.TextVAlignAsString = "Middle"
        Me.UltraLabel633.Appearance = Appearance636
        Me.UltraLabel633.Location = New System.Drawing.Point(779, 365)
        Me.UltraLabel633.Name = "UltraLabel633"
        Me.UltraLabel633.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel633.TabIndex = 435
        Me.UltraLabel633.Text = "632"
        Appearance637.TextHAlignAsString = "Left"
        Appearance637.TextVAlignAsString = "Middle"
        Me.UltraLabel634.Appearance = Appearance637
        Me.UltraLabel634.Location = New System.Drawing.Point(777, 183)
        Me.UltraLabel634.Name = "UltraLabel634"
        Me.UltraLabel634.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel634.TabIndex = 436
        Me.UltraLabel634.Text = "626"
        Appearance638.TextHAlignAsString = "Left"
        Appearance638.TextVAlignAsString = "Middle"
        Me.UltraLabel635.Appearance = Appearance638
        Me.UltraLabel635.Location = New System.Drawing.Point(777, 443)
        Me.UltraLabel635.Name = "UltraLabel635"
        Me.UltraLabel635.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel635.TabIndex = 433
        Me.UltraLabel635.Text = "635"
        Appearance639.TextHAlignAsString = "Left"
        Appearance639.TextVAlignAsString = "Middle"
        Me.UltraLabel636.Appearance = Appearance639
        Me.UltraLabel636.Location = New System.Drawing.Point(779, 339)
        Me.UltraLabel636.Name = "UltraLabel636"
        Me.UltraLabel636.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel636.TabIndex = 430
        Me.UltraLabel636.Text = "631"
        Appearance640.TextHAlignAsString = "Left"
        Appearance640.TextVAlignAsString = "Middle"
        Me.UltraLabel637.Appearance = Appearance640
        Me.UltraLabel637.Location = New System.Drawing.Point(777, 157)
        Me.UltraLabel637.Name = "UltraLabel637"
        Me.UltraLabel637.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel637.TabIndex = 431
        Me.UltraLabel637.Text = "625"
        Appearance641.TextHAlignAsString = "Left"
        Appearance641.TextVAlignAsString = "Middle"
        Me.UltraLabel638.Appearance = Appearance641
        Me.UltraLabel638.Location = New System.Drawing.Point(777, 417)
        Me.UltraLabel638.Name = "UltraLabel638"
        Me.UltraLabel638.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel638.TabIndex = 432
        Me.UltraLabel638.Text = "634"
        Appearance642.TextHAlignAsString = "Left"
        Appearance642.TextVAlignAsString = "Middle"
        Me.UltraLabel639.Appearance = Appearance642
        Me.UltraLabel639.Location = New System.Drawing.Point(779, 313)
        Me.UltraLabel639.Name = "UltraLabel639"
        Me.UltraLabel639.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel639.TabIndex = 437
        Me.UltraLabel639.Text = "630"
        Appearance643.TextHAlignAsString = "Left"
        Appearance643.TextVAlignAsString = "Middle"
        Me.UltraLabel640.Appearance = Appearance643
        Me.UltraLabel640.Location = New System.Drawing.Point(777, 130)
        Me.UltraLabel640.Name = "UltraLabel640"
        Me.UltraLabel640.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel640.TabIndex = 443
        Me.UltraLabel640.Text = "624"
        Appearance644.TextHAlignAsString = "Left"
        Appearance644.TextVAlignAsString = "Middle"
        Me.UltraLabel641.Appearance = Appearance644
        Me.UltraLabel641.Location = New System.Drawing.Point(777, 105)
        Me.UltraLabel641.Name = "UltraLabel641"
        Me.UltraLabel641.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel641.TabIndex = 442
        Me.UltraLabel641.Text = "623"
        Appearance645.TextHAlignAsString = "Left"
        Appearance645.TextVAlignAsString = "Middle"
        Me.UltraLabel642.Appearance = Appearance645
        Me.UltraLabel642.Location = New System.Drawing.Point(779, 287)
        Me.UltraLabel642.Name = "UltraLabel642"
        Me.UltraLabel642.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel642.TabIndex = 445
        Me.UltraLabel642.Text = "629"
        Appearance646.TextHAlignAsString = "Left"
        Appearance646.TextVAlignAsString = "Middle"
        Me.UltraLabel643.Appearance = Appearance646
        Me.UltraLabel643.Location = New System.Drawing.Point(777, 79)
        Me.UltraLabel643.Name = "UltraLabel643"
        Me.UltraLabel643.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel643.TabIndex = 444
        Me.UltraLabel643.Text = "622"
        Appearance647.TextHAlignAsString = "Left"
        Appearance647.TextVAlignAsString = "Middle"
        Me.UltraLabel644.Appearance = Appearance647
        Me.UltraLabel644.Location = New System.Drawing.Point(779, 261)
        Me.UltraLabel644.Name = "UltraLabel644"
        Me.UltraLabel644.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel644.TabIndex = 439
        Me.UltraLabel644.Text = "628"
        Appearance648.TextHAlignAsString = "Left"
        Appearance648.TextVAlignAsString = "Middle"
        Me.UltraLabel645.Appearance = Appearance648
        Me.UltraLabel645.Location = New System.Drawing.Point(777, 53)
        Me.UltraLabel645.Name = "UltraLabel645"
        Me.UltraLabel645.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel645.TabIndex = 438
        Me.UltraLabel645.Text = "621"
        Appearance649.TextHAlignAsString = "Left"
        Appearance649.TextVAlignAsString = "Middle"
        Me.UltraLabel646.Appearance = Appearance649
        Me.UltraLabel646.Location = New System.Drawing.Point(779, 235)
        Me.UltraLabel646.Name = "UltraLabel646"
        Me.UltraLabel646.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel646.TabIndex = 440
        Me.UltraLabel646.Text = "627"
        Appearance650.TextHAlignAsString = "Left"
        Appearance650.TextVAlignAsString = "Middle"
        Me.UltraLabel647.Appearance = Appearance650
        Me.UltraLabel647.Location = New System.Drawing.Point(777, 27)
        Me.UltraLabel647.Name = "UltraLabel647"
        Me.UltraLabel647.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel647.TabIndex = 441
        Me.UltraLabel647.Text = "620"
        '
        'UltraTabPageControl23
        '
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel948)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel949)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel648)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel649)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel650)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel651)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel652)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel653)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel654)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel655)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel656)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel657)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel658)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel659)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel660)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel661)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel662)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel663)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel664)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel665)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel666)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel667)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp659)
        Me.UltraTabPageControl23.Controls.Add(Me.pp659)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp658)
        Me.UltraTabPageControl23.Controls.Add(Me.pp658)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp657)
        Me.UltraTabPageControl23.Controls.Add(Me.pp657)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp653)
        Me.UltraTabPageControl23.Controls.Add(Me.pp653)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp656)
        Me.UltraTabPageControl23.Controls.Add(Me.pp656)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp652)
        Me.UltraTabPageControl23.Controls.Add(Me.pp652)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp651)
        Me.UltraTabPageControl23.Controls.Add(Me.pp651)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp655)
        Me.UltraTabPageControl23.Controls.Add(Me.pp655)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp650)
        Me.UltraTabPageControl23.Controls.Add(Me.pp650)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp654)
        Me.UltraTabPageControl23.Controls.Add(Me.pp654)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp649)
        Me.UltraTabPageControl23.Controls.Add(Me.pp649)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp648)
        Me.UltraTabPageControl23.Controls.Add(Me.pp648)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp647)
        Me.UltraTabPageControl23.Controls.Add(Me.pp647)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp646)
        Me.UltraTabPageControl23.Controls.Add(Me.pp646)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp645)
        Me.UltraTabPageControl23.Controls.Add(Me.pp645)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp644)
        Me.UltraTabPageControl23.Controls.Add(Me.pp644)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp643)
        Me.UltraTabPageControl23.Controls.Add(Me.pp643)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp642)
        Me.UltraTabPageControl23.Controls.Add(Me.pp642)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp641)
        Me.UltraTabPageControl23.Controls.Add(Me.pp641)
        Me.UltraTabPageControl23.Controls.Add(Me.ppp640)
        Me.UltraTabPageControl23.Controls.Add(Me.pp640)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel668)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel669)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel670)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel671)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel672)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel673)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel674)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel675)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel676)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel677)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel678)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel679)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel680)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel681)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel682)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel683)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel684)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel685)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel686)
        Me.UltraTabPageControl23.Controls.Add(Me.UltraLabel687)
        Me.UltraTabPageControl23.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl23.Name = "UltraTabPageControl23"
        Me.UltraTabPageControl23.Size = New System.Drawing.Size(1000, 573)
        '
        'UltraLabel948
        '
        Appearance651.TextHAlignAsString = "Center"
        Appearance651.TextVAlignAsString = "Middle"
        Me.UltraLabel948.Appearance = Appearance651
        Me.UltraLabel948.Location = New System.Drawing.Point(816, 1)
        Me.UltraLabel948.Name = "UltraLabel948"
        Me.UltraLabel948.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel948.TabIndex = 471
        Me.UltraLabel948.Text = "ТЕКОВНА"
        '
        'UltraLabel949
        '
        Appearance652.TextHAlignAsString = "Center"
        Appearance652.TextVAlignAsString = "Middle"
        Me.UltraLabel949.Appearance = Appearance652
        Me.UltraLabel949.Location = New System.Drawing.Point(615, 1)
        Me.UltraLabel949.Name = "UltraLabel949"
        Me.UltraLabel949.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel949.TabIndex = 470
        Me.UltraLabel949.Text = "ПРЕТХОДНА"
        '
        'UltraLabel648
        '
        Appearance653.TextHAlignAsString = "Left"
        Appearance653.TextVAlignAsString = "Middle"
        Me.UltraLabel648.Appearance = Appearance653
        Me.UltraLabel648.Location = New System.Drawing.Point(32, 548)
        Me.UltraLabel648.Name = "UltraLabel648"
        Me.UltraLabel648.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel648.TabIndex = 466
        Me.UltraLabel648.Text = "Обврски за плати и надомести на плати"
        '
        'UltraLabel649
        '
        Appearance654.TextHAlignAsString = "Left"
        Appearance654.TextVAlignAsString = "Middle"
        Me.UltraLabel649.Appearance = Appearance654
        Me.UltraLabel649.Location = New System.Drawing.Point(32, 521)
        Me.UltraLabel649.Name = "UltraLabel649"
        Me.UltraLabel649.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel649.TabIndex = 464
        Me.UltraLabel649.Text = "Други скапоцености"
        '
        'UltraLabel650
        '
        Appearance655.TextHAlignAsString = "Left"
        Appearance655.TextVAlignAsString = "Middle"
        Me.UltraLabel650.Appearance = Appearance655
        Me.UltraLabel650.Location = New System.Drawing.Point(32, 494)
        Me.UltraLabel650.Name = "UltraLabel650"
        Me.UltraLabel650.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel650.TabIndex = 467
        Me.UltraLabel650.Text = "Антиквитети и други уметнички дела"
        '
        'UltraLabel651
        '
        Appearance656.TextHAlignAsString = "Left"
        Appearance656.TextVAlignAsString = "Middle"
        Me.UltraLabel651.Appearance = Appearance656
        Me.UltraLabel651.Location = New System.Drawing.Point(32, 468)
        Me.UltraLabel651.Name = "UltraLabel651"
        Me.UltraLabel651.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel651.TabIndex = 469
        Me.UltraLabel651.Text = "Драгоцени метали и камења"
        '
        'UltraLabel652
        '
        Appearance657.TextHAlignAsString = "Left"
        Appearance657.TextVAlignAsString = "Middle"
        Me.UltraLabel652.Appearance = Appearance657
        Me.UltraLabel652.Location = New System.Drawing.Point(34, 364)
        Me.UltraLabel652.Name = "UltraLabel652"
        Me.UltraLabel652.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel652.TabIndex = 468
        Me.UltraLabel652.Text = "Вредносно усогласување (ревалоризација) на други материјални средства"
        '
        'UltraLabel653
        '
        Appearance658.TextHAlignAsString = "Left"
        Appearance658.TextVAlignAsString = "Middle"
        Me.UltraLabel653.Appearance = Appearance658
        Me.UltraLabel653.Location = New System.Drawing.Point(32, 182)
        Me.UltraLabel653.Name = "UltraLabel653"
        Me.UltraLabel653.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel653.TabIndex = 465
        Me.UltraLabel653.Text = "Акумулирана амортизација (исправка на вредноста) на информациска и телекомуникац" & _
            "иска опрема"
        '
        'UltraLabel654
        '
        Appearance659.TextHAlignAsString = "Left"
        Appearance659.TextVAlignAsString = "Middle"
        Me.UltraLabel654.Appearance = Appearance659
        Me.UltraLabel654.Location = New System.Drawing.Point(34, 338)
        Me.UltraLabel654.Name = "UltraLabel654"
        Me.UltraLabel654.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel654.TabIndex = 456
        Me.UltraLabel654.Text = "Набавна вредност на други материјални средства"
        '
        'UltraLabel655
        '
        Appearance660.TextHAlignAsString = "Left"
        Appearance660.TextVAlignAsString = "Middle"
        Me.UltraLabel655.Appearance = Appearance660
        Me.UltraLabel655.Location = New System.Drawing.Point(32, 156)
        Me.UltraLabel655.Name = "UltraLabel655"
        Me.UltraLabel655.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel655.TabIndex = 455
        Me.UltraLabel655.Text = "Вредносно усогласување (ревалоризација) на информациска и телекомуникациска опре" & _
            "ма"
        '
        'UltraLabel656
        '
        Appearance661.TextHAlignAsString = "Left"
        Appearance661.TextVAlignAsString = "Middle"
        Me.UltraLabel656.Appearance = Appearance661
        Me.UltraLabel656.Location = New System.Drawing.Point(32, 416)
        Me.UltraLabel656.Name = "UltraLabel656"
        Me.UltraLabel656.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel656.TabIndex = 451
        Me.UltraLabel656.Text = "Сегашна вредност на други материјални средства"
        '
        'UltraLabel657
        '
        Appearance662.TextHAlignAsString = "Left"
        Appearance662.TextVAlignAsString = "Middle"
        Me.UltraLabel657.Appearance = Appearance662
        Me.UltraLabel657.Location = New System.Drawing.Point(34, 312)
        Me.UltraLabel657.Name = "UltraLabel657"
        Me.UltraLabel657.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel657.TabIndex = 450
        Me.UltraLabel657.Text = "Сегашна вредност на компјутерска опрема"
        '
        'UltraLabel658
        '
        Appearance663.TextHAlignAsString = "Left"
        Appearance663.TextVAlignAsString = "Middle"
        Me.UltraLabel658.Appearance = Appearance663
        Me.UltraLabel658.Location = New System.Drawing.Point(32, 130)
        Me.UltraLabel658.Name = "UltraLabel658"
        Me.UltraLabel658.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel658.TabIndex = 453
        Me.UltraLabel658.Text = "Набавна вредност на информациска и телекомуникациска опрема )"
        '
        'UltraLabel659
        '
        Appearance664.TextHAlignAsString = "Left"
        Appearance664.TextVAlignAsString = "Middle"
        Me.UltraLabel659.Appearance = Appearance664
        Me.UltraLabel659.Location = New System.Drawing.Point(32, 390)
        Me.UltraLabel659.Name = "UltraLabel659"
        Me.UltraLabel659.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel659.TabIndex = 452
        Me.UltraLabel659.Text = "Акумулирана амортизација (исправка на вредноста) на други материјални средства"
        '
        'UltraLabel660
        '
        Appearance665.TextHAlignAsString = "Left"
        Appearance665.TextVAlignAsString = "Middle"
        Me.UltraLabel660.Appearance = Appearance665
        Me.UltraLabel660.Location = New System.Drawing.Point(34, 286)
        Me.UltraLabel660.Name = "UltraLabel660"
        Me.UltraLabel660.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel660.TabIndex = 461
        Me.UltraLabel660.Text = "Акумулирана амортизација (исправка на вредноста) на компјутерска опрема"
        '
        'UltraLabel661
        '
        Appearance666.TextHAlignAsString = "Left"
        Appearance666.TextVAlignAsString = "Middle"
        Me.UltraLabel661.Appearance = Appearance666
        Me.UltraLabel661.Location = New System.Drawing.Point(32, 104)
        Me.UltraLabel661.Name = "UltraLabel661"
        Me.UltraLabel661.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel661.TabIndex = 462
        Me.UltraLabel661.Text = "Вредносно усогласување (ревалоризација) на материјалните добра и природните"
        '
        'UltraLabel662
        '
        Appearance667.TextHAlignAsString = "Left"
        Appearance667.TextVAlignAsString = "Middle"
        Me.UltraLabel662.Appearance = Appearance667
        Me.UltraLabel662.Location = New System.Drawing.Point(34, 260)
        Me.UltraLabel662.Name = "UltraLabel662"
        Me.UltraLabel662.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel662.TabIndex = 463
        Me.UltraLabel662.Text = " Вредносно усогласување (ревалоризација) на компјутерска опрем"
        '
        'UltraLabel663
        '
        Appearance668.TextHAlignAsString = "Left"
        Appearance668.TextVAlignAsString = "Middle"
        Me.UltraLabel663.Appearance = Appearance668
        Me.UltraLabel663.Location = New System.Drawing.Point(32, 78)
        Me.UltraLabel663.Name = "UltraLabel663"
        Me.UltraLabel663.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel663.TabIndex = 460
        Me.UltraLabel663.Text = "Сегашна вредност на шуми (< или = АОП 113 од БС)" & Global.Microsoft.VisualBasic.ChrW(9)
        '
        'UltraLabel664
        '
        Appearance669.TextHAlignAsString = "Left"
        Appearance669.TextVAlignAsString = "Middle"
        Me.UltraLabel664.Appearance = Appearance669
        Me.UltraLabel664.Location = New System.Drawing.Point(34, 234)
        Me.UltraLabel664.Name = "UltraLabel664"
        Me.UltraLabel664.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel664.TabIndex = 457
        Me.UltraLabel664.Text = " " & Global.Microsoft.VisualBasic.ChrW(127) & "Набавна вредност на компјутерска  опрема )"
        '
        'UltraLabel665
        '
        Appearance670.TextHAlignAsString = "Left"
        Appearance670.TextVAlignAsString = "Middle"
        Me.UltraLabel665.Appearance = Appearance670
        Me.UltraLabel665.Location = New System.Drawing.Point(32, 52)
        Me.UltraLabel665.Name = "UltraLabel665"
        Me.UltraLabel665.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel665.TabIndex = 459
        Me.UltraLabel665.Text = "Вредносно усогласување (ревалоризација) шуми"
        '
        'UltraLabel666
        '
        Appearance671.TextHAlignAsString = "Left"
        Appearance671.TextVAlignAsString = "Middle"
        Me.UltraLabel666.Appearance = Appearance671
        Me.UltraLabel666.Location = New System.Drawing.Point(34, 208)
        Me.UltraLabel666.Name = "UltraLabel666"
        Me.UltraLabel666.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel666.TabIndex = 458
        Me.UltraLabel666.Text = "Сегашна вредност на информациска и телекомуникациска опрема"
        '
        'UltraLabel667
        '
        Appearance672.TextHAlignAsString = "Left"
        Appearance672.TextVAlignAsString = "Middle"
        Me.UltraLabel667.Appearance = Appearance672
        Me.UltraLabel667.Location = New System.Drawing.Point(32, 26)
        Me.UltraLabel667.Name = "UltraLabel667"
        Me.UltraLabel667.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel667.TabIndex = 454
        Me.UltraLabel667.Text = "Шуми"
        '
        'ppp659
        '
        Me.ppp659.Location = New System.Drawing.Point(615, 548)
        Me.ppp659.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp659.Name = "ppp659"
        Me.ppp659.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp659.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp659.Size = New System.Drawing.Size(152, 24)
        Me.ppp659.TabIndex = 408
        '
        'pp659
        '
        Me.pp659.Location = New System.Drawing.Point(816, 548)
        Me.pp659.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp659.Name = "pp659"
        Me.pp659.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp659.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp659.Size = New System.Drawing.Size(152, 24)
        Me.pp659.TabIndex = 428
        '
        'ppp658
        '
        Me.ppp658.Location = New System.Drawing.Point(615, 521)
        Me.ppp658.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp658.Name = "ppp658"
        Me.ppp658.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp658.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp658.Size = New System.Drawing.Size(152, 24)
        Me.ppp658.TabIndex = 407
        '
        'pp658
        '
        Me.pp658.Location = New System.Drawing.Point(816, 521)
        Me.pp658.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp658.Name = "pp658"
        Me.pp658.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp658.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp658.Size = New System.Drawing.Size(152, 24)
        Me.pp658.TabIndex = 427
        '
        'ppp657
        '
        Me.ppp657.Location = New System.Drawing.Point(615, 494)
        Me.ppp657.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp657.Name = "ppp657"
        Me.ppp657.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp657.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp657.Size = New System.Drawing.Size(152, 24)
        Me.ppp657.TabIndex = 406
        '
        'pp657
        '
        Me.pp657.Location = New System.Drawing.Point(816, 494)
        Me.pp657.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp657.Name = "pp657"
        Me.pp657.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp657.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp657.Size = New System.Drawing.Size(152, 24)
        Me.pp657.TabIndex = 426
        '
        'ppp653
        '
        Me.ppp653.Location = New System.Drawing.Point(615, 364)
        Me.ppp653.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp653.Name = "ppp653"
        Me.ppp653.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp653.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp653.Size = New System.Drawing.Size(152, 24)
        Me.ppp653.TabIndex = 402
        '
        'pp653
        '
        Me.pp653.Location = New System.Drawing.Point(816, 364)
        Me.pp653.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp653.Name = "pp653"
        Me.pp653.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp653.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp653.Size = New System.Drawing.Size(152, 24)
        Me.pp653.TabIndex = 422
        '
        'ppp656
        '
        Me.ppp656.Location = New System.Drawing.Point(615, 467)
        Me.ppp656.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp656.Name = "ppp656"
        Me.ppp656.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp656.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp656.Size = New System.Drawing.Size(152, 24)
        Me.ppp656.TabIndex = 405
        '
        'pp656
        '
        Me.pp656.Location = New System.Drawing.Point(816, 467)
        Me.pp656.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp656.Name = "pp656"
        Me.pp656.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp656.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp656.Size = New System.Drawing.Size(152, 24)
        Me.pp656.TabIndex = 425
        '
        'ppp652
        '
        Me.ppp652.Location = New System.Drawing.Point(615, 337)
        Me.ppp652.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp652.Name = "ppp652"
        Me.ppp652.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp652.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp652.Size = New System.Drawing.Size(152, 24)
        Me.ppp652.TabIndex = 401
        '
        'pp652
        '
        Me.pp652.Location = New System.Drawing.Point(816, 337)
        Me.pp652.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp652.Name = "pp652"
        Me.pp652.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp652.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp652.Size = New System.Drawing.Size(152, 24)
        Me.pp652.TabIndex = 421
        '
        'ppp651
        '
        Me.ppp651.Location = New System.Drawing.Point(615, 312)
        Me.ppp651.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp651.Name = "ppp651"
        Me.ppp651.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp651.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp651.Size = New System.Drawing.Size(152, 24)
        Me.ppp651.TabIndex = 400
        '
        'pp651
        '
        Me.pp651.Location = New System.Drawing.Point(816, 312)
        Me.pp651.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp651.Name = "pp651"
        Me.pp651.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp651.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp651.Size = New System.Drawing.Size(152, 24)
        Me.pp651.TabIndex = 420
        '
        'ppp655
        '
        Me.ppp655.Location = New System.Drawing.Point(615, 416)
        Me.ppp655.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp655.Name = "ppp655"
        Me.ppp655.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp655.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp655.Size = New System.Drawing.Size(152, 24)
        Me.ppp655.TabIndex = 404
        '
        'pp655
        '
        Me.pp655.Location = New System.Drawing.Point(816, 416)
        Me.pp655.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp655.Name = "pp655"
        Me.pp655.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp655.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp655.Size = New System.Drawing.Size(152, 24)
        Me.pp655.TabIndex = 424
        '
        'ppp650
        '
        Me.ppp650.Location = New System.Drawing.Point(615, 286)
        Me.ppp650.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp650.Name = "ppp650"
        Me.ppp650.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp650.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp650.Size = New System.Drawing.Size(152, 24)
    End Sub  'InitializeComponentPart17

End Class
