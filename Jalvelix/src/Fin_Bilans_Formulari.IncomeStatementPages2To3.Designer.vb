Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'bu222
        '
        Me.bu222.Size = New System.Drawing.Size(148, 21)
        Me.bu222.TabIndex = 22
        '
        'UltraLabel43
        '
        appearance60.TextHAlignAsString = "Left"
        appearance60.TextVAlignAsString = "Middle"
        Me.UltraLabel43.Appearance = appearance60
        Me.UltraLabel43.Location = New System.Drawing.Point(15, 557)
        Me.UltraLabel43.Name = "UltraLabel43"
        Me.UltraLabel43.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel43.TabIndex = 37
        Me.UltraLabel43.Text = "Нереализирани загуби (расходи) од финансиски средства"
        '
        'pbu221
        '
        Me.pbu221.Location = New System.Drawing.Point(639, 35)
        Me.pbu221.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu221.Name = "pbu221"
        Me.pbu221.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu221.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu221.Size = New System.Drawing.Size(148, 21)
        Me.pbu221.TabIndex = 0
        '
        'bu221
        '
        Me.bu221.Location = New System.Drawing.Point(836, 35)
        Me.bu221.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu221.Name = "bu221"
        Me.bu221.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu221.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu221.Size = New System.Drawing.Size(148, 21)
        Me.bu221.TabIndex = 21
        '
        'UltraLabel44
        '
        appearance61.TextHAlignAsString = "Left"
        appearance61.TextVAlignAsString = "Middle"
        Me.UltraLabel44.Appearance = appearance61
        Me.UltraLabel44.Location = New System.Drawing.Point(793, 556)
        Me.UltraLabel44.Name = "UltraLabel44"
        Me.UltraLabel44.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel44.TabIndex = 35
        Me.UltraLabel44.Text = "241"
        '
        'UltraLabel45
        '
        appearance62.TextHAlignAsString = "Left"
        appearance62.TextVAlignAsString = "Middle"
        Me.UltraLabel45.Appearance = appearance62
        Me.UltraLabel45.Location = New System.Drawing.Point(15, 530)
        Me.UltraLabel45.Name = "UltraLabel45"
        Me.UltraLabel45.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel45.TabIndex = 33
        Me.UltraLabel45.Text = "Расходи по основ на курсни разлики од работење со неповрзани друштва"
        '
        'UltraLabel46
        '
        appearance63.TextHAlignAsString = "Left"
        appearance63.TextVAlignAsString = "Middle"
        Me.UltraLabel46.Appearance = appearance63
        Me.UltraLabel46.Location = New System.Drawing.Point(793, 529)
        Me.UltraLabel46.Name = "UltraLabel46"
        Me.UltraLabel46.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel46.TabIndex = 34
        Me.UltraLabel46.Text = "240"
        '
        'UltraLabel47
        '
        appearance64.TextHAlignAsString = "Left"
        appearance64.TextVAlignAsString = "Middle"
        Me.UltraLabel47.Appearance = appearance64
        Me.UltraLabel47.Location = New System.Drawing.Point(15, 503)
        Me.UltraLabel47.Name = "UltraLabel47"
        Me.UltraLabel47.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel47.TabIndex = 38
        Me.UltraLabel47.Text = "Расходи по основ на камати од работење со неповрзани друштва"
        '
        'UltraLabel48
        '
        appearance65.TextHAlignAsString = "Left"
        appearance65.TextVAlignAsString = "Middle"
        Me.UltraLabel48.Appearance = appearance65
        Me.UltraLabel48.Location = New System.Drawing.Point(793, 503)
        Me.UltraLabel48.Name = "UltraLabel48"
        Me.UltraLabel48.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel48.TabIndex = 42
        Me.UltraLabel48.Text = "239"
        '
        'UltraLabel49
        '
        appearance66.TextHAlignAsString = "Left"
        appearance66.TextVAlignAsString = "Middle"
        Me.UltraLabel49.Appearance = appearance66
        Me.UltraLabel49.Location = New System.Drawing.Point(15, 477)
        Me.UltraLabel49.Name = "UltraLabel49"
        Me.UltraLabel49.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel49.TabIndex = 43
        Me.UltraLabel49.Text = "Останати финансиски расходи од поврзани друштва"
        '
        'UltraLabel50
        '
        appearance67.TextHAlignAsString = "Left"
        appearance67.TextVAlignAsString = "Middle"
        Me.UltraLabel50.Appearance = appearance67
        Me.UltraLabel50.Location = New System.Drawing.Point(795, 399)
        Me.UltraLabel50.Name = "UltraLabel50"
        Me.UltraLabel50.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel50.TabIndex = 41
        Me.UltraLabel50.Text = "235"
        '
        'UltraLabel51
        '
        appearance68.TextHAlignAsString = "Left"
        appearance68.TextVAlignAsString = "Middle"
        Me.UltraLabel51.Appearance = appearance68
        Me.UltraLabel51.Location = New System.Drawing.Point(17, 373)
        Me.UltraLabel51.Name = "UltraLabel51"
        Me.UltraLabel51.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel51.TabIndex = 39
        Me.UltraLabel51.Text = "IV. ФИНАНСИСКИ РАСХОДИ (235+239+240+241+242+243)"
        '
        'UltraLabel52
        '
        appearance69.TextHAlignAsString = "Left"
        appearance69.TextVAlignAsString = "Middle"
        Me.UltraLabel52.Appearance = appearance69
        Me.UltraLabel52.Location = New System.Drawing.Point(793, 217)
        Me.UltraLabel52.Name = "UltraLabel52"
        Me.UltraLabel52.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel52.TabIndex = 40
        Me.UltraLabel52.Text = "228"
        '
        'UltraLabel53
        '
        appearance70.TextHAlignAsString = "Left"
        appearance70.TextVAlignAsString = "Middle"
        Me.UltraLabel53.Appearance = appearance70
        Me.UltraLabel53.Location = New System.Drawing.Point(15, 191)
        Me.UltraLabel53.Name = "UltraLabel53"
        Me.UltraLabel53.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel53.TabIndex = 36
        Me.UltraLabel53.Text = "Приходи по основ на курсни разлики од работење со поврзани друштва "
        '
        'UltraLabel54
        '
        appearance71.TextHAlignAsString = "Left"
        appearance71.TextVAlignAsString = "Middle"
        Me.UltraLabel54.Appearance = appearance71
        Me.UltraLabel54.Location = New System.Drawing.Point(793, 477)
        Me.UltraLabel54.Name = "UltraLabel54"
        Me.UltraLabel54.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel54.TabIndex = 11
        Me.UltraLabel54.Text = "238"
        '
        'UltraLabel55
        '
        appearance72.TextHAlignAsString = "Left"
        appearance72.TextVAlignAsString = "Middle"
        Me.UltraLabel55.Appearance = appearance72
        Me.UltraLabel55.Location = New System.Drawing.Point(15, 451)
        Me.UltraLabel55.Name = "UltraLabel55"
        Me.UltraLabel55.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel55.TabIndex = 10
        Me.UltraLabel55.Text = "Расходи по основ на курсни разлики од работење со поврзани друштва"
        '
        'UltraLabel56
        '
        appearance73.TextHAlignAsString = "Left"
        appearance73.TextVAlignAsString = "Middle"
        Me.UltraLabel56.Appearance = appearance73
        Me.UltraLabel56.Location = New System.Drawing.Point(795, 373)
        Me.UltraLabel56.Name = "UltraLabel56"
        Me.UltraLabel56.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel56.TabIndex = 13
        Me.UltraLabel56.Text = "234"
        '
        'UltraLabel57
        '
        appearance74.TextHAlignAsString = "Left"
        appearance74.TextVAlignAsString = "Middle"
        Me.UltraLabel57.Appearance = appearance74
        Me.UltraLabel57.Location = New System.Drawing.Point(17, 347)
        Me.UltraLabel57.Name = "UltraLabel57"
        Me.UltraLabel57.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel57.TabIndex = 16
        Me.UltraLabel57.Text = "Останати финансиски приходи"
        '
        'UltraLabel58
        '
        appearance75.TextHAlignAsString = "Left"
        appearance75.TextVAlignAsString = "Middle"
        Me.UltraLabel58.Appearance = appearance75
        Me.UltraLabel58.Location = New System.Drawing.Point(793, 191)
        Me.UltraLabel58.Name = "UltraLabel58"
        Me.UltraLabel58.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel58.TabIndex = 15
        Me.UltraLabel58.Text = "227"
        '
        'UltraLabel59
        '
        appearance76.TextHAlignAsString = "Left"
        appearance76.TextVAlignAsString = "Middle"
        Me.UltraLabel59.Appearance = appearance76
        Me.UltraLabel59.Location = New System.Drawing.Point(15, 165)
        Me.UltraLabel59.Name = "UltraLabel59"
        Me.UltraLabel59.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel59.TabIndex = 14
        Me.UltraLabel59.Text = "Приходи по основ на камати од работење со поврзани друштва"
        '
        'UltraLabel60
        '
        appearance77.TextHAlignAsString = "Left"
        appearance77.TextVAlignAsString = "Middle"
        Me.UltraLabel60.Appearance = appearance77
        Me.UltraLabel60.Location = New System.Drawing.Point(793, 451)
        Me.UltraLabel60.Name = "UltraLabel60"
        Me.UltraLabel60.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel60.TabIndex = 9
        Me.UltraLabel60.Text = "237"
        '
        'UltraLabel61
        '
        appearance78.TextHAlignAsString = "Left"
        appearance78.TextVAlignAsString = "Middle"
        Me.UltraLabel61.Appearance = appearance78
        Me.UltraLabel61.Location = New System.Drawing.Point(15, 425)
        Me.UltraLabel61.Name = "UltraLabel61"
        Me.UltraLabel61.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel61.TabIndex = 4
        Me.UltraLabel61.Text = "Расходи по основ на камати од работење со поврзани друштва"
        '
        'UltraLabel62
        '
        appearance79.TextHAlignAsString = "Left"
        appearance79.TextVAlignAsString = "Middle"
        Me.UltraLabel62.Appearance = appearance79
        Me.UltraLabel62.Location = New System.Drawing.Point(795, 347)
        Me.UltraLabel62.Name = "UltraLabel62"
        Me.UltraLabel62.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel62.TabIndex = 3
        Me.UltraLabel62.Text = "233"
        '
        'UltraLabel63
        '
        appearance80.TextHAlignAsString = "Left"
        appearance80.TextVAlignAsString = "Middle"
        Me.UltraLabel63.Appearance = appearance80
        Me.UltraLabel63.Location = New System.Drawing.Point(17, 321)
        Me.UltraLabel63.Name = "UltraLabel63"
        Me.UltraLabel63.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel63.TabIndex = 2
        Me.UltraLabel63.Text = " Нереализирани добивки (приходи) од финансиски средства"
        '
        'UltraLabel64
        '
        appearance81.TextHAlignAsString = "Left"
        appearance81.TextVAlignAsString = "Middle"
        Me.UltraLabel64.Appearance = appearance81
        Me.UltraLabel64.Location = New System.Drawing.Point(793, 165)
        Me.UltraLabel64.Name = "UltraLabel64"
        Me.UltraLabel64.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel64.TabIndex = 5
        Me.UltraLabel64.Text = "226"
        '
        'UltraLabel65
        '
        appearance82.TextHAlignAsString = "Left"
        appearance82.TextVAlignAsString = "Middle"
        Me.UltraLabel65.Appearance = appearance82
        Me.UltraLabel65.Location = New System.Drawing.Point(15, 139)
        Me.UltraLabel65.Name = "UltraLabel65"
        Me.UltraLabel65.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel65.TabIndex = 8
        Me.UltraLabel65.Text = "Приходи од вложувања во поврзани друштва"
        '
        'UltraLabel66
        '
        appearance83.TextHAlignAsString = "Left"
        appearance83.TextVAlignAsString = "Middle"
        Me.UltraLabel66.Appearance = appearance83
        Me.UltraLabel66.Location = New System.Drawing.Point(793, 425)
        Me.UltraLabel66.Name = "UltraLabel66"
        Me.UltraLabel66.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel66.TabIndex = 7
        Me.UltraLabel66.Text = "236"
        '
        'UltraLabel67
        '
        appearance84.TextHAlignAsString = "Left"
        appearance84.TextVAlignAsString = "Middle"
        Me.UltraLabel67.Appearance = appearance84
        Me.UltraLabel67.Location = New System.Drawing.Point(15, 399)
        Me.UltraLabel67.Name = "UltraLabel67"
        Me.UltraLabel67.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel67.TabIndex = 6
        Me.UltraLabel67.Text = "Финансиски расходи од односи со поврзани друштва"
        '
        'UltraLabel68
        '
        appearance85.TextHAlignAsString = "Left"
        appearance85.TextVAlignAsString = "Middle"
        Me.UltraLabel68.Appearance = appearance85
        Me.UltraLabel68.Location = New System.Drawing.Point(795, 321)
        Me.UltraLabel68.Name = "UltraLabel68"
        Me.UltraLabel68.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel68.TabIndex = 17
        Me.UltraLabel68.Text = "232"
        '
        'UltraLabel69
        '
        appearance86.TextHAlignAsString = "Left"
        appearance86.TextVAlignAsString = "Middle"
        Me.UltraLabel69.Appearance = appearance86
        Me.UltraLabel69.Location = New System.Drawing.Point(17, 295)
        Me.UltraLabel69.Name = "UltraLabel69"
        Me.UltraLabel69.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel69.TabIndex = 28
        Me.UltraLabel69.Text = "Приходи по основ на курсни разлики од работење со неповрзани друштва"
        '
        'UltraLabel70
        '
        appearance87.TextHAlignAsString = "Left"
        appearance87.TextVAlignAsString = "Middle"
        Me.UltraLabel70.Appearance = appearance87
        Me.UltraLabel70.Location = New System.Drawing.Point(793, 138)
        Me.UltraLabel70.Name = "UltraLabel70"
        Me.UltraLabel70.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel70.TabIndex = 27
        Me.UltraLabel70.Text = "225"
        '
        'UltraLabel71
        '
        appearance88.TextHAlignAsString = "Left"
        appearance88.TextVAlignAsString = "Middle"
        Me.UltraLabel71.Appearance = appearance88
        Me.UltraLabel71.Location = New System.Drawing.Point(793, 113)
        Me.UltraLabel71.Name = "UltraLabel71"
        Me.UltraLabel71.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel71.TabIndex = 26
        Me.UltraLabel71.Text = "224"
        '
        'UltraLabel72
        '
        appearance89.TextHAlignAsString = "Left"
        appearance89.TextVAlignAsString = "Middle"
        Me.UltraLabel72.Appearance = appearance89
        Me.UltraLabel72.Location = New System.Drawing.Point(15, 113)
        Me.UltraLabel72.Name = "UltraLabel72"
        Me.UltraLabel72.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel72.TabIndex = 29
        Me.UltraLabel72.Text = "Финансиски приходи од односи со поврзани друштва(225+226+227+228)"
        '
        'UltraLabel73
        '
        appearance90.TextHAlignAsString = "Left"
        appearance90.TextVAlignAsString = "Middle"
        Me.UltraLabel73.Appearance = appearance90
        Me.UltraLabel73.Location = New System.Drawing.Point(795, 295)
        Me.UltraLabel73.Name = "UltraLabel73"
        Me.UltraLabel73.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel73.TabIndex = 32
        Me.UltraLabel73.Text = "231"
        '
        'UltraLabel74
        '
        appearance91.TextHAlignAsString = "Left"
        appearance91.TextVAlignAsString = "Middle"
        Me.UltraLabel74.Appearance = appearance91
        Me.UltraLabel74.Location = New System.Drawing.Point(17, 269)
        Me.UltraLabel74.Name = "UltraLabel74"
        Me.UltraLabel74.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel74.TabIndex = 31
        Me.UltraLabel74.Text = "Приходи по основ на камати од работење со неповрзани друштва"
        '
        'UltraLabel75
        '
        appearance92.TextHAlignAsString = "Left"
        appearance92.TextVAlignAsString = "Middle"
        Me.UltraLabel75.Appearance = appearance92
        Me.UltraLabel75.Location = New System.Drawing.Point(793, 87)
        Me.UltraLabel75.Name = "UltraLabel75"
        Me.UltraLabel75.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel75.TabIndex = 30
        Me.UltraLabel75.Text = "223"
        '
        'UltraLabel76
        '
        appearance93.TextHAlignAsString = "Left"
        appearance93.TextVAlignAsString = "Middle"
        Me.UltraLabel76.Appearance = appearance93
        Me.UltraLabel76.Location = New System.Drawing.Point(15, 87)
        Me.UltraLabel76.Name = "UltraLabel76"
        Me.UltraLabel76.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel76.TabIndex = 25
        Me.UltraLabel76.Text = "III. ФИНАНСИСКИ ПРИХОДИ (224+229+230+231+232+233)"
        '
        'UltraLabel77
        '
        appearance94.TextHAlignAsString = "Left"
        appearance94.TextVAlignAsString = "Middle"
        Me.UltraLabel77.Appearance = appearance94
        Me.UltraLabel77.Location = New System.Drawing.Point(795, 269)
        Me.UltraLabel77.Name = "UltraLabel77"
        Me.UltraLabel77.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel77.TabIndex = 20
        Me.UltraLabel77.Text = "230"
        '
        'UltraLabel78
        '
        appearance95.TextHAlignAsString = "Left"
        appearance95.TextVAlignAsString = "Middle"
        Me.UltraLabel78.Appearance = appearance95
        Me.UltraLabel78.Location = New System.Drawing.Point(793, 61)
        Me.UltraLabel78.Name = "UltraLabel78"
        Me.UltraLabel78.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel78.TabIndex = 19
        Me.UltraLabel78.Text = "222"
        '
        'UltraLabel79
        '
        appearance96.TextHAlignAsString = "Left"
        appearance96.TextVAlignAsString = "Middle"
        Me.UltraLabel79.Appearance = appearance96
        Me.UltraLabel79.Location = New System.Drawing.Point(17, 243)
        Me.UltraLabel79.Name = "UltraLabel79"
        Me.UltraLabel79.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel79.TabIndex = 18
        Me.UltraLabel79.Text = "Приходи од вложувања во неповрзани друштва"
        '
        'UltraLabel80
        '
        appearance97.TextHAlignAsString = "Left"
        appearance97.TextVAlignAsString = "Middle"
        Me.UltraLabel80.Appearance = appearance97
        Me.UltraLabel80.Location = New System.Drawing.Point(795, 243)
        Me.UltraLabel80.Name = "UltraLabel80"
        Me.UltraLabel80.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel80.TabIndex = 21
        Me.UltraLabel80.Text = "229"
        '
        'UltraLabel81
        '
        appearance98.TextHAlignAsString = "Left"
        appearance98.TextVAlignAsString = "Middle"
        Me.UltraLabel81.Appearance = appearance98
        Me.UltraLabel81.Location = New System.Drawing.Point(15, 61)
        Me.UltraLabel81.Name = "UltraLabel81"
        Me.UltraLabel81.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel81.TabIndex = 24
        Me.UltraLabel81.Text = "Останати расходи од работењето"
        '
        'UltraLabel82
        '
        appearance99.TextHAlignAsString = "Left"
        appearance99.TextVAlignAsString = "Middle"
        Me.UltraLabel82.Appearance = appearance99
        Me.UltraLabel82.Location = New System.Drawing.Point(793, 35)
        Me.UltraLabel82.Name = "UltraLabel82"
        Me.UltraLabel82.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel82.TabIndex = 23
        Me.UltraLabel82.Text = "221"
        '
        'UltraLabel83
        '
        appearance100.TextHAlignAsString = "Left"
        appearance100.TextVAlignAsString = "Middle"
        Me.UltraLabel83.Appearance = appearance100
        Me.UltraLabel83.Location = New System.Drawing.Point(17, 217)
        Me.UltraLabel83.Name = "UltraLabel83"
        Me.UltraLabel83.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel83.TabIndex = 22
        Me.UltraLabel83.Text = "Останати финансиски приходи од работење со поврзани друштва"
        '
        'UltraLabel84
        '
        appearance101.TextHAlignAsString = "Left"
        appearance101.TextVAlignAsString = "Middle"
        Me.UltraLabel84.Appearance = appearance101
        Me.UltraLabel84.Location = New System.Drawing.Point(15, 35)
        Me.UltraLabel84.Name = "UltraLabel84"
        Me.UltraLabel84.Size = New System.Drawing.Size(623, 20)
        Me.UltraLabel84.TabIndex = 12
        Me.UltraLabel84.Text = "Резервирања за трошоци и ризици"
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel918)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel919)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu262)
        Me.UltraTabPageControl7.Controls.Add(Me.bu262)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu261)
        Me.UltraTabPageControl7.Controls.Add(Me.bu261)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu260)
        Me.UltraTabPageControl7.Controls.Add(Me.bu260)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu255)
        Me.UltraTabPageControl7.Controls.Add(Me.bu255)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu259)
        Me.UltraTabPageControl7.Controls.Add(Me.bu259)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu254)
        Me.UltraTabPageControl7.Controls.Add(Me.bu254)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu258)
        Me.UltraTabPageControl7.Controls.Add(Me.bu258)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu253)
        Me.UltraTabPageControl7.Controls.Add(Me.bu253)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu257)
        Me.UltraTabPageControl7.Controls.Add(Me.bu257)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu252)
        Me.UltraTabPageControl7.Controls.Add(Me.bu252)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu256)
        Me.UltraTabPageControl7.Controls.Add(Me.bu256)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu251)
        Me.UltraTabPageControl7.Controls.Add(Me.bu251)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu250)
        Me.UltraTabPageControl7.Controls.Add(Me.bu250)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu249)
        Me.UltraTabPageControl7.Controls.Add(Me.bu249)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu248)
        Me.UltraTabPageControl7.Controls.Add(Me.bu248)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu247)
        Me.UltraTabPageControl7.Controls.Add(Me.bu247)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu246)
        Me.UltraTabPageControl7.Controls.Add(Me.bu246)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu245)
        Me.UltraTabPageControl7.Controls.Add(Me.bu245)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu244)
        Me.UltraTabPageControl7.Controls.Add(Me.bu244)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu243)
        Me.UltraTabPageControl7.Controls.Add(Me.bu243)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel85)
        Me.UltraTabPageControl7.Controls.Add(Me.pbu242)
        Me.UltraTabPageControl7.Controls.Add(Me.bu242)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel86)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel87)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel88)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel89)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel90)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel91)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel92)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel93)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel94)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel101)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel96)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel97)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel98)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel99)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel100)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel107)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel102)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel103)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel104)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel105)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel106)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel108)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel109)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel110)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel111)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel112)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel113)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel114)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel115)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel116)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel117)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel118)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel119)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel120)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel121)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel122)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel123)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel124)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel95)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel125)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel126)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(998, 585)
        '
        'UltraLabel918
        '
        appearance102.TextHAlignAsString = "Center"
        appearance102.TextVAlignAsString = "Middle"
        Me.UltraLabel918.Appearance = appearance102
        Me.UltraLabel918.Location = New System.Drawing.Point(833, 8)
        Me.UltraLabel918.Name = "UltraLabel918"
        Me.UltraLabel918.Size = New System.Drawing.Size(148, 20)
        Me.UltraLabel918.TabIndex = 108
        Me.UltraLabel918.Text = "ТЕКОВНА"
        '
        'UltraLabel919
        '
        appearance103.TextHAlignAsString = "Center"
        appearance103.TextVAlignAsString = "Middle"
        Me.UltraLabel919.Appearance = appearance103
        Me.UltraLabel919.Location = New System.Drawing.Point(636, 8)
        Me.UltraLabel919.Name = "UltraLabel919"
        Me.UltraLabel919.Size = New System.Drawing.Size(148, 20)
        Me.UltraLabel919.TabIndex = 107
        Me.UltraLabel919.Text = "ПРЕТХОДНА"
        '
        'pbu262
        '
        Me.pbu262.Location = New System.Drawing.Point(636, 555)
        Me.pbu262.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu262.Name = "pbu262"
        Me.pbu262.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu262.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu262.Size = New System.Drawing.Size(148, 21)
        Me.pbu262.TabIndex = 20
        '
        'bu262
        '
        Me.bu262.Location = New System.Drawing.Point(833, 555)
        Me.bu262.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu262.Name = "bu262"
        Me.bu262.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu262.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu262.Size = New System.Drawing.Size(148, 21)
        Me.bu262.TabIndex = 41
        '
        'pbu261
        '
        Me.pbu261.Location = New System.Drawing.Point(636, 528)
        Me.pbu261.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu261.Name = "pbu261"
        Me.pbu261.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu261.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu261.Size = New System.Drawing.Size(148, 21)
        Me.pbu261.TabIndex = 19
        '
        'bu261
        '
        Me.bu261.Location = New System.Drawing.Point(833, 528)
        Me.bu261.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu261.Name = "bu261"
        Me.bu261.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu261.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu261.Size = New System.Drawing.Size(148, 21)
        Me.bu261.TabIndex = 40
        '
        'pbu260
        '
        Me.pbu260.Location = New System.Drawing.Point(636, 501)
        Me.pbu260.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu260.Name = "pbu260"
        Me.pbu260.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu260.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu260.Size = New System.Drawing.Size(148, 21)
        Me.pbu260.TabIndex = 18
        '
        'bu260
        '
        Me.bu260.Location = New System.Drawing.Point(833, 501)
        Me.bu260.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu260.Name = "bu260"
        Me.bu260.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu260.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu260.Size = New System.Drawing.Size(148, 21)
        Me.bu260.TabIndex = 39
        '
        'pbu255
        '
        Me.pbu255.Location = New System.Drawing.Point(636, 371)
        Me.pbu255.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu255.Name = "pbu255"
        Me.pbu255.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbu255.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu255.Size = New System.Drawing.Size(148, 21)
        Me.pbu255.TabIndex = 13
        '
        'bu255
        '
        Me.bu255.Location = New System.Drawing.Point(833, 371)
        Me.bu255.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu255.Name = "bu255"
        Me.bu255.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu255.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu255.Size = New System.Drawing.Size(148, 21)
        Me.bu255.TabIndex = 34
    End Sub

End Class
