Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Dim Appearance542 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance543 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance544 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance545 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance546 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance547 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance548 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance549 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance550 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance551 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance552 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance553 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance554 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance555 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance556 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance577 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance578 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance579 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance580 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance581 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance582 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance583 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance584 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance585 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance586 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance587 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance588 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance589 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance590 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance591 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance592 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance593 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance594 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance595 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance596 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance597 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance598 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance599 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance600 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance601 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance602 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance603 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance604 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance605 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance542.TextHAlignAsString = "Left"
        Appearance542.TextVAlignAsString = "Middle"
        UltraLabel113.Appearance = Appearance542
        UltraLabel113.Location = New System.Drawing.Point(5, 421)
        UltraLabel113.Name = "UltraLabel113"
        UltraLabel113.Size = New System.Drawing.Size(695, 20)
        UltraLabel113.TabIndex = 32
        UltraLabel113.Text = " Други парични средства "
        Appearance543.TextHAlignAsString = "Left"
        Appearance543.TextVAlignAsString = "Middle"
        UltraLabel114.Appearance = Appearance543
        UltraLabel114.Location = New System.Drawing.Point(706, 344)
        UltraLabel114.Name = "UltraLabel114"
        UltraLabel114.Size = New System.Drawing.Size(35, 20)
        UltraLabel114.TabIndex = 29
        UltraLabel114.Text = "014"
        Appearance544.TextHAlignAsString = "Left"
        Appearance544.TextVAlignAsString = "Middle"
        UltraLabel115.Appearance = Appearance544
        UltraLabel115.Location = New System.Drawing.Point(5, 317)
        UltraLabel115.Name = "UltraLabel115"
        UltraLabel115.Size = New System.Drawing.Size(695, 20)
        UltraLabel115.TabIndex = 30
        UltraLabel115.Text = " Благајна "
        Appearance545.TextHAlignAsString = "Left"
        Appearance545.TextVAlignAsString = "Middle"
        UltraLabel143.Appearance = Appearance545
        UltraLabel143.Location = New System.Drawing.Point(704, 162)
        UltraLabel143.Name = "UltraLabel143"
        UltraLabel143.Size = New System.Drawing.Size(35, 20)
        UltraLabel143.TabIndex = 33
        UltraLabel143.Text = "007"
        Appearance546.TextHAlignAsString = "Left"
        Appearance546.TextVAlignAsString = "Middle"
        UltraLabel144.Appearance = Appearance546
        UltraLabel144.Location = New System.Drawing.Point(3, 162)
        UltraLabel144.Name = "UltraLabel144"
        UltraLabel144.Size = New System.Drawing.Size(695, 20)
        UltraLabel144.TabIndex = 36
        UltraLabel144.Text = " Други материјални средства "
        Appearance547.TextHAlignAsString = "Left"
        Appearance547.TextVAlignAsString = "Middle"
        UltraLabel145.Appearance = Appearance547
        UltraLabel145.Location = New System.Drawing.Point(706, 446)
        UltraLabel145.Name = "UltraLabel145"
        UltraLabel145.Size = New System.Drawing.Size(35, 20)
        UltraLabel145.TabIndex = 37
        UltraLabel145.Text = "018"
        Appearance548.TextHAlignAsString = "Left"
        Appearance548.TextVAlignAsString = "Middle"
        UltraLabel146.Appearance = Appearance548
        UltraLabel146.Location = New System.Drawing.Point(704, 421)
        UltraLabel146.Name = "UltraLabel146"
        UltraLabel146.Size = New System.Drawing.Size(35, 20)
        UltraLabel146.TabIndex = 37
        UltraLabel146.Text = "017"
        Appearance549.TextHAlignAsString = "Left"
        Appearance549.TextVAlignAsString = "Middle"
        UltraLabel147.Appearance = Appearance549
        UltraLabel147.Location = New System.Drawing.Point(5, 395)
        UltraLabel147.Name = "UltraLabel147"
        UltraLabel147.Size = New System.Drawing.Size(695, 20)
        UltraLabel147.TabIndex = 34
        UltraLabel147.Text = " Нерезидентна девизна сметка "
        Appearance550.TextHAlignAsString = "Left"
        Appearance550.TextVAlignAsString = "Middle"
        UltraLabel148.Appearance = Appearance550
        UltraLabel148.Location = New System.Drawing.Point(706, 318)
        UltraLabel148.Name = "UltraLabel148"
        UltraLabel148.Size = New System.Drawing.Size(35, 20)
        UltraLabel148.TabIndex = 35
        UltraLabel148.Text = "013"
        Appearance551.TextHAlignAsString = "Left"
        Appearance551.TextVAlignAsString = "Middle"
        UltraLabel149.Appearance = Appearance551
        UltraLabel149.Location = New System.Drawing.Point(5, 291)
        UltraLabel149.Name = "UltraLabel149"
        UltraLabel149.Size = New System.Drawing.Size(695, 20)
        UltraLabel149.TabIndex = 31
        UltraLabel149.Text = " Жиро-сметка "
        Appearance552.TextHAlignAsString = "Left"
        Appearance552.TextVAlignAsString = "Middle"
        UltraLabel150.Appearance = Appearance552
        UltraLabel150.Location = New System.Drawing.Point(704, 136)
        UltraLabel150.Name = "UltraLabel150"
        UltraLabel150.Size = New System.Drawing.Size(35, 20)
        UltraLabel150.TabIndex = 11
        UltraLabel150.Text = "006"
        Appearance553.TextHAlignAsString = "Left"
        Appearance553.TextVAlignAsString = "Middle"
        UltraLabel151.Appearance = Appearance553
        UltraLabel151.Location = New System.Drawing.Point(3, 136)
        UltraLabel151.Name = "UltraLabel151"
        UltraLabel151.Size = New System.Drawing.Size(695, 20)
        UltraLabel151.TabIndex = 10
        UltraLabel151.Text = " О п р е м а "
        Appearance554.TextHAlignAsString = "Left"
        Appearance554.TextVAlignAsString = "Middle"
        UltraLabel152.Appearance = Appearance554
        UltraLabel152.Location = New System.Drawing.Point(704, 395)
        UltraLabel152.Name = "UltraLabel152"
        UltraLabel152.Size = New System.Drawing.Size(35, 20)
        UltraLabel152.TabIndex = 9
        UltraLabel152.Text = "016"
        Appearance555.TextHAlignAsString = "Left"
        Appearance555.TextVAlignAsString = "Middle"
        UltraLabel153.Appearance = Appearance555
        UltraLabel153.Location = New System.Drawing.Point(5, 369)
        UltraLabel153.Name = "UltraLabel153"
        UltraLabel153.Size = New System.Drawing.Size(695, 20)
        UltraLabel153.TabIndex = 14
        UltraLabel153.Text = " Издвоени парични средства и "
        Appearance556.TextHAlignAsString = "Left"
        Appearance556.TextVAlignAsString = "Middle"
        UltraLabel154.Appearance = Appearance556
        UltraLabel154.Location = New System.Drawing.Point(706, 292)
        UltraLabel154.Name = "UltraLabel154"
        UltraLabel154.Size = New System.Drawing.Size(35, 20)
        UltraLabel154.TabIndex = 13
        UltraLabel154.Text = "012"
        Appearance577.TextHAlignAsString = "Left"
        Appearance577.TextVAlignAsString = "Middle"
        UltraLabel155.Appearance = Appearance577
        UltraLabel155.Location = New System.Drawing.Point(5, 265)
        UltraLabel155.Name = "UltraLabel155"
        UltraLabel155.Size = New System.Drawing.Size(695, 20)
        UltraLabel155.TabIndex = 12
        UltraLabel155.Text = " I." & vbTab & "ПАРИЧНИ СРЕДСТВА (012 до 017)"
        Appearance578.TextHAlignAsString = "Left"
        Appearance578.TextVAlignAsString = "Middle"
        UltraLabel156.Appearance = Appearance578
        UltraLabel156.Location = New System.Drawing.Point(704, 110)
        UltraLabel156.Name = "UltraLabel156"
        UltraLabel156.Size = New System.Drawing.Size(35, 20)
        UltraLabel156.TabIndex = 8
        UltraLabel156.Text = "005"
        Appearance579.TextHAlignAsString = "Left"
        Appearance579.TextVAlignAsString = "Middle"
        UltraLabel157.Appearance = Appearance579
        UltraLabel157.Location = New System.Drawing.Point(3, 110)
        UltraLabel157.Name = "UltraLabel157"
        UltraLabel157.Size = New System.Drawing.Size(695, 20)
        UltraLabel157.TabIndex = 4
        UltraLabel157.Text = " Градежни објекти "
        Appearance580.TextHAlignAsString = "Left"
        Appearance580.TextVAlignAsString = "Middle"
        UltraLabel158.Appearance = Appearance580
        UltraLabel158.Location = New System.Drawing.Point(704, 370)
        UltraLabel158.Name = "UltraLabel158"
        UltraLabel158.Size = New System.Drawing.Size(35, 20)
        UltraLabel158.TabIndex = 3
        UltraLabel158.Text = "015"
        Appearance581.TextHAlignAsString = "Left"
        Appearance581.TextVAlignAsString = "Middle"
        UltraLabel159.Appearance = Appearance581
        UltraLabel159.Location = New System.Drawing.Point(5, 343)
        UltraLabel159.Name = "UltraLabel159"
        UltraLabel159.Size = New System.Drawing.Size(695, 20)
        UltraLabel159.TabIndex = 2
        UltraLabel159.Text = " Девизна сметка "
        Appearance582.TextHAlignAsString = "Left"
        Appearance582.TextVAlignAsString = "Middle"
        UltraLabel160.Appearance = Appearance582
        UltraLabel160.Location = New System.Drawing.Point(706, 266)
        UltraLabel160.Name = "UltraLabel160"
        UltraLabel160.Size = New System.Drawing.Size(35, 20)
        UltraLabel160.TabIndex = 7
        UltraLabel160.Text = "011"
        Appearance583.TextHAlignAsString = "Left"
        Appearance583.TextVAlignAsString = "Middle"
        UltraLabel161.Appearance = Appearance583
        UltraLabel161.Location = New System.Drawing.Point(704, 83)
        UltraLabel161.Name = "UltraLabel161"
        UltraLabel161.Size = New System.Drawing.Size(35, 20)
        UltraLabel161.TabIndex = 5
        UltraLabel161.Text = "004"
        Appearance584.TextHAlignAsString = "Left"
        Appearance584.TextVAlignAsString = "Middle"
        UltraLabel162.Appearance = Appearance584
        UltraLabel162.Location = New System.Drawing.Point(3, 84)
        UltraLabel162.Name = "UltraLabel162"
        UltraLabel162.Size = New System.Drawing.Size(695, 20)
        UltraLabel162.TabIndex = 23
        UltraLabel162.Text = " Земјишта и шуми "
        Appearance585.TextHAlignAsString = "Left"
        Appearance585.TextVAlignAsString = "Middle"
        UltraLabel163.Appearance = Appearance585
        UltraLabel163.Location = New System.Drawing.Point(706, 240)
        UltraLabel163.Name = "UltraLabel163"
        UltraLabel163.Size = New System.Drawing.Size(35, 20)
        UltraLabel163.TabIndex = 22
        UltraLabel163.Text = "010"
        Appearance586.TextHAlignAsString = "Left"
        Appearance586.TextVAlignAsString = "Middle"
        UltraLabel164.Appearance = Appearance586
        UltraLabel164.Location = New System.Drawing.Point(5, 240)
        UltraLabel164.Name = "UltraLabel164"
        UltraLabel164.Size = New System.Drawing.Size(695, 20)
        UltraLabel164.TabIndex = 27
        UltraLabel164.Text = " Б. ПАРИЧНИ СРЕДСТВА, И АКТИВНИ ПРЕСМЕТКОВНИ СМЕТКИ  (011+018+019+020+021+022+02" & _
            "3+024)"
        Appearance587.TextHAlignAsString = "Left"
        Appearance587.TextVAlignAsString = "Middle"
        UltraLabel165.Appearance = Appearance587
        UltraLabel165.Location = New System.Drawing.Point(704, 58)
        UltraLabel165.Name = "UltraLabel165"
        UltraLabel165.Size = New System.Drawing.Size(35, 20)
        UltraLabel165.TabIndex = 26
        UltraLabel165.Text = "003"
        Appearance588.TextHAlignAsString = "Left"
        Appearance588.TextVAlignAsString = "Middle"
        UltraLabel166.Appearance = Appearance588
        UltraLabel166.Location = New System.Drawing.Point(3, 58)
        UltraLabel166.Name = "UltraLabel166"
        UltraLabel166.Size = New System.Drawing.Size(695, 20)
        UltraLabel166.TabIndex = 25
        UltraLabel166.Text = " МАТЕРИЈАЛНИ СРЕДСТВА (004  до 007)"
        Appearance589.TextHAlignAsString = "Left"
        Appearance589.TextVAlignAsString = "Middle"
        UltraLabel167.Appearance = Appearance589
        UltraLabel167.Location = New System.Drawing.Point(706, 214)
        UltraLabel167.Name = "UltraLabel167"
        UltraLabel167.Size = New System.Drawing.Size(35, 20)
        UltraLabel167.TabIndex = 21
        UltraLabel167.Text = "009"
        Appearance590.TextHAlignAsString = "Left"
        Appearance590.TextVAlignAsString = "Middle"
        UltraLabel168.Appearance = Appearance590
        UltraLabel168.Location = New System.Drawing.Point(704, 32)
        UltraLabel168.Name = "UltraLabel168"
        UltraLabel168.Size = New System.Drawing.Size(35, 20)
        UltraLabel168.TabIndex = 17
        UltraLabel168.Text = "002"
        Appearance591.TextHAlignAsString = "Left"
        Appearance591.TextVAlignAsString = "Middle"
        UltraLabel169.Appearance = Appearance591
        UltraLabel169.Location = New System.Drawing.Point(5, 214)
        UltraLabel169.Name = "UltraLabel169"
        UltraLabel169.Size = New System.Drawing.Size(695, 20)
        UltraLabel169.TabIndex = 16
        UltraLabel169.Text = " ДОЛГОРОЧНИ ФИНАНСИСКИ ВЛОЖУВАЊА"
        Appearance592.TextHAlignAsString = "Left"
        Appearance592.TextVAlignAsString = "Middle"
        UltraLabel170.Appearance = Appearance592
        UltraLabel170.Location = New System.Drawing.Point(706, 188)
        UltraLabel170.Name = "UltraLabel170"
        UltraLabel170.Size = New System.Drawing.Size(35, 20)
        UltraLabel170.TabIndex = 15
        UltraLabel170.Text = "008"
        Appearance593.TextHAlignAsString = "Left"
        Appearance593.TextVAlignAsString = "Middle"
        UltraLabel171.Appearance = Appearance593
        UltraLabel171.Location = New System.Drawing.Point(3, 32)
        UltraLabel171.Name = "UltraLabel171"
        UltraLabel171.Size = New System.Drawing.Size(695, 20)
        UltraLabel171.TabIndex = 20
        UltraLabel171.Text = " I." & vbTab & "НЕМАТЕРИЈАЛНИ СРЕДСТВА "
        Appearance594.TextHAlignAsString = "Left"
        Appearance594.TextVAlignAsString = "Middle"
        UltraLabel172.Appearance = Appearance594
        UltraLabel172.Location = New System.Drawing.Point(704, 6)
        UltraLabel172.Name = "UltraLabel172"
        UltraLabel172.Size = New System.Drawing.Size(35, 20)
        UltraLabel172.TabIndex = 19
        UltraLabel172.Text = "001"
        Appearance595.TextHAlignAsString = "Left"
        Appearance595.TextVAlignAsString = "Middle"
        UltraLabel173.Appearance = Appearance595
        UltraLabel173.Location = New System.Drawing.Point(5, 188)
        UltraLabel173.Name = "UltraLabel173"
        UltraLabel173.Size = New System.Drawing.Size(695, 20)
        UltraLabel173.TabIndex = 18
        UltraLabel173.Text = " II." & vbTab & "МАТЕРИЈАЛНИ И НЕМАТЕРИЈАЛНИ ВЛОЖУВАЊА ВО ПОДГОТОВКА"
        Appearance596.TextHAlignAsString = "Left"
        Appearance596.TextVAlignAsString = "Middle"
        UltraLabel174.Appearance = Appearance596
        UltraLabel174.Location = New System.Drawing.Point(3, 6)
        UltraLabel174.Name = "UltraLabel174"
        UltraLabel174.Size = New System.Drawing.Size(695, 20)
        UltraLabel174.TabIndex = 28
        UltraLabel174.Text = " А К Т И В А ПОСТОЈАНИ СРЕДСТВА  ( 002+003+008+009)"
        UltraTabPageControl9.Controls.Add(Me.bs031)
        UltraTabPageControl9.Controls.Add(Me.bs035)
        UltraTabPageControl9.Controls.Add(Me.bs030)
        UltraTabPageControl9.Controls.Add(Me.bs034)
        UltraTabPageControl9.Controls.Add(Me.bs029)
        UltraTabPageControl9.Controls.Add(Me.bs033)
        UltraTabPageControl9.Controls.Add(Me.bs028)
        UltraTabPageControl9.Controls.Add(Me.bs032)
        UltraTabPageControl9.Controls.Add(Me.bs027)
        UltraTabPageControl9.Controls.Add(Me.bs026)
        UltraTabPageControl9.Controls.Add(Me.bs025)
        UltraTabPageControl9.Controls.Add(Me.bs024)
        UltraTabPageControl9.Controls.Add(Me.bs023)
        UltraTabPageControl9.Controls.Add(Me.bs022)
        UltraTabPageControl9.Controls.Add(Me.bs021)
        UltraTabPageControl9.Controls.Add(Me.bs020)
        UltraTabPageControl9.Controls.Add(Me.bs019)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel175)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel176)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel177)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel178)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel179)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel180)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel181)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel182)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel183)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel184)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel185)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel186)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel187)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel188)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel189)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel190)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel191)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel192)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel193)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel194)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel195)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel196)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel197)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel198)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel199)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel200)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel201)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel202)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel203)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel204)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel205)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel206)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel207)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel209)
        UltraTabPageControl9.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabPageControl9.Name = "UltraTabPageControl9"
        UltraTabPageControl9.Size = New System.Drawing.Size(958, 563)
        bs031.Location = New System.Drawing.Point(746, 335)
        bs031.MaskInput = "{LOC}nnn,nnn,nnn"
        bs031.Name = "bs031"
        bs031.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs031.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs031.Size = New System.Drawing.Size(148, 24)
        bs031.TabIndex = 97
        bs035.Location = New System.Drawing.Point(746, 438)
        bs035.MaskInput = "{LOC}nnn,nnn,nnn"
        bs035.Name = "bs035"
        bs035.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs035.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs035.Size = New System.Drawing.Size(148, 24)
        bs035.TabIndex = 96
        bs030.Location = New System.Drawing.Point(746, 308)
        bs030.MaskInput = "{LOC}nnn,nnn,nnn"
        bs030.Name = "bs030"
        bs030.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs030.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs030.Size = New System.Drawing.Size(148, 24)
        bs030.TabIndex = 99
        bs034.Location = New System.Drawing.Point(746, 413)
        bs034.MaskInput = "{LOC}nnn,nnn,nnn"
        bs034.Name = "bs034"
        bs034.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs034.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs034.Size = New System.Drawing.Size(148, 24)
        bs034.TabIndex = 98
        bs029.Location = New System.Drawing.Point(746, 283)
        bs029.MaskInput = "{LOC}nnn,nnn,nnn"
        bs029.Name = "bs029"
        bs029.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs029.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs029.Size = New System.Drawing.Size(148, 24)
        bs029.TabIndex = 93
        bs033.Location = New System.Drawing.Point(746, 387)
        bs033.MaskInput = "{LOC}nnn,nnn,nnn"
        bs033.Name = "bs033"
        bs033.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs033.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs033.Size = New System.Drawing.Size(148, 24)
        bs033.TabIndex = 92
        bs028.Location = New System.Drawing.Point(746, 257)
        bs028.MaskInput = "{LOC}nnn,nnn,nnn"
        bs028.Name = "bs028"
        bs028.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs028.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs028.Size = New System.Drawing.Size(148, 24)
        bs028.TabIndex = 95
        bs032.Location = New System.Drawing.Point(746, 361)
        bs032.MaskInput = "{LOC}nnn,nnn,nnn"
        bs032.Name = "bs032"
        bs032.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs032.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs032.Size = New System.Drawing.Size(148, 24)
        bs032.TabIndex = 94
        bs027.Location = New System.Drawing.Point(746, 231)
        bs027.MaskInput = "{LOC}nnn,nnn,nnn"
        bs027.Name = "bs027"
        bs027.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs027.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs027.Size = New System.Drawing.Size(148, 24)
        bs027.TabIndex = 100
        bs026.Location = New System.Drawing.Point(746, 205)
        bs026.MaskInput = "{LOC}nnn,nnn,nnn"
        bs026.Name = "bs026"
        bs026.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs026.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs026.Size = New System.Drawing.Size(148, 24)
        bs026.TabIndex = 107
        bs025.Location = New System.Drawing.Point(746, 179)
        bs025.MaskInput = "{LOC}nnn,nnn,nnn"
        bs025.Name = "bs025"
        bs025.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs025.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs025.Size = New System.Drawing.Size(148, 24)
        bs025.TabIndex = 106
        bs024.Location = New System.Drawing.Point(746, 153)
        bs024.MaskInput = "{LOC}nnn,nnn,nnn"
        bs024.Name = "bs024"
        bs024.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs024.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs024.Size = New System.Drawing.Size(148, 24)
        bs024.TabIndex = 109
        bs023.Location = New System.Drawing.Point(746, 127)
        bs023.MaskInput = "{LOC}nnn,nnn,nnn"
        bs023.Name = "bs023"
        bs023.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs023.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs023.Size = New System.Drawing.Size(148, 24)
        bs023.TabIndex = 108
        bs022.Location = New System.Drawing.Point(746, 101)
        bs022.MaskInput = "{LOC}nnn,nnn,nnn"
        bs022.Name = "bs022"
        bs022.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs022.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs022.Size = New System.Drawing.Size(148, 24)
        bs022.TabIndex = 105
        bs021.Location = New System.Drawing.Point(746, 75)
        bs021.MaskInput = "{LOC}nnn,nnn,nnn"
        bs021.Name = "bs021"
        bs021.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs021.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs021.Size = New System.Drawing.Size(148, 24)
        bs021.TabIndex = 102
        bs020.Location = New System.Drawing.Point(746, 49)
        bs020.MaskInput = "{LOC}nnn,nnn,nnn"
        bs020.Name = "bs020"
        bs020.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs020.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs020.Size = New System.Drawing.Size(148, 24)
        bs020.TabIndex = 101
        bs019.Location = New System.Drawing.Point(746, 23)
        bs019.MaskInput = "{LOC}nnn,nnn,nnn"
        bs019.Name = "bs019"
        bs019.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs019.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs019.Size = New System.Drawing.Size(148, 24)
        bs019.TabIndex = 104
        Appearance597.TextHAlignAsString = "Left"
        Appearance597.TextVAlignAsString = "Middle"
        UltraLabel175.Appearance = Appearance597
        UltraLabel175.Location = New System.Drawing.Point(4, 438)
        UltraLabel175.Name = "UltraLabel175"
        UltraLabel175.Size = New System.Drawing.Size(695, 20)
        UltraLabel175.TabIndex = 84
        UltraLabel175.Text = " НЕПОКРИЕНИ РАСХОДИ ( 036+037)"
        Appearance598.TextHAlignAsString = "Left"
        Appearance598.TextVAlignAsString = "Middle"
        UltraLabel176.Appearance = Appearance598
        UltraLabel176.Location = New System.Drawing.Point(4, 413)
        UltraLabel176.Name = "UltraLabel176"
        UltraLabel176.Size = New System.Drawing.Size(695, 20)
        UltraLabel176.TabIndex = 85
        UltraLabel176.Text = " С т о к и "
        Appearance599.TextHAlignAsString = "Left"
        Appearance599.TextVAlignAsString = "Middle"
        UltraLabel177.Appearance = Appearance599
        UltraLabel177.Location = New System.Drawing.Point(705, 336)
        UltraLabel177.Name = "UltraLabel177"
        UltraLabel177.Size = New System.Drawing.Size(35, 20)
        UltraLabel177.TabIndex = 81
        UltraLabel177.Text = "031"
        Appearance600.TextHAlignAsString = "Left"
        Appearance600.TextVAlignAsString = "Middle"
        UltraLabel178.Appearance = Appearance600
        UltraLabel178.Location = New System.Drawing.Point(4, 309)
        UltraLabel178.Name = "UltraLabel178"
        UltraLabel178.Size = New System.Drawing.Size(695, 20)
        UltraLabel178.TabIndex = 82
        UltraLabel178.Text = " Резервни делови "
        Appearance601.TextHAlignAsString = "Left"
        Appearance601.TextVAlignAsString = "Middle"
        UltraLabel179.Appearance = Appearance601
        UltraLabel179.Location = New System.Drawing.Point(703, 154)
        UltraLabel179.Name = "UltraLabel179"
        UltraLabel179.Size = New System.Drawing.Size(35, 20)
        UltraLabel179.TabIndex = 86
        UltraLabel179.Text = "024"
        Appearance602.TextHAlignAsString = "Left"
        Appearance602.TextVAlignAsString = "Middle"
        UltraLabel180.Appearance = Appearance602
        UltraLabel180.Location = New System.Drawing.Point(2, 154)
        UltraLabel180.Name = "UltraLabel180"
        UltraLabel180.Size = New System.Drawing.Size(695, 20)
        UltraLabel180.TabIndex = 89
        UltraLabel180.Text = " VIII." & vbTab & "АКТИВНИ ВРЕМЕНСКИ РАЗГРАНИЧУВАЊА    (025+026+027)"
        Appearance603.TextHAlignAsString = "Left"
        Appearance603.TextVAlignAsString = "Middle"
        UltraLabel181.Appearance = Appearance603
        UltraLabel181.Location = New System.Drawing.Point(705, 438)
        UltraLabel181.Name = "UltraLabel181"
        UltraLabel181.Size = New System.Drawing.Size(35, 20)
        UltraLabel181.TabIndex = 91
        UltraLabel181.Text = "035"
        Appearance604.TextHAlignAsString = "Left"
        Appearance604.TextVAlignAsString = "Middle"
        UltraLabel182.Appearance = Appearance604
        UltraLabel182.Location = New System.Drawing.Point(703, 413)
        UltraLabel182.Name = "UltraLabel182"
        UltraLabel182.Size = New System.Drawing.Size(35, 20)
        UltraLabel182.TabIndex = 90
        UltraLabel182.Text = "034"
        Appearance605.TextHAlignAsString = "Left"
        Appearance605.TextVAlignAsString = "Middle"
        UltraLabel183.Appearance = Appearance605
    End Sub

End Class
